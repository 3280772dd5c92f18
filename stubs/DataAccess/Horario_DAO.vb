' Stand-in for the data tier: Horario_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Horario_DAO

    Public Shared Function ActualizaHorario(be As Horario_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function ListarHorarios() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos(Codigo_Horario As Integer, Armar_Tabla As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Horario, Armar_Tabla)
    End Function

    Public Shared Function NuevoHorario(be As Horario_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function Obtener(Codigo_Horario As Integer, filtro As String) As Horario_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Horario, filtro)
    End Function
End Class
