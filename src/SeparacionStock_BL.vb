' Shared pass-throughs to SeparacionStock_DAO for stock separations. They cover a header search by
' entity and date range, detail and type lists, saving a header together with its movement table,
' per-product stock lookups, and the Anular and Entregado status changes. Each call returns the
' DAO result unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class SeparacionStock_BL
    ''' <summary>
    ''' The entity carries the search fields, while FechaInicio and FechaFin bound the range; all
    ''' three go to the DAO together.
    ''' </summary>
    Public Shared Function Buscar_Cabecera(ByVal BE As SeparacionStock_BE, ByVal FechaInicio As DateTime, ByVal FechaFin As DateTime) As DataTable
        Return SeparacionStock_DAO.Buscar_Cabecera(BE, FechaInicio, FechaFin)
    End Function

    Public Shared Function Buscar_Detalle(ByVal filtro As String) As DataTable
        Return SeparacionStock_DAO.Buscar_Detalle(filtro)
    End Function

    Public Shared Function Listar_Tipos(ByVal filtro As String) As DataTable
        Return SeparacionStock_DAO.Listar_Tipos(filtro)
    End Function

    ''' <summary>
    ''' The header entity and TBMov are sent in a single DAO call, and Actualizar uses the same
    ''' pairing.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As SeparacionStock_BE, ByVal TBMov As DataTable) As Boolean
        Return SeparacionStock_DAO.Nuevo(BE, TBMov)
    End Function

    Public Shared Function Actualizar(ByVal BE As SeparacionStock_BE, ByVal TBMov As DataTable) As Boolean
        Return SeparacionStock_DAO.Actualizar(BE, TBMov)
    End Function

    ''' <summary>
    ''' Takes only the product code, whereas BuscarEnSeparacion also takes a date; both return the
    ''' DAO's integer.
    ''' </summary>
    Public Shared Function BuscarEnAlmacen(ByVal CODIGO_PRODUCTO As String) As Integer
        Return SeparacionStock_DAO.BuscarEnAlmacen(CODIGO_PRODUCTO)
    End Function
    Public Shared Function BuscarEnSeparacion(ByVal CODIGO_PRODUCTO As String, fecha As Date) As Integer
        Return SeparacionStock_DAO.BuscarEnSeparacion(CODIGO_PRODUCTO, fecha)
    End Function

    ''' <summary>
    ''' Anular and Entregado both pass IdAuditoria along with the separation id and return the DAO's
    ''' success flag.
    ''' </summary>
    Public Shared Function Anular(ByVal IdSeparacion As Integer, ByVal IdAuditoria As Integer) As Boolean
        Return SeparacionStock_DAO.Anular(IdSeparacion, IdAuditoria)
    End Function
    Public Shared Function Entregado(ByVal IdSeparacion As Integer, ByVal IdAuditoria As Integer) As Boolean
        Return SeparacionStock_DAO.Entregado(IdSeparacion, IdAuditoria)
    End Function
End Class
