' Passes an id straight to Adjuntar_DAO and returns either its detail rows as a DataTable or one
' Adjuntar_BE, adding no logic.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Adjuntar_BL

    Public Shared Function Listar_Todos_Detalles(IdAdjuntar As Integer) As DataTable
        Return Adjuntar_DAO.Listar_Todos_Detalles(IdAdjuntar)
    End Function
    Public Shared Function Obtener(IdAdjuntar As Integer) As Adjuntar_BE
        Return Adjuntar_DAO.Obtener(IdAdjuntar)
    End Function
End Class
