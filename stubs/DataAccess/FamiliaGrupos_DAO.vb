' Stand-in for the data tier: FamiliaGrupos_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class FamiliaGrupos_DAO

    Public Shared Function Actualiza(BE As Familia_Grupo_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function buscaSecuencia(idcategoria As Integer, idlinea As Integer, idsublinea As Integer, secuencia As Integer) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcategoria, idlinea, idsublinea, secuencia)
    End Function

    Public Shared Function Elimina(idcategoria As Integer, idlinea As Integer, idsublinea As Integer, idgrupo As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idcategoria, idlinea, idsublinea, idgrupo)
    End Function

    Public Shared Function Lista_CB(idcategoria As Integer, idlinea As Integer, idsublinea As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcategoria, idlinea, idsublinea)
    End Function

    Public Shared Function Nuevo(BE As Familia_Grupo_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerGrupoPorID(idcategoria As Integer, idlinea As Integer, idsublinea As Integer, idgrupo As Integer) As Familia_Grupo_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcategoria, idlinea, idsublinea, idgrupo)
    End Function

    Public Shared Function traerGrupos(idcategoria As Integer, idlinea As Integer, idsublinea As Integer, idgrupo As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcategoria, idlinea, idsublinea, idgrupo)
    End Function
End Class
