' Stand-in for the data tier: Documento_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Documento_DAO

    Public Shared Function Actualiza(BE As Documento_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function actualizaMotivo(BE As Documento_BE.MotivosBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Actualiza_POS(BE As Documento_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Anular(codigo_documento As String, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), codigo_documento, idauditoria)
    End Function

    Public Shared Function eliminar(codigo_documento As String) As String
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), codigo_documento)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Lista_CB_POS(Flag_SC As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_SC)
    End Function

    Public Shared Function Nuevo(BE As Documento_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function NuevoMotivo(BE As Documento_BE.MotivosBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Documento As String) As Documento_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Documento)
    End Function

    Public Shared Function Obtener_Codigo_Documento(Filtro As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Obtener_Flag(Codigo_Documento As String, Filtro As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Documento, Filtro)
    End Function

    Public Shared Function Obtener_POS(codigo_documento As String) As Documento_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_documento)
    End Function

    Public Shared Function traerMotivoPorID(codigo_motivo As String, codigo_documento As String) As Documento_BE.MotivosBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_motivo, codigo_documento)
    End Function

    Public Shared Function traerMotivos(codigo_documento As String, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_documento, filtro)
    End Function
End Class
