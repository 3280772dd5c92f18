' Stand-in for the data tier: Comodato_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Comodato_DAO

    Public Shared Function actualizar(be As Comodato_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function anular(idcomodato As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idcomodato, idauditoria)
    End Function

    Public Shared Function liquidacionComodato(idOrdenDsitribucion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idOrdenDsitribucion)
    End Function

    Public Shared Function liquidacionComodatoPrint(iddistribucion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iddistribucion)
    End Function

    Public Shared Function listaCabecerasPorFecha(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function listaDetallesPorID(idcomodato As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcomodato)
    End Function

    Public Shared Function nuevo(be As Comodato_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function traerCabeceraPorID(idcomodato As Integer) As Comodato_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcomodato)
    End Function
End Class
