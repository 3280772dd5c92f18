' Forwards comodato header, detail, liquidation and void operations to shared Comodato_DAO
' members, keeping no state.
Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Comodato_BL
    Public Shared Function listaCabecerasPorFecha(ByVal desde As Date, ByVal hasta As Date) As DataTable
        Return Comodato_DAO.listaCabecerasPorFecha(desde, hasta)
    End Function

    Public Shared Function liquidacionComodato(ByVal idOrdenDsitribucion As Integer) As DataTable
        Return Comodato_DAO.liquidacionComodato(idOrdenDsitribucion)
    End Function

    ''' <summary>
    ''' Takes the id as a String, while traerCabeceraPorID and anular take Integers.
    ''' </summary>
    Public Shared Function listaDetallesPorID(ByVal idcomodato As String) As DataTable
        Return Comodato_DAO.listaDetallesPorID(idcomodato)
    End Function

    ''' <summary>
    ''' No return type is declared, so the result is Object, carrying whatever the DAO's nuevo
    ''' returns.
    ''' </summary>
    Public Shared Function nuevo(ByVal be As Comodato_BE)
        Return Comodato_DAO.nuevo(be)
    End Function

    Public Shared Function actualizar(ByVal be As Comodato_BE) As Boolean
        Return Comodato_DAO.actualizar(be)
    End Function
    ''' <summary>
    ''' Both the comodato id and an auditoria id are handed to the DAO, and its Boolean is the
    ''' result.
    ''' </summary>
    Public Shared Function anular(ByVal idcomodato As Integer, ByVal idauditoria As Integer) As Boolean
        Return Comodato_DAO.anular(idcomodato, idauditoria)
    End Function
    Public Shared Function traerCabeceraPorID(ByVal idcomodato As Integer) As Comodato_BE
        Return Comodato_DAO.traerCabeceraPorID(idcomodato)
    End Function
    Public Shared Function liquidacionComodatoPrint(ByVal iddistribucion As Integer) As DataTable
        Return Comodato_DAO.liquidacionComodatoPrint(iddistribucion)
    End Function
End Class
