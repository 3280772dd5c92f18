' Stand-in for the data tier: Fases_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Fases_DAO

    Public Shared Function Actualiza(BE As Fases_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_CB(orden As Integer, flag As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), orden, flag)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Detalles(idfase As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idfase)
    End Function

    Public Shared Function Nuevo(BE As Fases_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Idfase As Integer) As Fases_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Idfase)
    End Function

    Public Shared Function Obtener_Fases_Movimientos(Id_Registro As Integer) As Fases_BE.Fases_Movimientos
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Id_Registro)
    End Function

    Public Shared Function Obtener_Fase_Anterior(idfase As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idfase)
    End Function

    Public Shared Function obtener_fecha_inicio(idod As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idod)
    End Function

    Public Shared Function Obtener_orden(idfase As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idfase)
    End Function

    Public Shared Function Obtener_Reproceso_Fase(idfase As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idfase)
    End Function

    Public Shared Function Obtener_Seguimiento_Fases(idod As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idod)
    End Function

    Public Shared Function Obtener_ultimo_idfase_Seguimiento(idod As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idod)
    End Function
End Class
