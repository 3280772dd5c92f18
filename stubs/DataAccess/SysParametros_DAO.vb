' Stand-in for the data tier: SysParametros_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class SysParametros_DAO

    Public Shared Function actualizar(BE As SysParametros_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Anula(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function eliminar(anio As Integer, mes As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), anio, mes)
    End Function

    Public Shared Function nuevo(BE As SysParametros_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerPorID(anio As Integer, mes As Integer) As SysParametros_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), anio, mes)
    End Function

    Public Shared Function traerRetencionPorPeriodoPorMes(anio As Integer, mes As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), anio, mes)
    End Function

    Public Shared Function traerTodos(anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), anio)
    End Function
End Class
