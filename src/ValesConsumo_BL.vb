' Forwards insert, update, void and lookup calls for ValesConsumo records to ValesConsumo_DAO,
' mostly through an instance-held DAO. The exception is nuevo, which is Shared and calls the DAO
' type directly, so it works without an instance. Lookups come by id, transaction id, a String
' number or a coupon code.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Imports System.Data.Common
Imports System.Data
Public Class ValesConsumo_BL
    Dim DAO As New ValesConsumo_DAO

    ''' <summary>
    ''' Shared, so it ignores the DAO field and calls the DAO's Shared nuevo, passing Nothing as the
    ''' second argument and returning its Integer.
    ''' </summary>
    Public Shared Function nuevo(BE As ValesConsumo_BE) As Integer
        Return ValesConsumo_DAO.nuevo(BE, Nothing)
    End Function
    Public Function actualizar(BE As ValesConsumo_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function
    ''' <summary>
    ''' Updates keyed by the vale number carried in BE rather than by id, as actualizar above is.
    ''' </summary>
    Public Function actualizarXnroVale(BE As ValesConsumo_BE) As Boolean
        Return DAO.actualizarXnroVale(BE)
    End Function
    Public Function eliminar(id As Integer) As Boolean
        Return DAO.eliminar(id)
    End Function

    Public Function anula(id As Integer, idauditoria As Integer) As Boolean
        Return DAO.Anula(id, idauditoria)
    End Function
    Public Function traerPorID(id As Integer) As ValesConsumo_BE
        Return DAO.traerPorID(id)
    End Function
    Public Function traerPorIDTransaccion(idTransaccion As Integer) As DataTable
        Return DAO.traerPorIDTransaccion(idTransaccion)
    End Function
    Public Function traerTodos(desde As Date, hasta As Date, filtro As String) As DataTable
        Return DAO.traerTodos(desde, hasta, filtro)
    End Function
    ''' <summary>
    ''' idPersona defaults to 0 and filtro to an empty string when omitted, and both are forwarded
    ''' as given.
    ''' </summary>
    Public Function traerPorNumero(id As String, Optional idPersona As Integer = 0, Optional filtro As String = "") As ValesConsumo_BE
        Return DAO.traerPorNumero(id, idPersona, filtro)
    End Function

    Public Function traerTodosComercial(desde As Date, hasta As Date, filtro As String) As DataTable
        Return DAO.traerTodosComercial(desde, hasta, filtro)
    End Function
    ''' <summary>
    ''' The id is a String here, as in traerPorNumero, and filtro defaults to an empty string.
    ''' </summary>
    Public Function buscarCupon(id As String, Optional filtro As String = "") As ValesConsumo_BE
        Return DAO.buscarCupon(id, filtro)
    End Function

End Class
