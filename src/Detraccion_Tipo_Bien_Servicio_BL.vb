' Business-layer facade for detraction goods and service types, with list, create, fetch-by-code,
' update and combo-list operations. Each method forwards straight to
' Detraccion_Tipo_Bien_Servicio_DAO and returns its value.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Detraccion_Tipo_Bien_Servicio_BL

#Region " Buscar "

    Public Shared Function Listar_Todos() As DataTable
        Return Detraccion_Tipo_Bien_Servicio_DAO.Listar_Todos()
    End Function

#End Region

    Public Shared Function Nuevo(ByVal BE As Detraccion_Tipo_Bien_Servicio_BE) As Boolean
        Return Detraccion_Tipo_Bien_Servicio_DAO.Nuevo(BE)
    End Function

    ''' <summary>
    ''' Entries are keyed by a string code here, not an integer id.
    ''' </summary>
    Public Shared Function Obtener(ByVal Codigo_Detraccion As String) As Detraccion_Tipo_Bien_Servicio_BE
        Return Detraccion_Tipo_Bien_Servicio_DAO.Obtener(Codigo_Detraccion)
    End Function

    Public Shared Function Actualiza(ByVal BE As Detraccion_Tipo_Bien_Servicio_BE) As Boolean
        Return Detraccion_Tipo_Bien_Servicio_DAO.Actualiza(BE)
    End Function


    ''' <summary>
    ''' Declared As Object, so callers must cast the DAO's result themselves before binding it to a
    ''' list control.
    ''' </summary>
    Public Shared Function Lista_CB() As Object
        Return Detraccion_Tipo_Bien_Servicio_DAO.Lista_CB()
    End Function
End Class
