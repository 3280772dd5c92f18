' Instance wrapper whose BL field holds one Transformaciones_DAO, created with the object, for
' transformations. It covers an insert, an update, a date-range listing, a fetch by id,
' cancellation and approval. It also gives per-transformation lists of services, entries and
' exits, and confirms individual kardex movements. Each method forwards to the DAO and returns its
' result unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Transformaciones_BL
    Dim BL As New Transformaciones_DAO
    ''' <summary>
    ''' The integer result comes from BL.nuevo, and its meaning is defined there.
    ''' </summary>
    Public Function nuevo(BE As TransformacionesBE) As Integer

        Return BL.nuevo(BE)
    End Function


    Public Function actualizar(BE As TransformacionesBE) As Boolean
        Return BL.actualizar(BE)
    End Function

    Public Function traerTransformaciones(desde As Date, hasta As Date) As DataTable
        Return BL.traerTransformaciones(desde, hasta)
    End Function

    Public Function traerTransformacionPoriD(id As Integer) As TransformacionesBE
        Return BL.traerTransformacionPoriD(id)
    End Function

    Public Function anular(id As Integer, idauditoria As Integer) As Boolean
        Return BL.anular(id, idauditoria)
    End Function

    Public Function TraerServicios(idtransformacion As Integer) As DataTable
        Return BL.TraerServicios(idtransformacion)
    End Function

    ''' <summary>
    ''' Entries and exits are filtered by both transformation and warehouse id, while services need
    ''' only the transformation id.
    ''' </summary>
    Public Function TraerEntradas(idtransformacion As Integer, idalmacen As Integer) As DataTable
        Return BL.TraerEntradas(idtransformacion, idalmacen)
    End Function

    Public Function TraerSalidas(idtransformacion As Integer, idalmacen As Integer) As DataTable
        Return BL.TraerSalidas(idtransformacion, idalmacen)
    End Function
    ''' <summary>
    ''' entrada_salida is a free string passed as is, so which values are accepted is decided by the
    ''' DAO.
    ''' </summary>
    Public Function confirmaMovimiento(idtransformacion As Integer, idkardex As Integer, entrada_salida As String) As Boolean
        Return BL.confirmaMovimiento(idtransformacion, idkardex, entrada_salida)
    End Function

    ''' <summary>
    ''' Like anular, it takes an audit id along with the transformation id and returns the DAO's
    ''' success flag.
    ''' </summary>
    Public Function aprobar(idtransformacion As Integer, idauditoria As Integer) As Boolean
        Return BL.aprobar(idtransformacion, idauditoria)
    End Function
End Class
