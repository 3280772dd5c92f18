' Stand-in for the data tier: GrupoDAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class GrupoDAO

    Public Shared Function Actualiza(BE As GrupoBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Bloquear(IDGrupo As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IDGrupo)
    End Function

    Public Shared Function DesBloquear(IDGrupo As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IDGrupo)
    End Function

    Public Shared Function Eliminar(IDGrupo As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), IDGrupo)
    End Function

    Public Shared Function Leer(IDGrupo As Integer) As GrupoBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IDGrupo)
    End Function

    Public Shared Function ListaCB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListaTodos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListaUsuarios(IDGrupo As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IDGrupo)
    End Function

    Public Shared Function Nuevo(BE As GrupoBE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function
End Class
