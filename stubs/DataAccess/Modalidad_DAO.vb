' Stand-in for the data tier: Modalidad_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Modalidad_DAO

    Public Shared Function Actualiza(BE As Mantenimiento_BE.ModalidadBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Contar_Registro() As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Eliminar(idmodalidad As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idmodalidad)
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Nuevo(BE As Mantenimiento_BE.ModalidadBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(idmodalidad As Integer) As Mantenimiento_BE.ModalidadBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idmodalidad)
    End Function
End Class
