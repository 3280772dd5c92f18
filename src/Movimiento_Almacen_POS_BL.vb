' Movimiento_Almacen_POS_BL forwards warehouse-movement listing, creation, reading, updating and
' combo-box requests to Movimiento_Almacen_POS_DAO. It adds no validation.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess


Public Class Movimiento_Almacen_POS_BL

    Public Shared Function Listar_Todos() As DataTable

        Return Movimiento_Almacen_POS_DAO.Listar_Todos()

    End Function

    Public Shared Function Nuevo(ByVal BE As Movimiento_Almacen_POS_BE) As Boolean

        Return Movimiento_Almacen_POS_DAO.Nuevo(BE)

    End Function

    Public Shared Function Obtener(ByVal Codigo_Movimiento As String) As Movimiento_Almacen_POS_BE

        Return Movimiento_Almacen_POS_DAO.Obtener(Codigo_Movimiento)

    End Function

    Public Shared Function Actualiza(ByVal BE As Movimiento_Almacen_POS_BE) As Boolean

        Return Movimiento_Almacen_POS_DAO.Actualiza(BE)

    End Function

    ''' <summary>
    ''' Tipo_Movimiento_Almacen and Flag_Ninguno are passed by position to the DAO. The Object it
    ''' returns is handed back untyped, so callers must cast it to whatever the DAO builds.
    ''' </summary>
    Public Shared Function Lista_CB(ByVal Tipo_Movimiento_Almacen As String, ByVal Flag_Ninguno As Boolean) As Object

        Return Movimiento_Almacen_POS_DAO.Lista_CB(Tipo_Movimiento_Almacen, Flag_Ninguno)

    End Function

End Class
