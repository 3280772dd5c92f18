' Wraps ConceptosImportaciones_DAO for import concepts, forwarding create, update, listing by date
' range, lookup by id and void.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Data

Public Class ConceptosImportaciones_BL
    ''' <summary>
    ''' One DAO object is created with each ConceptosImportaciones_BL instance and shared by all its
    ''' methods, so callers must instantiate this class rather than call it through the class name.
    ''' </summary>
    Dim DAO As New ConceptosImportaciones_DAO
    Public Function nuevo(ByVal BE As ConceptosImportaciones_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function

    Public Function actualizar(ByVal BE As ConceptosImportaciones_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function

    Public Function traerTodos(ByVal desde As Date, ByVal hasta As Date) As DataTable
        Return DAO.traerTodos(desde, hasta)
    End Function

    Public Function traerPoriD(ByVal id As Integer) As ConceptosImportaciones_BE
        Return DAO.traerPoriD(id)
    End Function

    Public Function anular(ByVal id As Integer, ByVal idauditoria As Integer) As Boolean
        Return DAO.anular(id, idauditoria)
    End Function

End Class
