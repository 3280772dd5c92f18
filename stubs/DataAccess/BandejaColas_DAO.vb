' Stand-in for the data tier: BandejaColas_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class BandejaColas_DAO

    Public Shared Function Actualizar(secuencial As String, estado As String, tipo As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), secuencial, estado, tipo)
    End Function

    Public Shared Function Existe(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function ExisteIDHASH(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function ExisteMQ(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function ExisteVtex(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Listar_Nombres_Colas_Activas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos(TOP As String, tipo As Integer, Filtro As String, Orden As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), TOP, tipo, Filtro, Orden)
    End Function

    Public Shared Function Listar_Todos_NUEVO(Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro)
    End Function
End Class
