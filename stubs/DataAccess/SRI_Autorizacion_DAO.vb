' Stand-in for the data tier: SRI_Autorizacion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class SRI_Autorizacion_DAO

    Public Shared Function Actualiza(BE As SRI_Autorizacion_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(Codigo_Documento As String, Tipo_Identidad As String, Numero_Identidad As String, Autorizacion As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Documento, Tipo_Identidad, Numero_Identidad, Autorizacion)
    End Function

    Public Shared Function Listar_Todos(Flag_Empresa As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_Empresa)
    End Function

    Public Shared Function Lista_CB(Codigo_Documento As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Documento)
    End Function

    Public Shared Function Nuevo(BE As SRI_Autorizacion_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Documento As String, Tipo_Identidad As String, Numero_Identidad As String, Autorizacion As String) As SRI_Autorizacion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Documento, Tipo_Identidad, Numero_Identidad, Autorizacion)
    End Function

    Public Shared Function Obtener_Archivo(Codigo_Documento As String, Tipo_Identidad As String, Numero_Identidad As String, Autorizacion As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Documento, Tipo_Identidad, Numero_Identidad, Autorizacion)
    End Function

    Public Shared Function Obtener_Autorizacion(Codigo_Documento As String, Tipo_Identidad As String, Numero_Identidad As String, Establecimiento As Integer, Punto_Emision As Integer, Numero As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Documento, Tipo_Identidad, Numero_Identidad, Establecimiento, Punto_Emision, Numero)
    End Function
End Class
