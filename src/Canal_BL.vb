' Wraps Canal_DAO for channel records. The instance methods forward create, update, date-range
' listing, lookup by id and audited deletion through a DAO held per instance. A shared overload
' lists channels with no date range.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Canal_BL
    ''' <summary>
    ''' A new DAO is created with each Canal_BL, so the instance methods need an object while the
    ''' shared traerCanales() does not.
    ''' </summary>
    Dim DAO As New Canal_DAO
    Public Function nuevo(BE As Canal_BE) As Boolean
        Dim resultado As Boolean = DAO.nuevo(BE)
        Return resultado
    End Function

    Public Function actualizar(BE As Canal_BE) As Boolean
        Dim resultado As Boolean = DAO.actualizar(BE)
        Return resultado
    End Function

    Public Function traerCanales(desde As Date, hasta As Date) As DataTable
        Dim resultado As DataTable = DAO.traerCanales(desde, hasta)
        Return resultado
    End Function

    Public Function traerCanalPoriD(id As Integer) As Canal_BE
        Dim resultado As Canal_BE = DAO.traerCanalPoriD(id)
        Return resultado
    End Function

    Public Function eliminar(id As Integer, idauditoria As Integer) As Boolean
        Dim resultado As Boolean = DAO.eliminar(id, idauditoria)
        Return resultado
    End Function

    Public Shared Function traerCanales() As DataTable
        Dim resultado As DataTable = Canal_DAO.traerCanales()
        Return resultado
    End Function
End Class
