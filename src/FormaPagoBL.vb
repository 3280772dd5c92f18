' Shared pass-throughs to FormaPagoDAO for payment methods: two listings, create, lookup, update
' and delete by codigo_forpag.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Data
Public Class FormaPagoBL
    Public Shared Function listarTodos() As DataTable
        Return FormaPagoDAO.listarTodos()
    End Function

    Public Shared Function listarTodosPOS() As DataTable
        Return FormaPagoDAO.listarTodosPOS()
    End Function

    Public Shared Function nuevo(ByVal BE As FormaPagoBE) As Boolean
        Return FormaPagoDAO.nuevo(BE)
    End Function

    ''' <summary>
    ''' The public name traerFormaPagor differs from the DAO's traerFormaPago; callers must use the
    ''' name here.
    ''' </summary>
    Public Shared Function traerFormaPagor(ByVal codigo_forpag As String) As FormaPagoBE
        Return FormaPagoDAO.traerFormaPago(codigo_forpag)
    End Function

    Public Shared Function actualizaFormaPago(ByVal BE As FormaPagoBE) As Boolean
        Return FormaPagoDAO.actualizaFormaPago(BE)
    End Function

    ''' <summary>
    ''' eliminaFormaPAgo forwards to eliminaFormaPago; the key is the String code, not a number.
    ''' </summary>
    Public Shared Function eliminaFormaPAgo(ByVal codigo_forpag As String) As Boolean
        Return FormaPagoDAO.eliminaFormaPago(codigo_forpag)
    End Function


End Class
