' Stand-in for the data tier: ConfiguracionConsignaciones_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ConfiguracionConsignaciones_DAO

    Public Shared Function Actualizar(IDSECUENCIA As String, IDCLIENTE As String, NUMERO_IDENTIDAD As String, IDALMACEN As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IDSECUENCIA, IDCLIENTE, NUMERO_IDENTIDAD, IDALMACEN)
    End Function

    Public Shared Function Listar_Todos(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Nuevo(IDCLIENTE As String, NUMERO_IDENTIDAD As String, IDALMACEN As String) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), IDCLIENTE, NUMERO_IDENTIDAD, IDALMACEN)
    End Function
End Class
