' Stand-in for the data tier: FormaPagoComercial_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class FormaPagoComercial_DAO

    Public Shared Function Actualiza(BE As FormaPagoComercial_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function ListarTodosPos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Cheques() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Tarjetas_Credito() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos_Tarjetas_Credito(flag_imagen As String, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), flag_imagen, filtro)
    End Function

    Public Shared Function Lista_CB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As FormaPagoComercial_BE) As String
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(Codigo_Forma_PagoVenta As String) As FormaPagoComercial_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Forma_PagoVenta)
    End Function

    Public Shared Function ObtenerFormaPago(strcodigo_forma_pagoventa As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), strcodigo_forma_pagoventa)
    End Function

    Public Shared Function ObtenerFormaPagos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
