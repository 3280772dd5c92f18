' Almacen_POS_BL forwards warehouse record operations to Almacen_POS_DAO unchanged. Each method is
' one shared call and keeps no state.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Almacen_POS_BL

    Public Shared Function Listar_Todos() As DataTable

        Return Almacen_POS_DAO.Listar_Todos()

    End Function

    Public Shared Function Nuevo(ByVal BE As Almacen_POS_BE) As Boolean

        Return Almacen_POS_DAO.Nuevo(BE)

    End Function

    Public Shared Function Obtener(ByVal Codigo_Almacen As String) As Almacen_POS_BE

        Return Almacen_POS_DAO.Obtener(Codigo_Almacen)

    End Function

    Public Shared Function Actualiza(ByVal BE As Almacen_POS_BE) As Boolean

        Return Almacen_POS_DAO.Actualiza(BE)

    End Function

    ''' <summary>
    ''' The three flags go to Almacen_POS_DAO.Lista_CB in the same order they arrive. Because all
    ''' three are Booleans, swapping two arguments still compiles. How the flags shape the returned
    ''' list is decided in the DAO.
    ''' </summary>
    Public Shared Function Lista_CB(ByVal Flag_SC As Boolean, ByVal Flag_Todos As Boolean, ByVal Flag_Ninguno As Boolean) As Object

        Return Almacen_POS_DAO.Lista_CB(Flag_SC, Flag_Todos, Flag_Ninguno)

    End Function

End Class
