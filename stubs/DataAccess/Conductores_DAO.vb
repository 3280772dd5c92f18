' Stand-in for the data tier: Conductores_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Conductores_DAO

    Public Shared Function actualizar(BE As Conductores_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function anular(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function nuevo(BE As Conductores_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerConductores() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerConductorPoriD(id As Integer) As Conductores_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function
End Class
