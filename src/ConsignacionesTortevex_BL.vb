' Forwards Tortevex consignment requests to ConsignacionTortevex_DAO: creating one from a
' ConsignacionTortevex_BE and listing by date range. It also reads, by consignment id, either the
' header as an entity or its detail lines as a DataTable.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
''' <summary>
''' Each instance owns its own ConsignacionTortevex_DAO, so nothing is shared between instances.
''' </summary>
Public Class ConsignacionesTortevex_BL
    Dim DAO As New ConsignacionTortevex_DAO

    ''' <summary>
    ''' Returns an Integer from the DAO rather than a Boolean.
    ''' </summary>
    Public Function nuevo(BE As ConsignacionTortevex_BE) As Integer
        Dim resultado As Integer = DAO.nuevo(BE)
        Return resultado
    End Function

    Public Function traerConsignaciones(desde As Date, hasta As Date) As DataTable
        Dim resultado As DataTable = DAO.traerConsignaciones(desde, hasta)
        Return resultado
    End Function

    Public Function traerDetalleConsignacionPorID(id As Integer) As DataTable
        Dim resultado As DataTable = DAO.traerDetalleConsignacionPorID(id)
        Return resultado
    End Function
    Public Function traerConsignacionPorID(id As Integer) As ConsignacionTortevex_BE
        Dim resultado As ConsignacionTortevex_BE = DAO.traerConsignacionPorID(id)
        Return resultado
    End Function

End Class
