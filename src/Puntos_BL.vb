' Routes loyalty-point work, such as card records, balances, movements from sales documents,
' expiry and analysis reports, and cancellations, through one Puntos_DAO object, forwarding
' arguments and returning results unchanged. A card can be located by DNI, person id or card
' number, each through its own DAO call that returns an Integer.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Puntos_BL
    Private DAO As New Puntos_DAO

    Public Function nuevo(ByVal BE As Puntos_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function
    Public Function actualizar(ByVal BE As Puntos_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function
    ''' <summary>
    ''' tipoBusqueda travels with the card text to the DAO, which alone decides how it selects the
    ''' lookup; movimientosPorTarjeta takes the same pair.
    ''' </summary>
    Public Function saldoPorTarjeta(ByVal tarjeta As String, ByVal tipoBusqueda As String) As DataTable
        Return DAO.saldoPorTarjeta(tarjeta, tipoBusqueda)
    End Function
    Public Function movimientosPorTarjeta(ByVal tarjeta As String, ByVal tipoBusqueda As String) As DataTable
        Return DAO.movimientosPorTarjeta(tarjeta, tipoBusqueda)
    End Function
    ''' <summary>
    ''' factor and porcentaje_puntos are passed unchanged with the sales document BE, so this method
    ''' applies no point arithmetic of its own.
    ''' </summary>
    Public Function nuevoMovimiento(ByVal BE As DocumentoVenta_BE, ByVal factor As Integer, ByVal porcentaje_puntos As Decimal) As Boolean
        Return DAO.nuevoMovimiento(BE, factor, porcentaje_puntos)
    End Function
    Public Function buscarPorcentajePuntos() As Decimal
        Return DAO.buscarPorcentajePuntos
    End Function
    Public Function buscarTarjetaPorDNI(ByVal dni As String) As Integer
        Return DAO.buscarTarjetaPorDNI(dni)
    End Function
    Public Function traerTarjetas() As DataTable
        Return DAO.traerTarjetas
    End Function
    Public Function traerTarjetaPorID(ByVal idpuntos As Integer) As Puntos_BE
        Return DAO.traerTarjetaPorID(idpuntos)
    End Function
    ''' <summary>
    ''' The card is an Integer here, whereas saldoPorTarjeta and movimientosPorTarjeta take it as a
    ''' String.
    ''' </summary>
    Public Function buscarIDPuntosPorTarjeta(ByVal tarjeta As Integer) As Integer
        Return DAO.buscarIDPuntosPorTarjeta(tarjeta)
    End Function
    Public Function buscaMovimientosPorDocumento(ByVal documento As String) As DataTable
        Return DAO.buscaMovimientosPorDocumento(documento)
    End Function
    Public Function puntosVencidos(ByVal filtro As String) As DataTable
        Return DAO.puntosVencidos(filtro)
    End Function
    Public Function analisisPuntos(ByVal filtro As String) As DataTable
        Return DAO.analisisPuntos(filtro)
    End Function

    Public Function anular(ByVal idpunto As Integer, ByVal idauditoria As Integer) As Boolean
        Return DAO.anular(idpunto, idauditoria)
    End Function
    ''' <summary>
    ''' Takes the same two Integer arguments as anular, so only the method name selects the DAO
    ''' operation.
    ''' </summary>
    Public Function eliminar(ByVal idpunto As Integer, ByVal idauditoria As Integer) As Boolean
        Return DAO.eliminar(idpunto, idauditoria)
    End Function

    Public Function buscarPorcDsctoporTarjeta(idtarjeta As Integer) As DataTable
        Return DAO.buscarPorcDsctoporTarjeta(idtarjeta)
    End Function

    Public Function cuentaMovimientosPorTarjeta(idtarjeta As Integer) As Integer
        Return DAO.cuentaMovimientosPorTarjeta(idtarjeta)
    End Function

    Public Function buscarTarjetaPorIDPersona(ByVal id As Integer) As Integer
        Return DAO.buscarTarjetaPorIDPersona(id)
    End Function
    Public Function buscarIDPUNTOSPorIDPersona(ByVal id As Integer) As Integer
        Return DAO.buscarIDPUNTOSPorIDPersona(id)
    End Function

    ''' <summary>
    ''' Keyed by transaction id rather than puntos id, with the audit id forwarded alongside.
    ''' </summary>
    Public Function anulaDocumento(ByVal idtransaccion As Integer, ByVal idauditoria As Integer) As Boolean
        Return DAO.anulaDocumento(idtransaccion, idauditoria)
    End Function
End Class
