' Each instance holds one TipoPromocion_DAO and forwards insert, update, delete, void and lookup
' calls to it, returning results unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Imports System.Data.Common
Imports System.Data


Public Class TipoPromocion_BL
    Dim DAO As New TipoPromocion_DAO

    ''' <summary>
    ''' Returns the DAO's Integer rather than a Boolean, unlike actualizar and eliminar.
    ''' </summary>
    Public Function nuevo(BE As TipoPromocion_BE) As Integer
        Return DAO.nuevo(BE)
    End Function
    Public Function actualizar(BE As TipoPromocion_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function
    Public Function eliminar(id As Integer) As Boolean
        Return DAO.eliminar(id)
    End Function

    ''' <summary>
    ''' Also takes idauditoria, which is passed to the DAO's Anula; eliminar takes only the id.
    ''' </summary>
    Public Function anula(id As Integer, idauditoria As Integer) As Boolean
        Return DAO.Anula(id, idauditoria)
    End Function
    Public Function traerPorID(id As Integer) As TipoPromocion_BE
        Return DAO.traerPorID(id)
    End Function

    Public Function traerTodos(filtro As String) As DataTable
        Return DAO.traerTodos(filtro)
    End Function
   
    Public Function TipoPromocion(idTipo_Promocion As Integer) As DataTable
        Return DAO.TipoPromocion(idTipo_Promocion)
    End Function
End Class
