' Stand-in for the data tier: Puntos_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Puntos_DAO

    Public Shared Function actualizar(BE As Puntos_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function analisisPuntos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function anulaDocumento(idtransaccion As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idtransaccion, idauditoria)
    End Function

    Public Shared Function anular(idpunto As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idpunto, idauditoria)
    End Function

    Public Shared Function buscaMovimientosPorDocumento(documento As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), documento)
    End Function

    Public Shared Function buscarIDPUNTOSPorIDPersona(id As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function buscarIDPuntosPorTarjeta(tarjeta As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), tarjeta)
    End Function

    Public Shared Function buscarPorcDsctoporTarjeta(idtarjeta As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtarjeta)
    End Function

    Public Shared Function buscarPorcentajePuntos() As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function buscarTarjetaPorDNI(dni As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), dni)
    End Function

    Public Shared Function buscarTarjetaPorIDPersona(id As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function cuentaMovimientosPorTarjeta(idtarjeta As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtarjeta)
    End Function

    Public Shared Function eliminar(idpunto As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idpunto, idauditoria)
    End Function

    Public Shared Function movimientosPorTarjeta(tarjeta As String, tipoBusqueda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), tarjeta, tipoBusqueda)
    End Function

    Public Shared Function nuevo(BE As Puntos_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function nuevoMovimiento(BE As DocumentoVenta_BE, factor As Integer, porcentaje_puntos As Decimal) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, factor, porcentaje_puntos)
    End Function

    Public Shared Function puntosVencidos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function saldoPorTarjeta(tarjeta As String, tipoBusqueda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), tarjeta, tipoBusqueda)
    End Function

    Public Shared Function traerTarjetaPorID(idpuntos As Integer) As Puntos_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpuntos)
    End Function

    Public Shared Function traerTarjetas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
