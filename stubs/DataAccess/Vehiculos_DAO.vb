' Stand-in for the data tier: Vehiculos_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Vehiculos_DAO

    Public Shared Function actualizaMarcaVehiculo(BE As Vehiculos_BE.MarcasBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function actualizaModeloVehiculo(BE As Vehiculos_BE.ModelosBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function actualizar(BE As Vehiculos_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function actualizaTipoVehiculo(BE As Vehiculos_BE.TipoBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function anulaMarcaVehiculo(ID As Integer, IDAUDITORIA As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), ID, IDAUDITORIA)
    End Function

    Public Shared Function anulaModeloVehiculo(ID As Integer, IDAUDITORIA As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), ID, IDAUDITORIA)
    End Function

    Public Shared Function anular(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function anulaTipoVehiculo(IDTIPO_VEHICULO As Integer, IDAUDITORIA As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IDTIPO_VEHICULO, IDAUDITORIA)
    End Function

    Public Shared Function nuevo(BE As Vehiculos_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function nuevoMarcaVehiculo(BE As Vehiculos_BE.MarcasBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function nuevoModeloVehiculo(BE As Vehiculos_BE.ModelosBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function nuevoTipoVehiculo(BE As Vehiculos_BE.TipoBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerMarcaPoriD(id As Integer) As Vehiculos_BE.MarcasBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerMarcas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerModeloPoriD(id As Integer) As Vehiculos_BE.ModelosBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerModelos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerTipoPorID(id As Integer) As Vehiculos_BE.TipoBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerTipos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerVehiculoPoriD(id As Integer) As Vehiculos_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerVehiculos(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function
End Class
