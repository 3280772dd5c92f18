' Static facade over Help_Desk_DAO in which every method passes its arguments on and returns the
' DAO result. Several methods declare no return type, so they return Object and callers must
' convert the result before using it as a table. The later methods wrap the call in a Try/Catch
' that only rethrows, so failures still reach the caller either way.
Imports System.Data
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Help_Desk_BL


    ''' <summary>
    ''' Takes a date range, a free-text filtro and an idpersona, all passed on unchanged. The
    ''' parameter is spelled Fecha_Incio as declared, which matters for callers that use named
    ''' arguments.
    ''' </summary>
    Public Shared Function ListaCabecera(ByVal Fecha_Incio As Date, Fecha_Fin As Date, filtro As String, idpersona As Integer) As DataTable

        Return Help_Desk_DAO.ListaCabecera(Fecha_Incio, Fecha_Fin, filtro, idpersona)

    End Function

    Public Shared Function ListarDetalleVenta(idtransaccion As String, filtro As String) As DataTable

        Return Help_Desk_DAO.ListarDetalleVenta(idtransaccion, filtro)

    End Function

    Public Shared Function ListaNCPendientes() As DataTable

        Return Help_Desk_DAO.ListaNCPendientes()

    End Function

    Public Shared Function Lista_FPV_HD()

        Return Help_Desk_DAO.Lista_FPV_HD()

    End Function


    Public Shared Function Lista_Txt_Dinet_HD()

        Return Help_Desk_DAO.Lista_Txt_Dinet_HD()

    End Function

    ''' <summary>
    ''' Only the date pair reaches the DAO; nothing here checks that fecha_inicio comes before
    ''' fecha_fin.
    ''' </summary>
    Public Shared Function Lista_NC_HD(ByVal fecha_inicio As Date, ByVal fecha_fin As Date)

        Return Help_Desk_DAO.Lista_NC_HD(fecha_inicio, fecha_fin)

    End Function

    Public Shared Function Listar_Colas(ByVal filtro As String) As DataTable
        Try
            Return Help_Desk_DAO.Listar_Colas(filtro)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function CargarMarcas() As DataTable
        Try
            Return Help_Desk_DAO.CargarMarcas()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function CargarTiendas(ByVal valor As String) As DataTable
        Try
            Return Help_Desk_DAO.CargarTiendas(valor)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' valor is passed on unchanged, as in CargarTiendas above.
    ''' </summary>
    Public Shared Function EstadoEnvioTIendas(ByVal valor As String) As DataTable
        Try
            Return Help_Desk_DAO.EstadoEnvioTIendas(valor)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Takes no arguments and returns whatever Help_Desk_DAO.EnviarInfoTienda returns, as Object.
    ''' EnviarInfoTiendaxMarca below instead passes a MARCA string to its DAO counterpart.
    ''' </summary>
    Public Shared Function EnviarInfoTienda()
        Try
            Return Help_Desk_DAO.EnviarInfoTienda()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function EnviarInfoTiendaxMarca(ByVal MARCA As String)
        Try
            Return Help_Desk_DAO.EnviarInfoTiendaxMarca(MARCA)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function TraerInfoTienda()
        Try
            Return Help_Desk_DAO.TraerInfoTienda()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function VerRptTiendas() As DataTable
        Try
            Return Help_Desk_DAO.VerRptTiendas()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function TraerVersionesTiendas()
        Try
            Return Help_Desk_DAO.TraerVersionesTiendas()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns Object, like TraerVersionesTiendas; each wrapper in this class calls exactly one DAO
    ''' method.
    ''' </summary>
    Public Shared Function VerVersionTiendas()
        Try
            Return Help_Desk_DAO.VerVersionTiendas()
        Catch ex As Exception
            Throw ex
        End Try
    End Function
End Class
