' Stand-in for the data tier: Caja_Banco_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Caja_Banco_DAO

    Public Shared Function Actualiza(BE As Caja_Banco_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Nuevo(BE As Caja_Banco_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Banco As String) As Caja_Banco_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco)
    End Function

    Public Shared Function Obtener_Archivo(Codigo_Banco As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco)
    End Function
End Class
