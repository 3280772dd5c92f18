Imports System.Data
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
''' <summary>
''' Each member hands its arguments to Proyecto_DAO unchanged and returns its result, so any checks
''' on input belong to the callers or the data layer.
''' </summary>
Public Class Proyecto_BL
    ''' <summary>
    ''' Declared without a type, so it holds Object. Because it is Shared, one value is seen by
    ''' every caller in the process.
    ''' </summary>
    Public Shared Property TB       'Tabla que almacenará el Detalle del documento
    '_____________________________________________________________________
    'PROCEDIMIENTOS, FUNCIONES PARA GESTIONAR TABLAS EN PANTALLAS 
    'LISTAR_TODOS
    Public Shared Function Listar_Todos(ByVal filtro As String) As DataTable
        Return Proyecto_DAO.Listar_Todos(filtro)
    End Function
    '_____________________________________________________________________
    'TRANSACCION DE MANTENIMIENTOS DE TABLAS
    'NUEVO
    Public Shared Function Nuevo(ByVal BE As Proyecto_BE) As Boolean
        Return Proyecto_DAO.Nuevo(BE)
    End Function

    'OBTENER
    Public Shared Function Obtener(ByVal Codigo_Proyecto As Integer) As Proyecto_BE
        Return Proyecto_DAO.Obtener(Codigo_Proyecto)
    End Function

    'ACTUALIZA
    Public Shared Function Actualiza(ByVal BE As Proyecto_BE) As Boolean
        Return Proyecto_DAO.Actualiza(BE)
    End Function
    '_____________________________________________________________________
    'PROCEDIMIENTOS, FUNCIONES PARA GESTIONAR CONTROLES TIPO COMBOBOX
    'Lista_CB
    Public Shared Function Lista_CB() As DataTable
        Return Proyecto_DAO.Lista_CB()
    End Function

    Public Shared Function proyectosPorUSuario(ByVal codigo_usuario As String) As DataTable
        Return Proyecto_DAO.proyectosPorUSuario(codigo_usuario)
    End Function
End Class
