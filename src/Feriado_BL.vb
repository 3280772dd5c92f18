' Passes holiday-table requests straight to Feriado_DAO. Records are addressed by a month and day
' pair with no year, so Obtener, Elimina and Contar_Registro all take the same two integers.
Imports System.Data
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Feriado_BL

    '_____________________________________________________________________
    'PROCEDIMIENTOS, FUNCIONES PARA GESTIONAR TABLAS EN PANTALLAS 

    'LISTAR_TODOS
    Public Shared Function Listar_Todos() As DataTable
        Return Feriado_DAO.Listar_Todos()
    End Function
    ''' <summary>
    ''' Nothing in this class checks ranges or duplicates. A caller that must avoid a second record
    ''' for the same month and day should read this count itself before calling Nuevo.
    ''' </summary>
    Public Shared Function Contar_Registro(ByVal Mes As Integer, ByVal Dia As Integer) As Integer
        Return Feriado_DAO.Contar_Registro(Mes, Dia)
    End Function
    '_____________________________________________________________________
    'TRANSACCION DE MANTENIMIENTOS DE TABLAS

    'NUEVO
    Public Shared Function Nuevo(ByVal BE As Feriado_BE) As Boolean
        Return Feriado_DAO.Nuevo(BE)
    End Function

    'OBTENER
    Public Shared Function Obtener(ByVal Mes As Integer, ByVal Dia As Integer) As Feriado_BE
        Return Feriado_DAO.Obtener(Mes, Dia)
    End Function

    'ACTUALIZA
    Public Shared Function Actualiza(ByVal BE As Feriado_BE) As Boolean
        Return Feriado_DAO.Actualiza(BE)
    End Function

    'ELIMINA
    Public Shared Function Elimina(ByVal Mes As Integer, ByVal Dia As Integer) As Boolean
        Return Feriado_DAO.Elimina(Mes, Dia)
    End Function

End Class
