' Stand-in for the data tier: Help_Desk_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Help_Desk_DAO

    Public Shared Function CargarMarcas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function CargarTiendas(valor As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), valor)
    End Function

    Public Shared Function EnviarInfoTienda() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function EnviarInfoTiendaxMarca(MARCA As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), MARCA)
    End Function

    Public Shared Function EstadoEnvioTIendas(valor As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), valor)
    End Function

    Public Shared Function ListaCabecera(Fecha_Incio As Date, Fecha_Fin As Date, filtro As String, idpersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, filtro, idpersona)
    End Function

    Public Shared Function ListaNCPendientes() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListarDetalleVenta(idtransaccion As String, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtransaccion, filtro)
    End Function

    Public Shared Function Listar_Colas(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Lista_FPV_HD() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_NC_HD(fecha_inicio As Date, fecha_fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), fecha_inicio, fecha_fin)
    End Function

    Public Shared Function Lista_Txt_Dinet_HD() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function TraerInfoTienda() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function TraerVersionesTiendas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function VerRptTiendas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function VerVersionTiendas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
