' Forwards authorization records to SRI_Autorizacion_DAO, with each method returning the DAO
' result unchanged. Contar_Registro, Obtener and Obtener_Archivo all address a record by the same
' four values: document code, identity type, identity number and authorization.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Transactions

Public Class SRI_Autorizacion_BL
    Public Shared Function Listar_Todos(ByVal Flag_Empresa As Boolean) As DataTable
        Listar_Todos = SRI_Autorizacion_DAO.Listar_Todos(Flag_Empresa)
    End Function

    ''' <summary>
    ''' This class does not check for existing records before Nuevo. A caller that wants to avoid
    ''' duplicates must test this count for the four keys first.
    ''' </summary>
    Public Shared Function Contar_Registro(ByVal Codigo_Documento As String, ByVal Tipo_Identidad As String, ByVal Numero_Identidad As String, ByVal Autorizacion As String) As Integer
        Contar_Registro = SRI_Autorizacion_DAO.Contar_Registro(Codigo_Documento, Tipo_Identidad, Numero_Identidad, Autorizacion)
    End Function

    Public Shared Function Nuevo(ByVal BE As SRI_Autorizacion_BE) As Boolean
        Nuevo = SRI_Autorizacion_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(ByVal Codigo_Documento As String, ByVal Tipo_Identidad As String, ByVal Numero_Identidad As String, ByVal Autorizacion As String) As SRI_Autorizacion_BE
        Obtener = SRI_Autorizacion_DAO.Obtener(Codigo_Documento, Tipo_Identidad, Numero_Identidad, Autorizacion)
    End Function

    ''' <summary>
    ''' Takes establishment, emission point and number as Integers in place of an authorization, and
    ''' returns a String from the DAO.
    ''' </summary>
    Public Shared Function Obtener_Autorizacion(ByVal Codigo_Documento As String, ByVal Tipo_Identidad As String, ByVal Numero_Identidad As String, ByVal Establecimiento As Integer, ByVal Punto_Emision As Integer, ByVal Numero As Integer) As String
        Obtener_Autorizacion = SRI_Autorizacion_DAO.Obtener_Autorizacion(Codigo_Documento, Tipo_Identidad, Numero_Identidad, Establecimiento, Punto_Emision, Numero)
    End Function

    Public Shared Function Obtener_Archivo(ByVal Codigo_Documento As String, ByVal Tipo_Identidad As String, ByVal Numero_Identidad As String, ByVal Autorizacion As String) As String
        Obtener_Archivo = SRI_Autorizacion_DAO.Obtener_Archivo(Codigo_Documento, Tipo_Identidad, Numero_Identidad, Autorizacion)
    End Function

    Public Shared Function Actualiza(ByVal BE As SRI_Autorizacion_BE) As Boolean
        Actualiza = SRI_Autorizacion_DAO.Actualiza(BE)
    End Function


    ''' <summary>
    ''' No return type is declared, so the result is typed Object.
    ''' </summary>
    Public Shared Function Lista_CB(ByVal Codigo_Documento As String)
        Lista_CB = SRI_Autorizacion_DAO.Lista_CB(Codigo_Documento)
    End Function
End Class
