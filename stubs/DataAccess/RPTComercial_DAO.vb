' Stand-in for the data tier: RPTComercial_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class RPTComercial_DAO

    Public Shared Function analisisVentas() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function lista_cajasConcesionario(IdSucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdSucursal)
    End Function

    Public Shared Function RptConcesionario(IdSucursal As Integer, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdSucursal, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function RptConcesionarioDet(IdSucursal As Integer, Fecha_Incio As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdSucursal, Fecha_Incio)
    End Function

    Public Shared Function RptPagoTienda(filtro As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro, Fecha_Incio, Fecha_Fin)
    End Function
End Class
