' Gives shared access to Fases_DAO for phase records, their details and the per-order tracking
' queries keyed by idod. Every function forwards its arguments unchanged and returns the DAO's
' result, so no state links one call to another. Ordering between calls, such as reading a
' previous phase before updating, is left entirely to callers.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Fases_BL

    Public Shared Function Listar_Todos() As DataTable
        Return Fases_DAO.Listar_Todos
    End Function

    Public Shared Function Nuevo(ByVal BE As Fases_BE) As Boolean
        Return Fases_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(Idfase As Integer) As Fases_BE
        Return Fases_DAO.Obtener(Idfase)
    End Function

    Public Shared Function actualiza(ByVal BE As Fases_BE) As Boolean
        Return Fases_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' If flag is omitted, "N" is sent, so both arguments always reach the DAO.
    ''' </summary>
    Public Shared Function Listar_CB(ByVal orden As Integer, Optional ByVal flag As String = "N") As DataTable
        Return Fases_DAO.Listar_CB(orden, flag)
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal idfase As Integer) As DataTable
        Return Fases_DAO.Listar_Todos_Detalles(idfase)
    End Function

    Public Shared Function Obtener_orden(ByVal idfase As Integer) As Integer
        Return Fases_DAO.Obtener_orden(idfase)
    End Function

    Public Shared Function Obtener_Fase_Anterior(ByVal idfase As Integer) As DataTable
        Return Fases_DAO.Obtener_Fase_Anterior(idfase)
    End Function

    ''' <summary>
    ''' Calls obtener_fecha_inicio; VB resolves names without regard to case, so this is the same
    ''' DAO member. Its result is returned as an Integer, not a Date.
    ''' </summary>
    Public Shared Function Obtener_Fecha_inicio(ByVal idod As Integer) As Integer
        Return Fases_DAO.obtener_fecha_inicio(idod)
    End Function

    Public Shared Function Obtener_Seguimiento_Fases(ByVal idod As Integer) As DataTable
        Return Fases_DAO.Obtener_Seguimiento_Fases(idod)
    End Function

    ''' <summary>
    ''' Returns the nested Fases_BE.Fases_Movimientos type built by the DAO for a single
    ''' registration id.
    ''' </summary>
    Public Shared Function Obtener_Fases_Movimientos(ByVal Id_Registro As Integer) As Fases_BE.Fases_Movimientos
        Return Fases_DAO.Obtener_Fases_Movimientos(Id_Registro)
    End Function

    ''' <summary>
    ''' The DAO supplies this result as a String rather than a flag.
    ''' </summary>
    Public Shared Function Obtener_Reproceso_Fase(ByVal idfase As Integer) As String
        Return Fases_DAO.Obtener_Reproceso_Fase(idfase)
    End Function

    ''' <summary>
    ''' Keyed by order id (idod), not by phase id.
    ''' </summary>
    Public Shared Function Obtener_ultimo_idfase_Seguimiento(ByVal idod As Integer) As Integer
        Return Fases_DAO.Obtener_ultimo_idfase_Seguimiento(idod)
    End Function

End Class
