' Stand-in for the data tier: ModuloDAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ModuloDAO

    Public Shared Function AccesosPrograma(IDPrograma As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IDPrograma)
    End Function

    Public Shared Function Actualiza(BE As ModuloBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Eliminar(IDPrograma As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), IDPrograma)
    End Function

    Public Shared Function Leer(IDPrograma As Integer) As ModuloBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IDPrograma)
    End Function

    Public Shared Function ListaTodos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As ModuloBE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function
End Class
