' Stand-in for the data tier: Marca_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Marca_DAO

    Public Shared Function Actualiza(BE As Marca_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro(Codigo_Marca As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Marca)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Listar_Todos2(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Lista_CB(Flag_SC As Boolean, Flag_Todos As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_SC, Flag_Todos)
    End Function

    Public Shared Function Nuevo(BE As Marca_BE, Cod_Def As Boolean) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Cod_Def)
    End Function

    Public Shared Function Obtener(Codigo_Marca As Integer, Flag_SC As Boolean) As Marca_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Marca, Flag_SC)
    End Function

    Public Shared Function TraerMarcasPorPersona(idPersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idPersona)
    End Function
End Class
