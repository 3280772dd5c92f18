' Instance wrapper whose private DAO serves both lookups; codigo_moneda stays an Object and is
' passed on without conversion.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Moneda_BL
    Private DAO As New Moneda_Dao

    Public Function traerMonedaPorID(ByVal codigo_moneda As Object) As Moneda_BE
        Return DAO.traerMonedaPorID(codigo_moneda)
    End Function

    Public Function traerMonedas() As DataTable
        Return DAO.traerMonedas()
    End Function
End Class
