' Business-layer facade for good-taxpayer records: each shared method calls the same-named
' Buen_Contribuyente_DAO method with identical arguments and returns that result without
' validating anything.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Buen_Contribuyente_BL

#Region " Buscar "

    Public Shared Function Listar_Todos() As DataTable
        Return Buen_Contribuyente_DAO.Listar_Todos()
    End Function


    Public Shared Function Contar_Registro(ByVal RUC As String) As Integer
        Return Buen_Contribuyente_DAO.Contar_Registro(RUC)
    End Function

#End Region

    Public Shared Function Nuevo(ByVal BE As List(Of Buen_Contribuyente_BE)) As Boolean
        Return Buen_Contribuyente_DAO.Nuevo(BE)
    End Function

End Class
