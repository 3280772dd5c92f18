' Instance business layer for groups, forwarding to a FamiliaGrupos_DAO created with the object. A
' group is addressed by four Integer ids, idcategoria, idlinea, idsublinea and idgrupo, always
' passed in that order.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class FamiliaGrupos_BL

    Dim DAO As New FamiliaGrupos_DAO

    Public Function traerGrupoPorID(idcategoria As Integer, idlinea As Integer, idsublinea As Integer, idgrupo As Integer) As Familia_Grupo_BE
        Return DAO.traerGrupoPorID(idcategoria, idlinea, idsublinea, idgrupo)
    End Function

    Public Function traerGrupos(idcategoria As Integer, idlinea As Integer, idsublinea As Integer, idgrupo As Integer) As DataTable
        Return DAO.traerGrupos(idcategoria, idlinea, idsublinea, idgrupo)
    End Function

    Public Function Nuevo(BE As Familia_Grupo_BE) As Integer
        Return DAO.Nuevo(BE)
    End Function

    ''' <summary>
    ''' Declared As Object, so callers must cast the DAO's result. It needs only the three parent
    ''' ids.
    ''' </summary>
    Public Function Lista_CB(idcategoria As Integer, idlinea As Integer, idsublinea As Integer) As Object
        Return DAO.Lista_CB(idcategoria, idlinea, idsublinea)
    End Function

    Public Function Actualiza(BE As Familia_Grupo_BE) As Boolean
        Return DAO.Actualiza(BE)
    End Function

    Public Function Elimina(idcategoria As Integer, idlinea As Integer, idsublinea As Integer, idgrupo As Integer) As Boolean
        Return DAO.Elimina(idcategoria, idlinea, idsublinea, idgrupo)
    End Function

    ''' <summary>
    ''' Takes the three parent ids plus a sequence number and returns the DAO's Boolean for that
    ''' combination.
    ''' </summary>
    Public Function buscaSecuencia(idcategoria As Integer, idlinea As Integer, idsublinea As Integer, secuencia As Integer) As Boolean
        Return DAO.buscaSecuencia(idcategoria, idlinea, idsublinea, secuencia)
    End Function

End Class
