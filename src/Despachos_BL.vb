' Business layer for dispatches that forwards each call to one Despachos_DAO created with the
' instance. The methods carry no access modifier, so VB makes them Public as class members.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Despachos_BL

    Dim DAO As New Despachos_DAO

    Function traerDetallePorID(id As Integer) As DataTable
        Return DAO.traerDetallePorID(id)
    End Function


    Function nuevo(BE As Despachos_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function


    Function actualizar(BE As Despachos_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function


    Function traerDespachos(desde As Date, hasta As Date) As DataTable
        Return DAO.traerDespachos(desde, hasta)
    End Function


    Function eliminar(id As Integer) As Boolean
        Return DAO.eliminar(id)
    End Function

    ''' <summary>
    ''' Passes the dispatch code, audit id, new state code and glosa to DAO.cambiarEstado in that
    ''' order and returns its Boolean.
    ''' </summary>
    Function cambiarEstado(codigo_despacho As Integer, idauditoria As Integer, codigo_estado As String, glosa As String) As Boolean
        Return DAO.cambiarEstado(codigo_despacho, idauditoria, codigo_estado, glosa)
    End Function

    Function traerDespachoPorID(id As Integer) As Despachos_BE
        Return DAO.traerDespachoPorID(id)
    End Function

End Class
