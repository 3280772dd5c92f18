' Forwards survey reads and writes to Encuesta_DAO: questions for a company and branch, single
' answers, and an analysis over a date range.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Encuesta_BL

    Public Shared Function Traer_Preguntas(IdEmpresa As Integer, IdSucursal As Integer) As DataTable
        Return Encuesta_DAO.Traer_Preguntas(IdEmpresa, IdSucursal)
    End Function

    ''' <summary>
    ''' Stores one answer per call, tied to a survey, question, person and Idtransaccion; the
    ''' Boolean comes straight from the DAO.
    ''' </summary>
    Public Shared Function GuardarRespuesta(IdEncuesta As Integer, IdPregunta As Integer, IdPersona As Integer, Respuesta As String, Idtransaccion As Integer) As Boolean
        Return Encuesta_DAO.GuardarRespuesta(IdEncuesta, IdPregunta, IdPersona, Respuesta, Idtransaccion)
    End Function

    Public Shared Function Listar_Analisis_Encuesta(Fecha_Inicio As Date, Fecha_Fin As Date, filtro As String) As DataTable
        Return Encuesta_DAO.Listar_Analisis_Encuesta(Fecha_Inicio, Fecha_Fin, filtro)
    End Function

End Class
