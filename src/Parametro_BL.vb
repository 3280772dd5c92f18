' Relays parameter queries to Parametro_DAO in single calls: a Decimal chosen by year, month and
' filter text, the Lista_CB_Tasa_IGV combo table, a per-company Hashtable and a monthly table.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Imports System.Data
Public Class Parametro_BL

    '_____________________________________________________________________
    'PROCEDIMIENTOS, FUNCIONES PARA GESTIONAR TABLAS EN PANTALLAS 

    'OBTENER VARIABLE
    Public Shared Function Obtener_Variable(ByVal Anio As Integer, ByVal Mes As Integer, ByVal Filtro As String) As Decimal
        Return Parametro_DAO.Obtener_Variable(Anio, Mes, Filtro)
    End Function

    '_____________________________________________________________________
    'PROCEDIMIENTOS, FUNCIONES PARA GESTIONAR CONTROLES TIPO COMBOBOX

    'Lista_CB
    Public Shared Function Lista_CB_Tasa_IGV() As DataTable
        Return Parametro_DAO.Lista_CB_Tasa_IGV
    End Function

    Public Shared Function parametrosPorEmpresa() As Hashtable
        Return Parametro_DAO.parametrosPorEmpresa
    End Function

    ''' <summary>
    ''' This takes month first and year second, the reverse of Obtener_Variable, and forwards them
    ''' in that order. Swapping them at the call site silently queries a different period.
    ''' </summary>
    Public Shared Function traerPercepciones(ByVal mes As Integer, ByVal anio As Integer) As DataTable
        Return Parametro_DAO.traerPercepciones(mes, anio)
    End Function

End Class
