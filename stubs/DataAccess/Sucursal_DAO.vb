' Stand-in for the data tier: Sucursal_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Sucursal_DAO

    Public Shared Function actualizar(BE As Sucursal_BE, TBMarcas As DataTable, beUbicacion As Sucursal_BE.Sucursales_Ubicacion_BE, TBCuentaBanco As DataTable, TBUsuario As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TBMarcas, beUbicacion, TBCuentaBanco, TBUsuario)
    End Function

    Public Shared Function anula(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function eliminar(id As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function Lista_CB(Flag_Todos As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_Todos)
    End Function

    Public Shared Function Lista_CBCorp() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CBCorp2() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Lista_CBCorp3() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function nuevo(BE As Sucursal_BE, TBMarcas As DataTable, beUbicacion As Sucursal_BE.Sucursales_Ubicacion_BE, TBCuentaBanco As DataTable, TBUsuario As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TBMarcas, beUbicacion, TBCuentaBanco, TBUsuario)
    End Function

    Public Shared Function traerAlmacenesPorSucursalMarca(codigo_marca As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_marca)
    End Function

    Public Shared Function TraerCuentaBancoPorSucursal(idSucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idSucursal)
    End Function

    Public Shared Function traerIDSucursalPorIDAlmacen(idalmacen As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idalmacen)
    End Function

    Public Shared Function traerMarcaPorSucursal(idsucursal As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idsucursal)
    End Function

    Public Shared Function TraerMarcas(idsucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idsucursal)
    End Function

    Public Shared Function TraerPorid(id As Integer) As Sucursal_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerSucursalPorID(idsucursal As Integer) As Sucursal_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idsucursal)
    End Function

    Public Shared Function TraerTipoSucursal(id As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function TraerTodos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerTodos2() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerTodos_Operador() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function TraerUbicacion(IdSucursal As Integer) As Sucursal_BE.Sucursales_Ubicacion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdSucursal)
    End Function

    Public Shared Function TraerUsuarioTiendaPorSucursal(idSucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idSucursal)
    End Function
End Class
