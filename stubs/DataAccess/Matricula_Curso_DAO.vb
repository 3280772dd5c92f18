' Stand-in for the data tier: Matricula_Curso_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Matricula_Curso_DAO

    Public Shared Function Actualiza(BE As Matricula_Curso_BE, TBDet As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TBDet)
    End Function

    Public Shared Function Contar_Registro(Codigo_Curso As Integer, Codigo_Ubicacion As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Curso, Codigo_Ubicacion)
    End Function

    Public Shared Function Elimina(Codigo_Matricula As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Codigo_Matricula)
    End Function

    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Detalles(Codigo_Matricula As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Matricula)
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As Matricula_Curso_BE, TBDet As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TBDet)
    End Function

    Public Shared Function Obtener(Codigo_Matricula As Integer) As Matricula_Curso_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Matricula)
    End Function
End Class
