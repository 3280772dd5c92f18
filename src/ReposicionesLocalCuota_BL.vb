' Wraps ReposicionesLocalCuota_DAO for listing, insert, fetch and update, and adds a bulk import
' that upserts rows from a DataTable. For each row the import asks the DAO for an existing record
' by local and date, then inserts or updates through the DAO.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class ReposicionesLocalCuota_BL
    Public Shared Function Listar_Todos(Filtro As String) As DataTable
        Return ReposicionesLocalCuota_DAO.Listar_Todos(Filtro)
    End Function
    Public Shared Function Nuevo(BE As ReposicionesLocalCuota_BE) As Boolean
        Return ReposicionesLocalCuota_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(idCuota As Integer) As ReposicionesLocalCuota_BE
        Return ReposicionesLocalCuota_DAO.Obtener(idCuota)
    End Function

    Public Shared Function Actualiza(BE As ReposicionesLocalCuota_BE) As Boolean
        Return ReposicionesLocalCuota_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Returns True only when every row's insert or update returned True; an empty table skips the
    ''' loop and returns True.
    ''' </summary>
    Public Shared Function ProcesoImportacion(tablaImport As DataTable) As Boolean
        Dim BE As New ReposicionesLocalCuota_BE
        Dim fila As DataRow
        Dim guardado As Boolean = True
        For Each fila In tablaImport.Rows
            ' One BE is reused across rows, with these five fields overwritten before each DAO
            ' call. A cell that cannot convert, such as DBNull, throws and ends the loop, and rows
            ' handled before it stay written.
            With BE
                .Contribucion = CDec(fila("Contribucion"))
                .Fecha = CDate(fila("fecha"))
                .IdLocal = CInt(fila("idLocal"))
                .Importe = CDec(fila("Importe"))
                .Codigo_Moneda = CStr(fila("Codigo_Moneda"))
            End With
            Dim existente = ReposicionesLocalCuota_DAO.ObtenerPorLocalyFecha(CInt(fila("idLocal")), CDate(fila("fecha")))

            ' An IdLocal of 0 on the lookup result is read as no record for that local and date,
            ' so the row is inserted; any other value updates it.
            If existente.IdLocal = 0 Then
                ' And, unlike AndAlso, still runs the DAO call after an earlier failure: results
                ' True, False, True leave guardado False, with all three rows attempted.
                guardado = ReposicionesLocalCuota_DAO.Nuevo(BE) And guardado
            Else
                guardado = ReposicionesLocalCuota_DAO.ActualizaDesdeImportacion(BE) And guardado
            End If

        Next
        Return guardado
    End Function
End Class
