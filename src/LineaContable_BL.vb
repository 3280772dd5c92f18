' Each LineaContable_BL creates its own LineaContable_DAO in a field, and every method forwards to
' that instance. Callers must therefore create the class before they create, update, list, delete
' or cancel accounting lines.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class LineaContable_BL
    Dim DAO As New LineaContable_DAO

    Public Function nuevo(BE As LineaContable_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function
    Public Function actualizar(BE As LineaContable_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function
    Public Function traerLineasContables(desde As Date, hasta As Date) As DataTable
        Return DAO.traerLineasContables(desde, hasta)
    End Function

    Public Function traerLineaContablePoriD(id As Integer) As LineaContable_BE
        Return DAO.traerLineaContablePoriD(id)
    End Function

    Public Function traerDetalleCuentasPorID(id As Integer, ByVal anio As Integer) As DataTable
        Return DAO.traerDetalleCuentasPorID(id, anio)
    End Function

    Public Function eliminar(id As Integer) As Boolean
        Return DAO.eliminar(id)
    End Function

    ''' <summary>
    ''' Unlike eliminar, anular also takes an audit id and forwards both ids to the DAO.
    ''' </summary>
    Public Function anular(id As Integer, idauditoria As Integer) As Boolean
        Return DAO.anular(id, idauditoria)
    End Function

    Public Function traerCuentasPorID(id As Integer) As DataTable
        Return DAO.traerCuentasPorID(id)
    End Function

End Class
