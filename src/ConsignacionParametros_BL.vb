' Manages consignment parameter sets through a ConsignacionParametros_DAO held per instance. A
' parameter set is a ConsignacionParametros_BE plus two DataTables, one of brands and one of
' categories. The three are written together on create and update, and the two tables are read
' back separately by the parameter id. Removal has two forms: eliminar takes only the id, while
' anula also carries an audit id.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class ConsignacionParametros_BL
    Dim DAO As New ConsignacionParametros_DAO
    ''' <summary>
    ''' The brand and category tables are passed alongside the header in a single DAO call;
    ''' actualizar does the same.
    ''' </summary>
    Public Function nuevo(BE As ConsignacionParametros_BE, TBMarca As DataTable, TBCategoria As DataTable) As Boolean
        Dim resultado As Boolean = DAO.nuevo(BE, TBMarca, TBCategoria)
        Return resultado
    End Function
    Public Function actualizar(BE As ConsignacionParametros_BE, TBMarca As DataTable, TBCategoria As DataTable) As Boolean
        Dim resultado As Boolean = DAO.actualizar(BE, TBMarca, TBCategoria)
        Return resultado
    End Function
    Public Function eliminar(id As Integer) As Boolean
        Dim resultado As Boolean = DAO.eliminar(id)
        Return resultado
    End Function
    Public Function anula(id As Integer, idauditoria As Integer) As Boolean
        Dim resultado As Boolean = DAO.Anula(id, idauditoria)
        Return resultado
    End Function
    Public Function traerPorID(id As Integer) As ConsignacionParametros_BE
        Dim resultado As ConsignacionParametros_BE = DAO.traerPorID(id)
        Return resultado
    End Function
    Public Function traerTodos(desde As Date, hasta As Date) As DataTable
        Dim resultado As DataTable = DAO.traerTodos(desde, hasta)
        Return resultado
    End Function
    ''' <summary>
    ''' Returns the brand rows stored for a parameter set; traerCategoria does the same for
    ''' categories.
    ''' </summary>
    Public Function traerMarca(idconsignacion_parametro As Integer) As DataTable
        Dim resultado As DataTable = DAO.traerMarca(idconsignacion_parametro)
        Return resultado
    End Function
    Public Function traerCategoria(idconsignacion_parametro As Integer) As DataTable
        Dim resultado As DataTable = DAO.traerCategoria(idconsignacion_parametro)
        Return resultado
    End Function
End Class
