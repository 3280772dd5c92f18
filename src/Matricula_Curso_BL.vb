' Forwards Matricula_Curso operations to Matricula_Curso_DAO. A record is a header entity plus a
' detail DataTable, and both are handed over together when saving, so the caller must supply the
' full detail set on every create or update.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Matricula_Curso_BL

    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return Matricula_Curso_DAO.Listar_Todos_Cabecera()
    End Function

    Public Shared Function Listar_Todos_Detalles(Codigo_Matricula As Integer) As DataTable
        Return Matricula_Curso_DAO.Listar_Todos_Detalles(Codigo_Matricula)
    End Function

    ''' <summary>
    ''' Counts by the pair Codigo_Curso and Codigo_Ubicacion rather than by Codigo_Matricula.
    ''' </summary>
    Public Shared Function Contar_Registro(Codigo_Curso As Integer, Codigo_Ubicacion As Integer) As Integer
        Return Matricula_Curso_DAO.Contar_Registro(Codigo_Curso, Codigo_Ubicacion)
    End Function


    ''' <summary>
    ''' Header and detail go to the DAO in one call, so whether they are saved together is decided
    ''' entirely there.
    ''' </summary>
    Public Shared Function Nuevo(BE As Matricula_Curso_BE, TBDet As DataTable) As Boolean
        Return Matricula_Curso_DAO.Nuevo(BE, TBDet)
    End Function

    Public Shared Function Obtener(Codigo_Matricula As Integer) As Matricula_Curso_BE
        Return Matricula_Curso_DAO.Obtener(Codigo_Matricula)
    End Function

    Public Shared Function Actualiza(BE As Matricula_Curso_BE, TBDet As DataTable) As Boolean
        Return Matricula_Curso_DAO.Actualiza(BE, TBDet)
    End Function

    Public Shared Function Elimina(Codigo_Matricula As Integer) As Boolean
        Return Matricula_Curso_DAO.Elimina(Codigo_Matricula)
    End Function

    ''' <summary>
    ''' Declared without a return type, so the result is typed as Object.
    ''' </summary>
    Public Shared Function Lista_CB()
        Return Matricula_Curso_DAO.Lista_CB()
    End Function


End Class
