' Stand-in for the data tier: Busqueda_Nuevo_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Busqueda_Nuevo_DAO

    Public Shared Function Listar(Valor As String, Filtro As String, Tipo As General.eBusqueda_Nuevo, Flag_SC As Boolean, Flag_Masivo As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Valor, Filtro, Tipo, Flag_SC, Flag_Masivo)
    End Function

    Public Shared Function Obtener(Tipo As General.eBusqueda_Nuevo) As Busqueda_Nuevo_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Tipo)
    End Function
End Class
