' Runs cost audit queries and cost reprocessing through AuditoriaCosto_DAO. Most methods forward
' their arguments unchanged; Procesar_Costos alone adds logic, taking brand, category and line
' from the detail table's first row and turning any exception into a False result.
Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Public Class AuditoriaCosto_BL

    Public Shared Function GetProductoParaReprocesarCosto(ByVal desde As DateTime, ByVal hasta As DateTime, ByVal filtro As String) As DataTable
        Return AuditoriaCosto_DAO.GetProductoParaReprocesarCosto(desde, hasta, filtro)
    End Function

    Public Shared Function GetLogAuditoriaCostoEstadistica(ByVal desde As DateTime, ByVal hasta As DateTime, ByVal filtro As String) As DataSet
        Return AuditoriaCosto_DAO.GetLogAuditoriaCostoEstadistica(desde, hasta, filtro)
    End Function


    Public Shared Function Listar_Detalle(ByVal desde As Date, ByVal hasta As Date, ByVal marca As String, ByVal categoria As String, ByVal linea As String) As DataTable
        Return AuditoriaCosto_DAO.Listar_Detalle(desde, hasta, marca, categoria, linea)
    End Function

    ''' <summary>
    ''' Returns True when TBDet is Nothing, without calling the DAO. With an empty table Rows(0)
    ''' throws and the catch returns False; any exception from the DAO also yields False.
    ''' </summary>
    Public Shared Function Procesar_Costos(ByVal Fecha_Incio As Date, Fecha_Fin As Date, ByVal TBDet As DataTable, ByVal flag_automatico As String) As Boolean
        Try
            If TBDet IsNot Nothing Then
                ' Only row 0 supplies marca, categoria and linea; those columns in later rows are
                ' not read here.
                AuditoriaCosto_DAO.InsertarAuditoriaSaldo(TBDet, Fecha_Incio, Fecha_Fin, TBDet.Rows(0)("marca"), TBDet.Rows(0)("categoria"), TBDet.Rows(0)("linea"), flag_automatico)
            End If
        Catch ex As Exception
            Return False
        End Try


        Return True
    End Function

    Public Shared Function ActualizarCostosUnitarios(desde As Date, hasta As Date, codigo_producto As String, idalmacen As Integer) As Boolean
        Return AuditoriaCosto_DAO.ActualizarCostosUnitarios(desde, hasta, codigo_producto, idalmacen)
    End Function
    Public Shared Function ActualizarCostosProductoDetalle(Fecha As DateTime, codigo_producto As String, idalmacen As Integer) As Boolean
        Return AuditoriaCosto_DAO.ActualizarCostosProductoDetalle(Fecha, codigo_producto, idalmacen)
    End Function

End Class
