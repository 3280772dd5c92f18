' Stand-in for the data tier: ValesConsumo_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ValesConsumo_DAO

    Public Shared Function actualizar(BE As ValesConsumo_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function actualizarXnroVale(BE As ValesConsumo_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Anula(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function buscarCupon(id As String, filtro As String) As ValesConsumo_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id, filtro)
    End Function

    Public Shared Function eliminar(id As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function nuevo(BE As ValesConsumo_BE, Valor As Object) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Valor)
    End Function

    Public Shared Function traerPorID(id As Integer) As ValesConsumo_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerPorIDTransaccion(idTransaccion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idTransaccion)
    End Function

    Public Shared Function traerPorNumero(id As String, idPersona As Integer, filtro As String) As ValesConsumo_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id, idPersona, filtro)
    End Function

    Public Shared Function traerTodos(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function

    Public Shared Function traerTodosComercial(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function
End Class
