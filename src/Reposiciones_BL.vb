' Exposes transfer and replenishment operations as Shared functions that call Reposiciones_DAO
' directly, so callers create no object and no state is kept between calls. A header is created
' with Nuevo_Cabecera, and detail rows can be sent singly, as a list or as a DataTable; lookups,
' closing and cancellation take an idreposicion, while approval takes a codes string. Arguments
' pass through unchanged and results come back as the DAO returns them.
Imports System.Data.SqlClient
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Reposiciones_BL

    Public Shared Function TraerDataRptTransfer(ByVal idReposicion As Integer) As DataTable
        Return DataAccess.Reposiciones_DAO.TraerDataRptTransfer(idReposicion)
    End Function

    ''' <summary>
    ''' Declared As Object, so callers must cast the result before binding it; the two
    ''' _ReporteAnalisis lists at the end are typed DataTable instead.
    ''' </summary>
    Public Shared Function Lista_CB_Tipo_Transferencias() As Object
        Return Reposiciones_DAO.Lista_CB_Tipo_Transferencias()
    End Function
    ''' <summary>
    ''' Listar_Todos_Cabecera_tela below shares this date range and filter contract but reaches its
    ''' own DAO query.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera(ByVal fecha_inicio As Date, ByVal fecha_fin As Date, ByVal filtro As String) As DataTable
        Return Reposiciones_DAO.Listar_Todos_Cabecera(fecha_inicio, fecha_fin, filtro)
    End Function
    Public Shared Function Listar_Todos_Cabecera_tela(ByVal fecha_inicio As Date, ByVal fecha_fin As Date, ByVal Filtro As String) As DataTable
        Return Reposiciones_DAO.Listar_Todos_Cabecera_tela(fecha_inicio, fecha_fin, Filtro)
    End Function
    Public Shared Function ObtenerPorOrden(ByVal idOrden As Integer) As DataTable
        Return Reposiciones_DAO.ObtenerPorOrden(idOrden)
    End Function
    Public Shared Function Listar_Todos_Detalle(ByVal idRep As Integer) As DataTable
        Return Reposiciones_DAO.Listar_Todos_Detalle(idRep)
    End Function
    ''' <summary>
    ''' Returns the DAO's Integer unchanged rather than a success flag, unlike the Boolean-returning
    ''' detail inserts below.
    ''' </summary>
    Public Shared Function Nuevo_Cabecera(ByVal BE As ReposicionesCabecera_BE) As Integer
        Return Reposiciones_DAO.Nuevo_Cabecera(BE)
    End Function
    Public Shared Function Nuevo_Detalle(ByVal BE As ReposicionesDetalle_BE) As Boolean
        Return Reposiciones_DAO.Nuevo_Detalle(BE)
    End Function
    ''' <summary>
    ''' The whole list goes to the DAO in one call; no per-item loop or check runs here.
    ''' </summary>
    Public Shared Function Nuevo_Detalle(ByVal listaDet As List(Of ReposicionesDetalle_BE)) As Boolean
        Return Reposiciones_DAO.Nuevo_Detalle(listaDet)
    End Function
    ''' <summary>
    ''' The DataTable is forwarded as is, so its column layout must be whatever the DAO requires;
    ''' nothing here maps columns.
    ''' </summary>
    Public Shared Function Nuevo_Detalle_BC(ByVal TBBulkCopyDetalle As DataTable) As Boolean
        Return Reposiciones_DAO.Nuevo_Detalle_BC(TBBulkCopyDetalle)
    End Function
    Public Shared Function Nuevo_Parametro_Auto(ByVal BE As ReposicionesParametrosAuto_BE) As Boolean
        Return Reposiciones_DAO.Nuevo_Parametro_Auto(BE)
    End Function
    ''' <summary>
    ''' Takes no arguments, so unlike Nuevo_Parametro_Auto it cannot target a single parameter set.
    ''' </summary>
    Public Shared Function EliminarParametrosAuto() As Boolean
        Return Reposiciones_DAO.EliminarParametrosAuto
    End Function
    ''' <summary>
    ''' Adds an Integer idsucursal between the date range and filter, unlike the central and CD
    ''' listings below.
    ''' </summary>
    Public Shared Function transferenciaPorTienda(ByVal desde As Date, ByVal hasta As Date, ByVal idsucursal As Integer, ByVal filtro As String) As DataTable
        Return Reposiciones_DAO.transferenciaPorTienda(desde, hasta, idsucursal, filtro)
    End Function
    Public Shared Function transferenciaPorCentral(ByVal desde As Date, ByVal hasta As Date, ByVal filtro As String) As DataTable
        Return Reposiciones_DAO.transferenciaPorCentral(desde, hasta, filtro)
    End Function
    Public Shared Function transferenciasCD(ByVal desde As Date, ByVal hasta As Date, ByVal filtro As String) As DataTable
        Return Reposiciones_DAO.transferenciasCD(desde, hasta, filtro)
    End Function
    Public Shared Function ActualizaTransferencia(ByVal BE As ReposicionesCabecera_BE) As Boolean
        Return Reposiciones_DAO.ActualizaTransferencia(BE)
    End Function

    ''' <summary>
    ''' Takes codigos as one String rather than an id, and its format is defined by the DAO.
    ''' </summary>
    Public Shared Function ApruebaTransferencia(ByVal codigos As String) As Boolean
        Return Reposiciones_DAO.ApruebaTransferencia(codigos)
    End Function
    Public Shared Function traerTRFPorID(ByVal idreposicion As Integer) As ReposicionesCabecera_BE
        Return Reposiciones_DAO.traerTRFPorID(idreposicion)
    End Function
    ''' <summary>
    ''' Returns the same entity type as traerTRFPorID for the same key, but through a different DAO
    ''' method.
    ''' </summary>
    Public Shared Function traerReposicionesCabeceraPorID(ByVal idreposicion As Integer) As ReposicionesCabecera_BE
        Return Reposiciones_DAO.traerReposicionesCabeceraPorID(idreposicion)
    End Function
    Public Shared Function anular(ByVal idreposicion As Integer, ByVal idauditoria As Integer) As Boolean
        Return Reposiciones_DAO.anular(idreposicion, idauditoria)
    End Function
    ''' <summary>
    ''' Forwards the same idreposicion and audit id pair as anular.
    ''' </summary>
    Public Shared Function cerrar(ByVal idreposicion As Integer, ByVal idauditoria As Integer) As Boolean
        Return Reposiciones_DAO.cerrar(idreposicion, idauditoria)
    End Function
    ''' <summary>
    ''' idInterface is a String, forwarded with the date range.
    ''' </summary>
    Public Shared Function analisisTRF(ByVal desde As Date, ByVal hasta As Date, ByVal idInterface As String) As DataTable
        Return Reposiciones_DAO.analisisTRF(desde, hasta, idInterface)
    End Function

    Public Shared Function SeguimientoTransferenciaEntreTienda(ByVal desde As Date, ByVal hasta As Date, ByVal idsucursal As Integer, ByVal filtro As String) As DataTable
        Return Reposiciones_DAO.SeguimientoTransferenciaEntreTienda(desde, hasta, idsucursal, filtro)
    End Function

    Public Shared Function Cantidades_Atendidas_Devolucion(ByVal idreposicion As Integer) As DataTable
        Return Reposiciones_DAO.Cantidades_Atendidas_Devolucion(idreposicion)
    End Function
    Public Shared Function ActualizaEstadoEnvioCola(ByVal IDREPOSICION As Integer, ByVal estado As String) As Boolean
        Return Reposiciones_DAO.ActualizaEstadoEnvioCola(IDREPOSICION, estado)
    End Function

    ''' <summary>
    ''' Returns a String rather than a Boolean, so callers must inspect the returned text
    ''' themselves.
    ''' </summary>
    Public Shared Function VerificarCola(ByVal Archivo As String) As String
        Return Reposiciones_DAO.VerificarCola(Archivo)
    End Function

    Public Shared Function TraerDataSqlCompact(ByVal valor As String) As DataTable
        Return Reposiciones_DAO.TraerDataSqlCompact(valor)
    End Function
    ''' <summary>
    ''' queue, IDORDER and group are all Strings forwarded in this order, so their types do not
    ''' catch a swap; ReenviarSqlCompact below needs only IDORDER.
    ''' </summary>
    Public Shared Function ActualizaSqlCompact(ByVal queue As String, ByVal IDORDER As String, ByVal group As String) As Boolean
        Return Reposiciones_DAO.ActualizaSqlCompact(queue, IDORDER, group)
    End Function

    Public Shared Function ReenviarSqlCompact(ByVal IDORDER As String) As Boolean
        Return Reposiciones_DAO.ReenviarSqlCompact(IDORDER)
    End Function
    Public Shared Function Lista_CB_Tipo_Transferencias_ReporteAnalisis() As DataTable
        Return Reposiciones_DAO.Lista_CB_Tipo_Transferencias_ReporteAnalisis
    End Function
    Public Shared Function Lista_CB_Estados_Transferencias_ReporteAnalisis() As DataTable
        Return Reposiciones_DAO.Lista_CB_Estados_Transferencias_ReporteAnalisis
    End Function
End Class
