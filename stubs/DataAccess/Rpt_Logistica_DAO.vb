' Stand-in for the data tier: Rpt_Logistica_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Rpt_Logistica_DAO

    Public Shared Function analisisLiquidacion() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ComisionesTalratro() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function consumoPartidas() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function cuadroComparativo() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function CuentaCorrienteCliente() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function detalleMovimientos() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function FichaTecnica() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Orden_Compra() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Parte() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Requerimiento_Kardex() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Rotulo_Impresion() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Solicitud() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function RankingProductos() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function reportStock() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function resumenCompras() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Separaciones() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
