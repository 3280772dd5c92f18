' Stand-in for the data tier: Encuesta_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Encuesta_DAO

    Public Shared Function GuardarRespuesta(IdEncuesta As Integer, IdPregunta As Integer, IdPersona As Integer, Respuesta As String, Idtransaccion As Integer) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), IdEncuesta, IdPregunta, IdPersona, Respuesta, Idtransaccion)
    End Function

    Public Shared Function Listar_Analisis_Encuesta(Fecha_Inicio As Date, Fecha_Fin As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin, filtro)
    End Function

    Public Shared Function Traer_Preguntas(IdEmpresa As Integer, IdSucursal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdEmpresa, IdSucursal)
    End Function
End Class
