' Stand-in for the data tier: Partida_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Partida_DAO

    Public Shared Function Actualiza(BE As Partida_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Actualiza_Detalles(BE As Partida_BE.DetalleBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(Partida As String, Partida_Padre As String, Partida_Nombre As String, Nivel As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Partida, Partida_Padre, Partida_Nombre, Nivel)
    End Function

    Public Shared Function Elimina(Partida As String) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Partida)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Detalles(IdPlanContable As Integer, Anio As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPlanContable, Anio)
    End Function

    Public Shared Function Lista_CB(Ingreso_Egreso As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Ingreso_Egreso)
    End Function

    Public Shared Function Nuevo(BE As Partida_BE) As String
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Partida As String) As Partida_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Partida)
    End Function

    Public Shared Function Obtener_Cuenta(Partida As String, Anio As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Partida, Anio)
    End Function

    Public Shared Function Obtener_Detalles(Partida As String, Cuenta As String, IdPlancontable As Integer) As Partida_BE.DetalleBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Partida, Cuenta, IdPlancontable)
    End Function
End Class
