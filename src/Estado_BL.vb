Imports System.Data
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
''' <summary>
''' Shared pass-through to Estado_DAO with no state of its own. Arguments reach the data layer
''' unchanged.
''' </summary>
Public Class Estado_BL

    '_____________________________________________________________________
    'PROCEDIMIENTOS, FUNCIONES PARA GESTIONAR TABLAS EN PANTALLAS 

    'LISTAR_TODOS
    Public Shared Function Listar_Todos() As DataTable
        Return Estado_DAO.Listar_Todos()
    End Function

    ''' <summary>
    ''' Overload of the parameterless Listar_Todos. The filter string is passed on exactly as given.
    ''' </summary>
    Public Shared Function Listar_Todos(ByVal filtro As String) As DataTable
        Return Estado_DAO.Listar_Todos(filtro)
    End Function

    '_____________________________________________________________________
    'TRANSACCION DE MANTENIMIENTOS DE TABLAS

    'OBTENER
    Public Shared Function Obtener(ByVal Codigo_Estado As String) As Estado_BE
        ' Status codes are looked up by a String key here, not by the group numbers used in the
        ' Estados_NN methods.
        Return Estado_DAO.Obtener(Codigo_Estado)
    End Function

    'ACTUALIZA
    Public Shared Function Actualiza(ByVal BE As Estado_BE) As Boolean
        Return Estado_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Funcion que obtiene la lista de estados del grupo 27 que corresponde a:
    ''' Activo o Inactivo de un usuario
    ''' </summary>
    Public Shared Function Estados_27() As Boolean
        ' Every Estados_NN method returns the Boolean result of the Estado_DAO method with the
        ' same number. No rows come back through this layer.
        Return Estado_DAO.Estados_27
    End Function
    ''' <summary>
    ''' Funcion que obtiene la lista de estados del grupo 28 que corresponde a:
    ''' Puesto de Trabajo en la tienda de un usuario
    ''' </summary>
    Public Shared Function Estados_28() As Boolean
        Return Estado_DAO.Estados_28
    End Function

    ''' <summary>
    ''' Funcion que obtiene la lista de estados del grupo 29 que corresponde a:
    ''' Género de un usuario
    ''' </summary>
    Public Shared Function Estados_29() As Boolean
        Return Estado_DAO.Estados_29
    End Function
    ''' <summary>
    ''' Funcion que obtiene la lista de estados del grupo 30 que corresponde a:
    ''' Etnia de un usuario
    ''' </summary>
    Public Shared Function Estados_30() As Boolean
        Return Estado_DAO.Estados_30
    End Function

    ''' <summary>
    ''' Funcion que obtiene la lista de estados del grupo 31 que corresponde a:
    ''' Estado civil de un usuario
    ''' </summary>
    Public Shared Function Estados_31() As Boolean
        Return Estado_DAO.Estados_31
    End Function

    ''' <summary>
    ''' Funcion que obtiene la lista de estados del grupo 32 que corresponde a:
    ''' Grado de instruccion de un usuario
    ''' </summary>
    Public Shared Function Estados_32() As Boolean
        Return Estado_DAO.Estados_32
    End Function

    ''' <summary>
    ''' Funcion que obtiene la lista de estados del grupo 33 que corresponde a:
    ''' Tipo de Sanguineo de un usuario
    ''' </summary>
    Public Shared Function Estados_33() As Boolean
        Return Estado_DAO.Estados_33
    End Function
    ''' <summary>
    ''' Funcion que obtiene la lista de estados del grupo 35 que corresponde a:
    ''' Ocupacion del trabajador
    ''' </summary>
    Public Shared Function Estados_35() As Boolean
        Return Estado_DAO.Estados_35
    End Function


    ''' <summary>
    ''' Funcion que obtiene la lista de estados del grupo 36 que corresponde a:
    ''' Sub-Tipo de Personal
    ''' </summary>
    Public Shared Function Estados_36() As Boolean
        Return Estado_DAO.Estados_36
    End Function

    ''' <summary>
    ''' Funcion que obtiene la lista de estados del grupo 37 que corresponde a:
    ''' Tipo de Seguro
    ''' </summary>
    Public Shared Function Estados_37() As Boolean
        Return Estado_DAO.Estados_37
    End Function

    ''' <summary>
    ''' Funcion que obtiene la lista de estados del grupo 38 que corresponde a:
    ''' Tipo de Seguro
    ''' </summary>
    Public Shared Function Estados_38() As Boolean
        Return Estado_DAO.Estados_38
    End Function

    ''' <summary>
    ''' Funcion que obtiene la lista de estados del grupo 40 que corresponde a:
    ''' Condicion del Trabajador
    ''' </summary>
    Public Shared Function Estados_40() As Boolean
        Return Estado_DAO.Estados_40
    End Function

    '_____________________________________________________________________
    'PROCEDIMIENTOS, FUNCIONES PARA GESTIONAR CONTROLES TIPO COMBOBOX

    'Listar_Activo_E_Inactivo
    Public Shared Function Listar_Activo_E_Inactivo() As DataTable
        Return Estado_DAO.Listar_Activo_E_Inactivo
    End Function

End Class
