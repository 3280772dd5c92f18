' Stand-in for the data tier: FormaPagoDAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class FormaPagoDAO

    Public Shared Function actualizaFormaPago(BE As FormaPagoBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function eliminaFormaPago(codigo_forpag As String) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), codigo_forpag)
    End Function

    Public Shared Function listarTodos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function listarTodosPOS() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function nuevo(BE As FormaPagoBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerFormaPago(codigo_forpag As String) As FormaPagoBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_forpag)
    End Function
End Class
