Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

''' <summary>
''' Single shared function that returns Taller_DAO's combo-box list.
''' </summary>
Public Class Taller_BL
    Public Shared Function Lista_CB() As DataTable
        Return Taller_DAO.lista_CB
    End Function

End Class
