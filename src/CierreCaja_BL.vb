' Exposes the CierreCaja data operations to callers by forwarding each call to CierreCaja_DAO.
' Every shared method passes its arguments unchanged to the DAO method of the same name and
' returns that result as is, so all lookups, writes and checks happen in the data layer. No state
' is kept between calls and no exception is caught here, so DAO errors reach the caller directly.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class CierreCaja_BL

    ''' <summary>
    ''' The header entity, the movements table and valor travel to the DAO in a single call, and its
    ''' Boolean comes back untouched; no work is done here before or after the save.
    ''' </summary>
    Public Shared Function Nuevo(BE As CierreCaja_BE, TBMov As DataTable, valor As String) As Boolean
        Return CierreCaja_DAO.Nuevo(BE, TBMov, valor)
    End Function

    ''' <summary>
    ''' Takes only a movements table, with no header entity, and hands it over in one call.
    ''' </summary>
    Public Shared Function NuevoMasivo(TBMov As DataTable) As Boolean
        Return CierreCaja_DAO.NuevoMasivo(TBMov)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return CierreCaja_DAO.Listar_Todos_Cabecera(Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    Public Shared Function Listar_Fechas_a_Depositar(Fecha_Inicio As Date, Fecha_Fin As Date, Filtro As String) As DataTable
        Return CierreCaja_DAO.Listar_Fechas_a_Depositar(Fecha_Inicio, Fecha_Fin, Filtro)
    End Function

    ''' <summary>
    ''' Existe and Existe2 take the same five-part key and both return a DataTable rather than a
    ''' Boolean, so a match has to be judged from the rows returned.
    ''' </summary>
    Public Shared Function Existe(FechaCierre As Date, IdEmpresa As Integer, IdSucursal As Integer, CodigoBanco As String, CuentaBanco As String) As DataTable
        Return CierreCaja_DAO.Existe(FechaCierre, IdEmpresa, IdSucursal, CodigoBanco, CuentaBanco)
    End Function

    Public Shared Function Existe2(FechaCierre As Date, IdEmpresa As Integer, IdSucursal As Integer, CodigoBanco As String, CuentaBanco As String) As DataTable
        Return CierreCaja_DAO.Existe2(FechaCierre, IdEmpresa, IdSucursal, CodigoBanco, CuentaBanco)
    End Function

    ''' <summary>
    ''' Uses the same five-part key as Existe and Existe2, so a row found by those lookups can be
    ''' addressed here with identical values.
    ''' </summary>
    Public Shared Function Actualizar(FechaCierre As Date, IdEmpresa As Integer, IdSucursal As Integer, CodigoBanco As String, CuentaBanco As String) As Boolean
        Return CierreCaja_DAO.Actualizar(FechaCierre, IdEmpresa, IdSucursal, CodigoBanco, CuentaBanco)
    End Function

    ''' <summary>
    ''' Actualizar2 and CambioFechaDeposito select by the IDGRUPODEPOSITO string instead of the
    ''' five-part key, and each returns a DataTable rather than a success flag.
    ''' </summary>
    Public Shared Function Actualizar2(IDGRUPODEPOSITO As String) As DataTable
        Return CierreCaja_DAO.Actualizar2(IDGRUPODEPOSITO)
    End Function

    Public Shared Function CambioFechaDeposito(IDGRUPODEPOSITO As String, FechaCierre As Date) As DataTable
        Return CierreCaja_DAO.CambioFechaDeposito(IDGRUPODEPOSITO, FechaCierre)
    End Function

    Public Shared Function Valida_Movimientos(idsucursal As Integer, fecha As Date) As Boolean
        Return CierreCaja_DAO.Valida_Movimientos(idsucursal, fecha)
    End Function

End Class
