' Stand-in for the data tier: Firmas_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Firmas_DAO

    Public Shared Function actualizar(BE As Firmas_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function buscarFirmaPorID(idfirma As Integer) As Firmas_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idfirma)
    End Function

    Public Shared Function buscarFirmaPorUsuario(codigo_usuario As String) As Firmas_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_usuario)
    End Function

    Public Shared Function nuevo(BE As Firmas_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerFirmas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
