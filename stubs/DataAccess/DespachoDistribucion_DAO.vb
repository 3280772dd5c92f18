' Stand-in for the data tier: DespachoDistribucion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class DespachoDistribucion_DAO

    Public Shared Function LLenar10NSTiempos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function LLenar11TotalCantSolicitada(inicio As Date, fin As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), inicio, fin)
    End Function

    Public Shared Function Llenar12TDUnidades(inicio As Date, fin As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), inicio, fin)
    End Function

    Public Shared Function LLenar13Trx(inicio As Date, fin As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), inicio, fin)
    End Function

    Public Shared Function Llenar14NSTiempos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Llenar15TotalCantSolicitada(inicio As Date, fin As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), inicio, fin)
    End Function

    Public Shared Function Llenar16AbiertoUnidades(inicio As Date, fin As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), inicio, fin)
    End Function

    Public Shared Function Llenar17Trx(inicio As Date, fin As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), inicio, fin)
    End Function

    Public Shared Function Llenar18NSTiempos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Llenar19TotalCantSolicitada(inicio As Date, fin As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), inicio, fin)
    End Function

    Public Shared Function Llenar8Boutiques(inicio As Date, fin As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), inicio, fin)
    End Function

    Public Shared Function Llenar9Trx(inicio As Date, fin As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), inicio, fin)
    End Function

    Public Shared Function LlenarCelda1(inicio As Date, fin As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), inicio, fin)
    End Function

    Public Shared Function LlenarCelda2(inicio As Date, fin As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), inicio, fin)
    End Function

    Public Shared Function LlenarCelda3(inicio As Date, fin As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), inicio, fin)
    End Function

    Public Shared Function LlenarCelda4(inicio As Date, fin As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), inicio, fin)
    End Function

    Public Shared Function LlenarCelda5(inicio As Date, fin As Date) As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), inicio, fin)
    End Function

    Public Shared Function LlenarCelda6() As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function LlenarCelda7() As Decimal
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
