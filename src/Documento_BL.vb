' Provides static forwarders to Documento_DAO for document types, their point-of-sale settings and
' their motivo records. Every method hands its arguments to the DAO method of the same name and
' returns the result directly, with no checks or transactions here. Values from Obtener_Flag and
' Obtener_Codigo_Documento come back as strings for the caller to interpret.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Transactions

Public Class Documento_BL
    Public Shared Function Listar_Todos(ByVal filtro As String) As DataTable
        Listar_Todos = Documento_DAO.Listar_Todos(filtro)
    End Function

    Public Shared Function Nuevo(ByVal BE As Documento_BE) As Boolean
        Nuevo = Documento_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(ByVal Codigo_Documento As String) As Documento_BE
        Obtener = Documento_DAO.Obtener(Codigo_Documento)
    End Function

    Public Shared Function Obtener_Flag(ByVal Codigo_Documento As String, ByVal Filtro As String) As String
        Obtener_Flag = Documento_DAO.Obtener_Flag(Codigo_Documento, Filtro)
    End Function

    Public Shared Function Obtener_Codigo_Documento(ByVal Filtro As String) As String
        Obtener_Codigo_Documento = Documento_DAO.Obtener_Codigo_Documento(Filtro)
    End Function

    ''' <summary>
    ''' Obtener_POS and Actualiza_POS form a read/write pair separate from Obtener and Actualiza,
    ''' and each is routed to its own DAO method.
    ''' </summary>
    Public Shared Function Obtener_POS(ByVal codigo_documento As String) As Documento_BE
        Obtener_POS = Documento_DAO.Obtener_POS(codigo_documento)
    End Function

    Public Shared Function Actualiza(ByVal BE As Documento_BE) As Boolean
        Actualiza = Documento_DAO.Actualiza(BE)
    End Function

    Public Shared Function Actualiza_POS(ByVal BE As Documento_BE) As Boolean
        Actualiza_POS = Documento_DAO.Actualiza_POS(BE)
    End Function

    ''' <summary>
    ''' No return type is declared, so the result is typed Object and must be cast by the caller.
    ''' </summary>
    Public Shared Function Lista_CB_POS(ByVal Flag_SC As Boolean)
        Lista_CB_POS = Documento_DAO.Lista_CB_POS(Flag_SC)
    End Function

    ''' <summary>
    ''' Anular takes an audit id alongside the code. The eliminar method below takes only the code
    ''' and returns a String instead of a Boolean, so its outcome has to be read from that text.
    ''' </summary>
    Public Shared Function Anular(ByVal codigo_documento As String, ByVal idauditoria As Integer) As Boolean
        Anular = Documento_DAO.Anular(codigo_documento, idauditoria)
    End Function
    Public Shared Function eliminar(ByVal codigo_documento As String) As String
        eliminar = Documento_DAO.eliminar(codigo_documento)
    End Function

    Public Shared Function traerMotivos(ByVal codigo_documento As String, ByVal filtro As String) As DataTable
        traerMotivos = Documento_DAO.traerMotivos(codigo_documento, filtro)
    End Function

    Public Shared Function NuevoMotivo(ByVal BE As Documento_BE.MotivosBE) As Boolean
        Return Documento_DAO.NuevoMotivo(BE)
    End Function
    Public Shared Function actualizaMotivo(ByVal BE As Documento_BE.MotivosBE) As Boolean
        Return Documento_DAO.actualizaMotivo(BE)
    End Function
    ''' <summary>
    ''' A motivo is looked up by its own code together with the document code, so the same motivo
    ''' code under another document is a separate lookup.
    ''' </summary>
    Public Shared Function traerMotivoPorID(ByVal codigo_motivo As String, ByVal codigo_documento As String) As Documento_BE.MotivosBE
        Return Documento_DAO.traerMotivoPorID(codigo_motivo, codigo_documento)
    End Function
End Class
