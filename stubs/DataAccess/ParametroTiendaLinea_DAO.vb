' Stand-in for the data tier: ParametroTiendaLinea_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ParametroTiendaLinea_DAO

    Public Shared Function Actualiza(BE As ParametroMaximo_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Eliminar(idLocal As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idLocal)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Nuevo(BE As ParametroMaximo_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idLocal As Integer, Codigo_Producto As String) As ParametroMaximo_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idLocal, Codigo_Producto)
    End Function
End Class
