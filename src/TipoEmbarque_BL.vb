' Instance wrapper around TipoEmbarque_DAO with the same shape as Puerto_BL. Each object builds
' its own DAO and forwards create, update, list, read and cancel calls unchanged.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities


Public Class TipoEmbarque_BL
    ''' <summary>
    ''' Created per BL instance and reused by all of its methods.
    ''' </summary>
    Dim DAO As New TipoEmbarque_DAO

    Public Function nuevo(ByVal BE As TipoEmbarque_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function

    Public Function actualizar(ByVal BE As TipoEmbarque_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function

    Public Function traerTodos() As DataTable
        Return DAO.traerTodos()
    End Function

    Public Function traerPoriD(ByVal id As Integer) As TipoEmbarque_BE
        Return DAO.traerPoriD(id)
    End Function

    ''' <summary>
    ''' Cancellation passes an audit id along with the record id.
    ''' </summary>
    Public Function anular(ByVal id As Integer, ByVal idauditoria As Integer) As Boolean
        Return DAO.anular(id, idauditoria)
    End Function
End Class
