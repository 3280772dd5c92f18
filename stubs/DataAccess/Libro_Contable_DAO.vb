' Stand-in for the data tier: Libro_Contable_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Libro_Contable_DAO

    Public Shared Function Actualiza(BE As Libro_Contable_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Actualiza_Detalles(BE As Libro_Contable_BE.DetalleBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Libro_Contable_Automatico_002() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Libro_Contable_Automatico_003() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Libro_Contable_Automatico_004() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Libro_Contable_Automatico_005() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Libro_Contable_Automatico_006() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Libro_Contable_Automatico_007() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Libro_Contable_Automatico_009() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Libro_Contable_Automatico_012() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Libro_Contable_Automatico_020() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Detalles() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CB(Flag_Todos As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_Todos)
    End Function

    Public Shared Function Nuevo(BE As Libro_Contable_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Libro As String) As Libro_Contable_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Libro)
    End Function

    Public Shared Function Obtener_Detalles(Concepto As String) As Libro_Contable_BE.DetalleBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Concepto)
    End Function

    Public Shared Function Obtener_Libro(Codigo_Libro As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Libro)
    End Function
End Class
