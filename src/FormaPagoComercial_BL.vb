' Handles payment-method records by forwarding each call to one FormaPagoComercial_DAO instance
' held by this object, returning its tables, entity or status as is. Unlike the other business
' classes, it is instance-based, so callers create a FormaPagoComercial_BL first.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class FormaPagoComercial_BL

    ''' <summary>
    ''' Created when the BL object is constructed; each BL instance owns its own DAO instance for
    ''' its lifetime.
    ''' </summary>
    Dim DAO As New FormaPagoComercial_DAO
    Public Function Listar_Todos() As DataTable
        Return DAO.Listar_Todos
    End Function
    Public Function Listar_Todos_Tarjetas_Credito() As DataTable
        Return DAO.Listar_Todos_Tarjetas_Credito
    End Function

    ''' <summary>
    ''' Overload adding flag_imagen and an optional filtro, whose default is forwarded when omitted.
    ''' </summary>
    Public Function Listar_Todos_Tarjetas_Credito(ByVal flag_imagen As String, Optional filtro As String = "") As DataTable
        Return DAO.Listar_Todos_Tarjetas_Credito(flag_imagen, filtro)
    End Function

    Public Function Listar_Todos_Cheques() As DataTable
        Return DAO.Listar_Todos_Cheques
    End Function

    Public Function Nuevo(ByVal BE As FormaPagoComercial_BE) As String
        Return DAO.Nuevo(BE)
    End Function

    Public Function Obtener(ByVal Codigo_Forma_PagoVenta As String) As FormaPagoComercial_BE
        Return DAO.Obtener(Codigo_Forma_PagoVenta)
    End Function

    Public Function ObtenerFormaPago(ByVal strcodigo_forma_pagoventa As String) As DataTable
        Return DAO.ObtenerFormaPago(strcodigo_forma_pagoventa)
    End Function
    Public Function ObtenerFormaPagos() As DataTable
        Return DAO.ObtenerFormaPagos()
    End Function

    Public Function Actualiza(ByVal BE As FormaPagoComercial_BE) As Boolean
        Return DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' No return type is declared, so the result is Object and callers must convert it.
    ''' </summary>
    Public Function Lista_CB()
        Return DAO.Lista_CB
    End Function

    Public Function ListarTodosPos() As DataTable

        Return DAO.ListarTodosPos

    End Function

End Class
