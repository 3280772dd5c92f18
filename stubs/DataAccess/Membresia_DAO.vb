' Stand-in for the data tier: Membresia_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Membresia_DAO

    Public Shared Function Actualiza(BE As Membresia_BE, BE_H As Horario_BE) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), BE, BE_H)
    End Function

    Public Shared Function Contar_Registro(Codigo_Admision As Integer, Codigo_Matricula As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Admision, Codigo_Matricula)
    End Function

    Public Shared Function Genera_Asistencia(Codigo_Admision As Integer, Codigo_Membresia As Integer, Clase As Integer, IdAuditoria As Integer, IdProfesor As Integer, Nivel As Integer) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), Codigo_Admision, Codigo_Membresia, Clase, IdAuditoria, IdProfesor, Nivel)
    End Function

    Public Shared Function Listar_Todos_Asistencias(Codigo_Admision As Integer, Codigo_Membresia As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Admision, Codigo_Membresia)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date, Codigo_Admision As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin, Codigo_Admision)
    End Function

    Public Shared Function Listar_Todos_Movimientos(Codigo_Admision As Integer, Codigo_Membresia As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Admision, Codigo_Membresia)
    End Function

    Public Shared Function Lista_CB(Fecha As Date, Codigo_Matricula As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha, Codigo_Matricula)
    End Function

    Public Shared Function Nuevo(BE As Membresia_BE, BE_H As Horario_BE) As String
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, BE_H)
    End Function

    Public Shared Function Obtener(Codigo_Admision As Integer, Codigo_Membresia As Integer) As Membresia_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Admision, Codigo_Membresia)
    End Function

    Public Shared Function Obtener_Codigo_Membresia(Codigo_Admision As Integer, Codigo_Matricula As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Admision, Codigo_Matricula)
    End Function

    Public Shared Function Quita_Asistencia(Codigo_Admision As Integer, Codigo_Membresia As Integer, Clase As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Codigo_Admision, Codigo_Membresia, Clase, IdAuditoria)
    End Function

    Public Shared Function RePrograma(Fecha_Inicio As Date, Fecha_Fin As Date, Codigo_Admision As Integer, Codigo_Membresia As Integer, Clase As Integer, IdAuditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, Codigo_Admision, Codigo_Membresia, Clase, IdAuditoria)
    End Function
End Class
