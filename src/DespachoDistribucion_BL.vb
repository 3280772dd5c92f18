' Returns numbered cell values, each from its own DespachoDistribucion_DAO query. LlenarN goes to
' the DAO method carrying the same number: 1 to 5 map to LlenarCelda1 to 5, and 8 to 19 map to
' names with a suffix. Methods with a period forward inicio and fin as they are. Llenar6, Llenar7,
' Llenar10, Llenar14 and Llenar18 take no dates.
Imports TelviZo.DataAccess
Public Class DespachoDistribucion_BL
    ''' <summary>
    ''' Created along with each BL instance and shared by all of that instance's LlenarN calls.
    ''' </summary>
    Private DAO As New DespachoDistribucion_DAO

    Public Function Llenar1(ByVal inicio As DateTime, ByVal fin As DateTime) As Decimal

        Return DAO.LlenarCelda1(inicio:=inicio, fin:=fin)

    End Function

    Public Function Llenar2(ByVal inicio As DateTime, ByVal fin As DateTime) As Decimal

        Return DAO.LlenarCelda2(inicio:=inicio, fin:=fin)

    End Function

    Public Function Llenar3(ByVal inicio As DateTime, ByVal fin As DateTime) As Decimal

        Return DAO.LlenarCelda3(inicio:=inicio, fin:=fin)

    End Function

    Public Function Llenar4(ByVal inicio As DateTime, ByVal fin As DateTime) As Decimal

        Return DAO.LlenarCelda4(inicio:=inicio, fin:=fin)

    End Function

    Public Function Llenar5(ByVal inicio As DateTime, ByVal fin As DateTime) As Decimal

        Return DAO.LlenarCelda5(inicio:=inicio, fin:=fin)

    End Function

    ''' <summary>
    ''' Llenar6 and Llenar7 take no date range, so their values do not change with the period given
    ''' to the other methods.
    ''' </summary>
    Public Function Llenar6() As Decimal

        Return DAO.LlenarCelda6()

    End Function

    Public Function Llenar7() As Decimal

        Return DAO.LlenarCelda7()

    End Function

    ''' <summary>
    ''' Passes inicio and fin by position rather than by name, so the DAO's parameter order has to
    ''' stay inicio then fin.
    ''' </summary>
    Public Function Llenar8(inicio As Date, fin As Date) As Decimal

        Return DAO.Llenar8Boutiques(inicio, fin)

    End Function

    Public Function Llenar9(ByVal inicio As DateTime, ByVal fin As DateTime) As Decimal

        Return DAO.Llenar9Trx(inicio:=inicio, fin:=fin)

    End Function

    ''' <summary>
    ''' Llenar10, Llenar14 and Llenar18 return a DataTable instead of a single Decimal, and none of
    ''' them takes a date range.
    ''' </summary>
    Public Function Llenar10() As DataTable

        Return DAO.LLenar10NSTiempos()

    End Function

    ''' <summary>
    ''' Llenar11, Llenar15 and Llenar19 each call a differently numbered DAO total query. When
    ''' adding a method, keep the N in the BL name matched to the N in the DAO name.
    ''' </summary>
    Public Function Llenar11(ByVal inicio As DateTime, ByVal fin As DateTime) As Decimal

        Return DAO.LLenar11TotalCantSolicitada(inicio:=inicio, fin:=fin)

    End Function

    Public Function Llenar12(ByVal inicio As DateTime, ByVal fin As DateTime) As Decimal

        Return DAO.Llenar12TDUnidades(inicio:=inicio, fin:=fin)

    End Function

    Public Function Llenar13(ByVal inicio As DateTime, ByVal fin As DateTime) As Decimal

        Return DAO.LLenar13Trx(inicio:=inicio, fin:=fin)

    End Function

    Public Function Llenar14() As DataTable

        Return DAO.Llenar14NSTiempos()

    End Function

    Public Function Llenar15(ByVal inicio As DateTime, ByVal fin As DateTime) As Decimal

        Return DAO.Llenar15TotalCantSolicitada(inicio:=inicio, fin:=fin)

    End Function


    Public Function Llenar16(ByVal inicio As DateTime, ByVal fin As DateTime) As Decimal

        Return DAO.Llenar16AbiertoUnidades(inicio:=inicio, fin:=fin)

    End Function

    Public Function Llenar17(ByVal inicio As DateTime, ByVal fin As DateTime) As Decimal

        Return DAO.Llenar17Trx(inicio:=inicio, fin:=fin)

    End Function

    Public Function Llenar18() As DataTable

        Return DAO.Llenar18NSTiempos()

    End Function

    Public Function Llenar19(ByVal inicio As DateTime, ByVal fin As DateTime) As Decimal

        Return DAO.Llenar19TotalCantSolicitada(inicio:=inicio, fin:=fin)

    End Function

End Class
