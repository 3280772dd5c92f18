' Stand-in for the data tier: PromocionesCruzadas_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class PromocionesCruzadas_DAO

    Public Shared Function actualizar(BE As PromocionesCruzadas_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Anula(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function eliminar(id As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function FlagPromocionesCruzadasVigentes(idsucursal As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idsucursal)
    End Function

    Public Shared Function nuevo(BE As PromocionesCruzadas_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function nuevoCliente(BE As PromocionesCruzadas_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function PromocionesCruzadasClientes(idpersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpersona)
    End Function

    Public Shared Function PromocionesCruzadasListarClientes() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function PromocionesCruzadasVigentes(idsucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idsucursal)
    End Function

    Public Shared Function traerCategorias(id As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerPorID(id As Integer) As PromocionesCruzadas_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerPorNumero(id As String, idPersona As Integer, filtro As String) As PromocionesCruzadas_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id, idPersona, filtro)
    End Function

    Public Shared Function traerSucursales(id As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerTodos(desde As Date, hasta As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta, filtro)
    End Function
End Class
