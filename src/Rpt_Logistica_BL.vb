Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
''' <summary>
''' Report data source in which each shared function takes no arguments and returns a DataSet from
''' the same-named member of Rpt_Logistica_DAO. The one exception is reporteStock, which calls
''' reportStock. No result is cached here, so every call goes through the DAO.
''' </summary>
Public Class Rpt_Logistica_BL
    ''' <summary>
    ''' Takes no parameters, so the contents of the DataSet depend only on
    ''' Rpt_Logistica_DAO.Listar_Solicitud.
    ''' </summary>
    Public Shared Function Listar_Solicitud() As DataSet
        Return Rpt_Logistica_DAO.Listar_Solicitud()
    End Function
    Public Shared Function Listar_Orden_Compra() As DataSet
        Return Rpt_Logistica_DAO.Listar_Orden_Compra()
    End Function
    Public Shared Function Listar_Requerimiento_Kardex() As DataSet
        Return Rpt_Logistica_DAO.Listar_Requerimiento_Kardex()
    End Function
    Public Shared Function Listar_Parte() As DataSet
        Return Rpt_Logistica_DAO.Listar_Parte()
    End Function

    ''' <summary>
    ''' Like every other report function here, it returns the DAO's DataSet without touching its
    ''' tables.
    ''' </summary>
    Public Shared Function analisisLiquidacion() As DataSet
        Return Rpt_Logistica_DAO.analisisLiquidacion()
    End Function
    Public Shared Function cuadroComparativo() As DataSet
        Return Rpt_Logistica_DAO.cuadroComparativo()
    End Function
    ''' <summary>
    ''' Forwards to Rpt_Logistica_DAO.reportStock, a member whose name differs from this public one,
    ''' so a search for reporteStock in the DAO finds nothing.
    ''' </summary>
    Public Shared Function reporteStock() As DataSet
        Return Rpt_Logistica_DAO.reportStock()
    End Function

    Public Shared Function resumenCompras() As DataSet
        Return Rpt_Logistica_DAO.resumenCompras()
    End Function

    ''' <summary>
    ''' The DataSet is returned exactly as Rpt_Logistica_DAO.ComisionesTalratro supplies it.
    ''' </summary>
    Public Shared Function ComisionesTalratro() As DataSet
        Return Rpt_Logistica_DAO.ComisionesTalratro()
    End Function

    Public Shared Function FichaTecnica() As DataSet
        Return Rpt_Logistica_DAO.FichaTecnica()
    End Function
    Public Shared Function CuentaCorrienteCliente() As DataSet
        Return Rpt_Logistica_DAO.CuentaCorrienteCliente()
    End Function
    Public Shared Function Separaciones() As DataSet
        Return Rpt_Logistica_DAO.Separaciones()
    End Function


    Public Shared Function consumoPartidas() As DataSet
        Return Rpt_Logistica_DAO.consumoPartidas()
    End Function


    Public Shared Function detalleMovimientos() As DataSet
        Return Rpt_Logistica_DAO.detalleMovimientos()
    End Function


    Public Shared Function RankingProductos() As DataSet
        Return Rpt_Logistica_DAO.RankingProductos()
    End Function

    ''' <summary>
    ''' Returns the DataSet from Rpt_Logistica_DAO.Listar_Rotulo_Impresion unchanged; no selection
    ''' of rows happens here.
    ''' </summary>
    Public Shared Function Listar_Rotulo_Impresion() As DataSet
        Return Rpt_Logistica_DAO.Listar_Rotulo_Impresion()
    End Function
End Class
