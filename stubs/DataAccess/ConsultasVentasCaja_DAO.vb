' Stand-in for the data tier: ConsultasVentasCaja_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ConsultasVentasCaja_DAO

    Public Shared Function Listar_Cierre_Caja(Codigo_Banco As String, Cuenta_Banco As String, IdEmpresa As String, IdSucursal As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, IdEmpresa, IdSucursal, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function ListaVentas(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function ListaVentasXCliente(Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function VentasVendedor(Fecha_Incio As Date, Fecha_Fin As Date, idvendedor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, idvendedor)
    End Function

    Public Shared Function VentasVendedorCentral(Fecha_Incio As Date, Fecha_Fin As Date, idvendedor As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, idvendedor)
    End Function

    Public Shared Function VentasVendedorDetalle(Fecha_Incio As Date, Fecha_Fin As Date, miTienda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, miTienda)
    End Function

    Public Shared Function VentasVendedorDetalleAcumulado(Fecha_Incio As Date, Fecha_Fin As Date, miTienda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, miTienda)
    End Function

    Public Shared Function VentasVendedorDetalleXhora(Fecha_Incio As Date, Fecha_Fin As Date, miTienda As String, horaIni As String, horaFin As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, miTienda, horaIni, horaFin)
    End Function

    Public Shared Function VentasVendedorSucursal(Fecha_Incio As Date, Fecha_Fin As Date, miTienda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Incio, Fecha_Fin, miTienda)
    End Function
End Class
