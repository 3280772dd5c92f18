' Stand-in for the data tier: Feriado_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Feriado_DAO

    Public Shared Function Actualiza(BE As Feriado_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(Mes As Integer, Dia As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Mes, Dia)
    End Function

    Public Shared Function Elimina(Mes As Integer, Dia As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Mes, Dia)
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Feriado_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Mes As Integer, Dia As Integer) As Feriado_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Mes, Dia)
    End Function
End Class
