' Stand-in for the data tier: Con_Logistica_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Con_Logistica_DAO

    Public Shared Function Listar_Almacen_Saldo(Filtro_Busqueda As String, Tipo_Busqueda As Definiciones.eTipoBusqueda, IdAlmacen As Integer, Codigo_Categoria As String, Codigo_Linea As String(), Codigo_Marca As String(), Flag_Stock_Cero_Consultas As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro_Busqueda, Tipo_Busqueda, IdAlmacen, Codigo_Categoria, Codigo_Linea, Codigo_Marca, Flag_Stock_Cero_Consultas)
    End Function
End Class
