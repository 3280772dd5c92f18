' Returns the enrolment form data as a DataSet, which can hold several tables, not a single
' DataTable.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Rpt_Matricula_BL

    Public Shared Function Listar_Ficha_Matricula() As DataSet
        Return Rpt_Matricula_DAO.Listar_Ficha_Matricula()
    End Function

End Class
