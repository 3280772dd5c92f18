' Instance wrapper holding one Separaciones_DAO, created with the object and used by every method,
' for separation records. It covers an insert that returns an integer, updates of the header,
' details and kardex movements, and lists by date range, by id or by responsible person and
' warehouse. It also covers deletion with an audit id and returns. Each method forwards its
' arguments and returns the DAO result unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Separaciones_BL
    Dim dao As New Separaciones_DAO
    ''' <summary>
    ''' The integer returned is produced by dao.nuevo, and its meaning is set there.
    ''' </summary>
    Public Function nuevo(BE As Separaciones_BE) As Integer
        Return dao.nuevo(BE)
    End Function
    Public Function actualizar(BE As Separaciones_BE) As Boolean
        Return dao.actualizar(BE)
    End Function
    Public Function actualizaDetalles(BE As Separaciones_BE) As Boolean
        Return dao.actualizaDetalles(BE)
    End Function
    Public Function traerSeparaciones(desde As Date, hasta As Date) As DataTable
        Return dao.traerSeparaciones(desde, hasta)
    End Function

    Public Function traerDetalleSeparacionesPorID(id As Integer) As DataTable
        Return dao.traerDetalleSeparacionesPorID(id)
    End Function

    Public Function traerDetalleSeparacionesPorResponsable(responsable As String, idalmacen As Integer) As DataTable
        Return dao.traerDetalleSeparacionesPorResponsable(responsable, idalmacen)
    End Function

    ''' <summary>
    ''' Calls dao.traerSeparacionPorID; Visual Basic names are case-insensitive, so the differing
    ''' capitalisation still resolves to that member.
    ''' </summary>
    Public Function traerSeparacionPoriD(id As Integer) As Separaciones_BE
        Return dao.traerSeparacionPorID(id)
    End Function
    Public Function eliminar(id As Integer, idauditoria As Integer) As Boolean
        Return dao.eliminar(id, idauditoria)
    End Function

    Public Function analisisSeparaciones() As DataTable
        Return dao.analisisSeparaciones()
    End Function

    ''' <summary>
    ''' The kardex id and the Kardex_BE travel together to the DAO, which reports success.
    ''' </summary>
    Public Function actualizaMovimiento(idkardex As Integer, BE As Kardex_BE) As Boolean
        Return dao.actualizaMovimiento(idkardex, BE)
    End Function

    ''' <summary>
    ''' Declared without a return type, so the DAO's result comes back as an Object.
    ''' </summary>
    Public Function devolucion(BE As Kardex_BE)
        Return dao.devolucion(BE)
    End Function
    ''' <summary>
    ''' Returns the string built by the DAO for the given separation id.
    ''' </summary>
    Public Function buscaDespachosPorID(idseparacion As Integer) As String
        Return dao.buscaDespachosPorID(idseparacion)
    End Function


End Class
