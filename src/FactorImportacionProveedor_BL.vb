' Instance wrapper that forwards supplier import-factor create, update, filtered listing, lookup
' and void to FactorImportacionProveedor_DAO.
Imports TelviZo.DataAccess
Imports System.Data
Imports TelviZo.BusinessEntities
Public Class FactorImportacionProveedor_BL
    ''' <summary>
    ''' Created once per BL object and reused by every method; the strfiltro given to traerTodos is
    ''' passed on unchanged.
    ''' </summary>
    Dim DAO As New FactorImportacionProveedor_DAO
    Public Function nuevo(ByVal BE As FactorImportacionProveedor_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function

    Public Function actualizar(ByVal BE As FactorImportacionProveedor_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function

    Public Function traerTodos(ByVal strfiltro As String) As DataTable
        Return DAO.traerTodos(strfiltro)
    End Function

    Public Function traerPoriD(ByVal id As Integer) As FactorImportacionProveedor_BE
        Return DAO.traerPoriD(id)
    End Function

    Public Function anular(ByVal id As Integer, ByVal idauditoria As Integer) As Boolean
        Return DAO.anular(id, idauditoria)
    End Function

End Class
