' Forwards work-area listing, insert, lookup, update, cancel and combo-box requests to
' Area_Trabajo_DAO, one call per method. Arguments and results pass through unchanged, with no
' checks and no state kept between calls, so empty or null keys reach the DAO as given.
Imports System.Data
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Area_Trabajo_BL

    '_____________________________________________________________________
    'PROCEDIMIENTOS, FUNCIONES PARA GESTIONAR TABLAS EN PANTALLAS 

    'LISTAR_TODOS
    Public Shared Function Listar_Todos() As DataTable
        Return Area_Trabajo_DAO.Listar_Todos()
    End Function

    '_____________________________________________________________________
    'TRANSACCION DE MANTENIMIENTOS DE TABLAS

    'NUEVO
    Public Shared Function Nuevo(ByVal BE As Area_Trabajo_BE) As Boolean
        Return Area_Trabajo_DAO.Nuevo(BE)
    End Function

    'OBTENER
    Public Shared Function Obtener(ByVal Area_Trabajo As String) As Area_Trabajo_BE
        Return Area_Trabajo_DAO.Obtener(Area_Trabajo)
    End Function

    'ACTUALIZA
    Public Shared Function Actualiza(ByVal BE As Area_Trabajo_BE) As Boolean
        Return Area_Trabajo_DAO.Actualiza(BE)
    End Function

    '_____________________________________________________________________
    'PROCEDIMIENTOS, FUNCIONES PARA GESTIONAR CONTROLES TIPO COMBOBOX

    'Lista_CB
    Public Shared Function Lista_CB()
        ' This is declared with no return type, so the result comes back as Object, and callers
        ' must convert it to whatever the DAO produced. anular and Lista_CB_Detalles below are
        ' declared the same way.
        Return Area_Trabajo_DAO.Lista_CB
    End Function

    Public Shared Function anular(ByVal area_trabajo As String)
        Return Area_Trabajo_DAO.anular(area_trabajo)
    End Function

    Public Shared Function Lista_CB_Detalles(ByVal Codigo_Usuario As String)
        Return Area_Trabajo_DAO.Lista_CB_Detalles(Codigo_Usuario)
    End Function
End Class
