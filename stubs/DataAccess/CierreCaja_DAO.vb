' Stand-in for the data tier: CierreCaja_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class CierreCaja_DAO

    Public Shared Function Actualizar(FechaCierre As Date, IdEmpresa As Integer, IdSucursal As Integer, CodigoBanco As String, CuentaBanco As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), FechaCierre, IdEmpresa, IdSucursal, CodigoBanco, CuentaBanco)
    End Function

    Public Shared Function Actualizar2(IDGRUPODEPOSITO As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IDGRUPODEPOSITO)
    End Function

    Public Shared Function CambioFechaDeposito(IDGRUPODEPOSITO As String, FechaCierre As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IDGRUPODEPOSITO, FechaCierre)
    End Function

    Public Shared Function Existe(FechaCierre As Date, IdEmpresa As Integer, IdSucursal As Integer, CodigoBanco As String, CuentaBanco As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), FechaCierre, IdEmpresa, IdSucursal, CodigoBanco, CuentaBanco)
    End Function

    Public Shared Function Existe2(FechaCierre As Date, IdEmpresa As Integer, IdSucursal As Integer, CodigoBanco As String, CuentaBanco As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), FechaCierre, IdEmpresa, IdSucursal, CodigoBanco, CuentaBanco)
    End Function

    Public Shared Function Listar_Fechas_a_Depositar(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Nuevo(BE As CierreCaja_BE, TBMov As DataTable, valor As String) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TBMov, valor)
    End Function

    Public Shared Function NuevoMasivo(TBMov As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), TBMov)
    End Function

    Public Shared Function Valida_Movimientos(idsucursal As Integer, fecha As Date) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idsucursal, fecha)
    End Function
End Class
