' Instance wrapper over Importaciones_DAO for imports. An import is saved together with
' caller-built purchase, detail and expense tables, plus a results table on creation. It is then
' read back piece by piece through the traer methods or moved between states. The single DAO field
' is shared by all methods of one instance.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Data
Public Class Importaciones_BL
    Dim DAO As New Importaciones_DAO
    ''' <summary>
    ''' nuevo takes four DataTables, TBResultado included, while actualizar takes only three;
    ''' results are read afterwards through traerResultados.
    ''' </summary>
    Public Function nuevo(ByVal BE As Importaciones_BE, ByVal TBCompras As DataTable, ByVal TBDet As DataTable, ByVal TBGastos As DataTable, ByVal TBResultado As DataTable) As Integer
        Return DAO.nuevo(BE, TBCompras, TBDet, TBGastos, TBResultado)
    End Function

    Public Function actualizar(ByVal BE As Importaciones_BE, ByVal TBCompras As DataTable, ByVal TBDet As DataTable, ByVal TBGastos As DataTable) As Boolean
        Return DAO.actualizar(BE, TBCompras, TBDet, TBGastos)
    End Function

    ''' <summary>
    ''' With no As clause the return type is Object, so callers get the DAO's result typed as Object
    ''' and must convert it themselves.
    ''' </summary>
    Public Function traerImportaciones(ByVal desde As Date, ByVal hasta As Date)
        Return DAO.traerImportaciones(desde, hasta)
    End Function


    Public Function traerImportacionesSegunFiltro(ByVal filtro As String) As DataTable
        Return DAO.traerImportacionesSegunFiltro(filtro)
    End Function
    Public Function traerConceptos() As DataTable
        Return DAO.traerConceptos()
    End Function

    Public Function traerDetalleGastos(ByVal idimportacion As Integer) As DataTable
        Return DAO.traerDetalleGastos(idimportacion)
    End Function

    Public Function traerDetalles(ByVal idimportacion As Integer) As DataTable
        Return DAO.traerDetalles(idimportacion)
    End Function

    Public Function traerCompras(ByVal idimportacion As Integer) As DataTable
        Return DAO.traerCompras(idimportacion)
    End Function

    Public Function traerImportacionPoriD(ByVal id As Integer) As Importaciones_BE
        Return DAO.traerImportacionPoriD(id)
    End Function

    Public Function traerResultados(ByVal id As Integer) As DataTable
        Return DAO.traerResultados(id)
    End Function

    ''' <summary>
    ''' A state change carries a codigo_estado and a glosa together with the audit id, all forwarded
    ''' unchanged.
    ''' </summary>
    Public Function cambiarEstado(ByVal id As Integer, ByVal idauditoria As Integer, ByVal codigo_estado As String, ByVal glosa As String) As Boolean
        Return DAO.cambiarEstado(id, idauditoria, codigo_estado, glosa)
    End Function

    Public Function traerImportacionesCerradas(ByVal desde As Date, ByVal hasta As Date) As DataTable
        Return DAO.traerImportacionesCerradas(desde, hasta)
    End Function

    Public Function traerDetalleImportaciones() As DataTable
        Return DAO.traerDetalleImportaciones()
    End Function

End Class
