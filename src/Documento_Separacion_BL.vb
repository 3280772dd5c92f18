Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones

''' <summary>
''' Forwards each call to Documento_Separacion_DAO unchanged. Listar_Todos_Detalles is overloaded,
''' once by date range and once by a single movement code.
''' </summary>
Public Class Documento_Separacion_BL
    ''' <summary>
    ''' The header and detail listings take the same three arguments, and Flag_Fecha_Recojo is
    ''' passed through with the dates.
    ''' </summary>
    Public Shared Function Listar_Todos_Cabecera(Fecha_Incio As Date, Fecha_Fin As Date, Flag_Fecha_Recojo As Boolean) As DataTable
        Return Documento_Separacion_DAO.Listar_Todos_Cabecera(Fecha_Incio, Fecha_Fin, Flag_Fecha_Recojo)
    End Function

    Public Shared Function Listar_Todos_Detalles(Fecha_Incio As Date, Fecha_Fin As Date, Flag_Fecha_Recojo As Boolean) As DataTable
        Return Documento_Separacion_DAO.Listar_Todos_Detalles(Fecha_Incio, Fecha_Fin, Flag_Fecha_Recojo)
    End Function

    Public Shared Function Nuevo(BE As Documento_Separacion_BE) As Integer
        Return Documento_Separacion_DAO.Nuevo(BE)
    End Function

    ''' <summary>
    ''' Anula passes the movement code, a reason and IdAuditoria together to the DAO.
    ''' </summary>
    Public Shared Function Anula(Codigo_Movimiento_Sep As Integer, Motivo_Anulacion As String, IdAuditoria As Integer) As Boolean
        Return Documento_Separacion_DAO.Anula(Codigo_Movimiento_Sep, Motivo_Anulacion, IdAuditoria)
    End Function

    Public Shared Function Listar_Todos_Detalles(Codigo_Movimiento_Sep As Integer) As DataTable
        Return Documento_Separacion_DAO.Listar_Todos_Detalles(Codigo_Movimiento_Sep)
    End Function

    ''' <summary>
    ''' ListarTodos, spelled without an underscore, filters by Codigo_Auxiliar rather than by date.
    ''' </summary>
    Public Shared Function ListarTodos(Codigo_Auxiliar As Integer) As DataTable
        Return Documento_Separacion_DAO.ListarTodos(Codigo_Auxiliar)
    End Function
End Class
