' Instance-based business layer for preferential discounts. Every method hands its arguments to a
' single DescuentosPreferenciales_DAO and returns that result untouched. The DAO is created when
' the BL object is constructed, and all later calls on that object reuse it.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class DescuentosPreferenciales_BL

    Dim DAO As New DescuentosPreferenciales_DAO()

    Public Function nuevo(BE As DescuentosPreferenciales_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function


    Public Function actualizar(BE As DescuentosPreferenciales_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function

    Public Function eliminar(id As Integer) As Boolean
        Return DAO.eliminar(id)
    End Function


    ''' <summary>
    ''' Unlike eliminar, this takes an audit id as well as the record id and forwards both to
    ''' DAO.Anula.
    ''' </summary>
    Public Function Anula(Id As Integer, IdAuditoria As Integer) As Boolean
        Return DAO.Anula(Id, IdAuditoria)
    End Function


    Public Function traerPorID(id As Integer) As DescuentosPreferenciales_BE
        Return DAO.traerPorID(id)
    End Function


    Public Function traerTodos(desde As Date, hasta As Date) As DataTable
        Return DAO.traerTodos(desde, hasta)
    End Function


    Public Function traerDesctosPorMarca(idpersona As Integer) As DataTable
        Return DAO.traerDesctosPorMarca(idpersona)
    End Function


    Public Function traerDesctosPorCategoria(idpersona As Integer) As DataTable
        Return DAO.traerDesctosPorCategoria(idpersona)
    End Function


    Public Function traerDesctosPorMarcaCategoria(idpersona As Integer) As DataTable
        Return DAO.traerDesctosPorMarcaCategoria(idpersona)
    End Function


    ''' <summary>
    ''' Narrows the per-person lookup to one brand code, whereas the three methods above take only
    ''' idpersona.
    ''' </summary>
    Public Function traerDesctosPorMarcaPorCategoria(idpersona As Integer, codigo_marca As Integer) As DataTable
        Return DAO.traerDesctosPorMarcaPorCategoria(idpersona, codigo_marca)
    End Function


    ''' <summary>
    ''' The Boolean comes straight from DAO.verificarCumple for the given id and branch brand code,
    ''' with no extra logic here.
    ''' </summary>
    Public Function verificarCumple(id As Integer, codigo_marca_sucursal As Integer) As Boolean
        Return DAO.verificarCumple(id, codigo_marca_sucursal)
    End Function

End Class
