' Stand-in for the data tier: Reposiciones_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Reposiciones_DAO

    Public Shared Function ActualizaEstadoEnvioCola(IDREPOSICION As Integer, estado As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IDREPOSICION, estado)
    End Function

    Public Shared Function ActualizaSqlCompact(queue As String, IDORDER As String, group As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), queue, IDORDER, group)
    End Function

    Public Shared Function ActualizaTransferencia(BE As ReposicionesCabecera_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function analisisTRF(desde As Date, hasta As Date, idInterface As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, idInterface)
    End Function

    Public Shared Function anular(idreposicion As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idreposicion, idauditoria)
    End Function

    Public Shared Function ApruebaTransferencia(codigos As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), codigos)
    End Function

    Public Shared Function Cantidades_Atendidas_Devolucion(idreposicion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idreposicion)
    End Function

    Public Shared Function cerrar(idreposicion As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idreposicion, idauditoria)
    End Function

    Public Shared Function EliminarParametrosAuto() As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Cabecera(fecha_inicio As Date, fecha_fin As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), fecha_inicio, fecha_fin, filtro)
    End Function

    Public Shared Function Listar_Todos_Cabecera_tela(fecha_inicio As Date, fecha_fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), fecha_inicio, fecha_fin, Filtro)
    End Function

    Public Shared Function Listar_Todos_Detalle(idRep As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idRep)
    End Function

    Public Shared Function Lista_CB_Estados_Transferencias_ReporteAnalisis() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Tipo_Transferencias() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB_Tipo_Transferencias_ReporteAnalisis() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo_Cabecera(BE As ReposicionesCabecera_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo_Detalle(BE As Object) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo_Detalle_BC(TBBulkCopyDetalle As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), TBBulkCopyDetalle)
    End Function

    Public Shared Function Nuevo_Parametro_Auto(BE As ReposicionesParametrosAuto_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function ObtenerPorOrden(idOrden As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idOrden)
    End Function

    Public Shared Function ReenviarSqlCompact(IDORDER As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IDORDER)
    End Function

    Public Shared Function SeguimientoTransferenciaEntreTienda(desde As Date, hasta As Date, idsucursal As Integer, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, idsucursal, filtro)
    End Function

    Public Shared Function TraerDataRptTransfer(idReposicion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idReposicion)
    End Function

    Public Shared Function TraerDataSqlCompact(valor As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), valor)
    End Function

    Public Shared Function traerReposicionesCabeceraPorID(idreposicion As Integer) As ReposicionesCabecera_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idreposicion)
    End Function

    Public Shared Function traerTRFPorID(idreposicion As Integer) As ReposicionesCabecera_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idreposicion)
    End Function

    Public Shared Function transferenciaPorCentral(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function

    Public Shared Function transferenciaPorTienda(desde As Date, hasta As Date, idsucursal As Integer, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, idsucursal, filtro)
    End Function

    Public Shared Function transferenciasCD(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function

    Public Shared Function VerificarCola(Archivo As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Archivo)
    End Function
End Class
