' Stand-in for the data tier: Programa_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Programa_DAO

    Public Shared Function Actualiza(BE As Programa_BE, TBDet As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TBDet)
    End Function

    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Detalles(Codigo_Programa As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Programa)
    End Function

    Public Shared Function Lista_CB_Cabecera() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Detalles(Codigo_Programa As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Programa)
    End Function

    Public Shared Function Nuevo(BE As Programa_BE, TBDet As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TBDet)
    End Function

    Public Shared Function Obtener_Cabecera(Codigo_Programa As Integer) As Programa_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Programa)
    End Function
End Class
