' Stand-in for the data tier: Sede_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Sede_DAO

    Public Shared Function Actualiza(BE As Sede_BE, TBDet As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TBDet)
    End Function

    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Detalles(Codigo_Sede As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Sede)
    End Function

    Public Shared Function Listar_Trabajador_Sede(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Lista_CB_Cabecera() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Detalles(Codigo_Sede As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Sede)
    End Function

    Public Shared Function Nuevo(BE As Sede_BE, TBDet As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TBDet)
    End Function

    Public Shared Function Obtener_Cabecera(Codigo_Sede As Integer) As Sede_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Sede)
    End Function
End Class
