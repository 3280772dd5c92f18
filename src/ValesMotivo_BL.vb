' Each instance holds one ValesMotivo_DAO and forwards insert, update, delete, void, lookup and
' date-range listing calls to it unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Imports System.Data.Common
Imports System.Data
Public Class ValesMotivo_BL
    Dim DAO As New ValesMotivo_DAO

    Public Function nuevo(BE As ValesMotivo_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function
    Public Function actualizar(BE As ValesMotivo_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function
    Public Function eliminar(id As Integer) As Boolean
        Return DAO.eliminar(id)
    End Function

    ''' <summary>
    ''' Takes idauditoria along with the id, while eliminar takes only the id.
    ''' </summary>
    Public Function anula(id As Integer, idauditoria As Integer) As Boolean
        Return DAO.Anula(id, idauditoria)
    End Function
    Public Function traerPorID(id As Integer) As ValesMotivo_BE
        Return DAO.traerPorID(id)
    End Function

    ''' <summary>
    ''' desde and hasta go to the DAO unchecked.
    ''' </summary>
    Public Function traerTodos(desde As Date, hasta As Date) As DataTable
        Return DAO.traerTodos(desde, hasta)
    End Function

End Class
