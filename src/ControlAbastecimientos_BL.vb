' Passes a text filter straight to ControlAbastecimientos_DAO.Busqueda_Detalle and returns its
' DataTable.
Imports TelviZo.DataAccess

Public Class ControlAbastecimientos_BL
    Public Shared Function Buscar_Detalle(filtro As String) As DataTable
        Return ControlAbastecimientos_DAO.Busqueda_Detalle(filtro)
    End Function
End Class
