' Stand-in for the data tier: ReposicionesLocalCuota_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ReposicionesLocalCuota_DAO

    Public Shared Function Actualiza(BE As ReposicionesLocalCuota_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function ActualizaDesdeImportacion(BE As ReposicionesLocalCuota_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function

    Public Shared Function Nuevo(BE As ReposicionesLocalCuota_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idCuota As Integer) As ReposicionesLocalCuota_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idCuota)
    End Function

    Public Shared Function ObtenerPorLocalyFecha(idLocal As Integer, fecha As Date) As ReposicionesLocalCuota_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idLocal, fecha)
    End Function
End Class
