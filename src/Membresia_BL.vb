' Forwards Membresia operations to Membresia_DAO. Records are addressed by the pair
' Codigo_Admision and Codigo_Membresia; Obtener_Codigo_Membresia resolves that second key from a
' Codigo_Matricula, and the movement, attendance, read and attendance-change methods then take the
' resolved pair. Creates and updates carry a Horario_BE alongside the membership entity and return
' a String rather than a Boolean. Attendance changes and rescheduling also pass an IdAuditoria.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Membresia_BL

    Public Shared Function Listar_Todos_Cabecera(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date, Codigo_Admision As Integer) As DataTable
        Return Membresia_DAO.Listar_Todos_Cabecera(Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin, Codigo_Admision)
    End Function

    Public Shared Function Listar_Todos_Movimientos(Codigo_Admision As Integer, Codigo_Membresia As Integer) As DataTable
        Return Membresia_DAO.Listar_Todos_Movimientos(Codigo_Admision, Codigo_Membresia)
    End Function

    Public Shared Function Listar_Todos_Asistencias(Codigo_Admision As Integer, Codigo_Membresia As Integer) As DataTable
        Return Membresia_DAO.Listar_Todos_Asistencias(Codigo_Admision, Codigo_Membresia)
    End Function

    ''' <summary>
    ''' Unlike most methods here, the count is keyed by Codigo_Matricula, not Codigo_Membresia.
    ''' </summary>
    Public Shared Function Contar_Registro(Codigo_Admision As Integer, Codigo_Matricula As Integer) As Integer
        Return Membresia_DAO.Contar_Registro(Codigo_Admision, Codigo_Matricula)
    End Function

    ''' <summary>
    ''' Nuevo and Actualiza return the DAO's String result, so success is not a simple True or False
    ''' here.
    ''' </summary>
    Public Shared Function Nuevo(BE As Membresia_BE, BE_H As Horario_BE) As String
        Return Membresia_DAO.Nuevo(BE, BE_H)
    End Function

    Public Shared Function Obtener(Codigo_Admision As Integer, Codigo_Membresia As Integer) As Membresia_BE
        Return Membresia_DAO.Obtener(Codigo_Admision, Codigo_Membresia)
    End Function

    ''' <summary>
    ''' Turns an admission and Codigo_Matricula into the Codigo_Membresia used as the second key by
    ''' the methods that follow.
    ''' </summary>
    Public Shared Function Obtener_Codigo_Membresia(Codigo_Admision As Integer, Codigo_Matricula As Integer) As Integer
        Return Membresia_DAO.Obtener_Codigo_Membresia(Codigo_Admision, Codigo_Matricula)
    End Function


    Public Shared Function Actualiza(BE As Membresia_BE, BE_H As Horario_BE) As String
        Return Membresia_DAO.Actualiza(BE, BE_H)
    End Function

    ''' <summary>
    ''' Genera_Asistencia adds attendance for one Clase and records IdProfesor and Nivel;
    ''' Quita_Asistencia takes the same keys without those two.
    ''' </summary>
    Public Shared Function Genera_Asistencia(Codigo_Admision As Integer, Codigo_Membresia As Integer, Clase As Integer, IdAuditoria As Integer, IdProfesor As Integer, Nivel As Integer) As Boolean
        Return Membresia_DAO.Genera_Asistencia(Codigo_Admision, Codigo_Membresia, Clase, IdAuditoria, IdProfesor, Nivel)
    End Function

    Public Shared Function Quita_Asistencia(Codigo_Admision As Integer, Codigo_Membresia As Integer, Clase As Integer, IdAuditoria As Integer) As Boolean
        Return Membresia_DAO.Quita_Asistencia(Codigo_Admision, Codigo_Membresia, Clase, IdAuditoria)
    End Function

    ''' <summary>
    ''' Passes a new Fecha_Inicio to Fecha_Fin range for one Clase of the membership, together with
    ''' the audit id.
    ''' </summary>
    Public Shared Function RePrograma(Fecha_Inicio As Date, Fecha_Fin As Date, Codigo_Admision As Integer, Codigo_Membresia As Integer, Clase As Integer, IdAuditoria As Integer) As Boolean
        Return Membresia_DAO.RePrograma(Fecha_Inicio, Fecha_Fin, Codigo_Admision, Codigo_Membresia, Clase, IdAuditoria)
    End Function

    ''' <summary>
    ''' With no As clause the result is typed as Object.
    ''' </summary>
    Public Shared Function Lista_CB(Fecha As Date, Codigo_Matricula As Integer)
        Return Membresia_DAO.Lista_CB(Fecha, Codigo_Matricula)
    End Function

End Class
