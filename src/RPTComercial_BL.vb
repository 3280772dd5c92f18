' Each RPTComercial_BL instance builds its own RPTComercial_DAO and forwards every report call to
' it, returning the DataSet or DataTable unchanged.
Imports TelviZo.DataAccess
Public Class RPTComercial_BL
    ''' <summary>
    ''' Created once when the BL object is constructed and shared by all of its methods, so callers
    ''' need an instance rather than Shared calls.
    ''' </summary>
    Dim DAO As New RPTComercial_DAO

    Public Function analisisVentas() As DataSet
        Return DAO.analisisVentas()
    End Function

    Public Function lista_cajasConcesionario(IdSucursal As Integer) As DataTable
        Return DAO.lista_cajasConcesionario(IdSucursal)
    End Function
    Public Function RptConcesionario(IdSucursal As Integer, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return DAO.RptConcesionario(IdSucursal, Fecha_Incio, Fecha_Fin)
    End Function

    ''' <summary>
    ''' Takes the start date as a String, not a Date, so its text format reaches the DAO unparsed.
    ''' </summary>
    Public Function RptConcesionarioDet(IdSucursal As Integer, Fecha_Incio As String) As DataTable
        Return DAO.RptConcesionarioDet(IdSucursal, Fecha_Incio)
    End Function

    Public Function RptPagoTienda(filtro As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return DAO.RptPagoTienda(filtro, Fecha_Incio, Fecha_Fin)
    End Function

End Class
