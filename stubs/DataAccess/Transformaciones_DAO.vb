' Stand-in for the data tier: Transformaciones_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Transformaciones_DAO

    Public Shared Function actualizar(BE As TransformacionesBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function anular(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function aprobar(idtransformacion As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idtransformacion, idauditoria)
    End Function

    Public Shared Function confirmaMovimiento(idtransformacion As Integer, idkardex As Integer, entrada_salida As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idtransformacion, idkardex, entrada_salida)
    End Function

    Public Shared Function nuevo(BE As TransformacionesBE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function TraerEntradas(idtransformacion As Integer, idalmacen As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransformacion, idalmacen)
    End Function

    Public Shared Function TraerSalidas(idtransformacion As Integer, idalmacen As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransformacion, idalmacen)
    End Function

    Public Shared Function TraerServicios(idtransformacion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransformacion)
    End Function

    Public Shared Function traerTransformaciones(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function traerTransformacionPoriD(id As Integer) As TransformacionesBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function
End Class
