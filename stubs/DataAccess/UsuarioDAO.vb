' Stand-in for the data tier: UsuarioDAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class UsuarioDAO

    Public Shared Function Bloquear(Codigo_Usuario As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Usuario)
    End Function

    Public Shared Sub CargaAccesos()
        BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Sub

    Public Shared Function cbUsuariosAcceso(IDPrograma As Definiciones.ePrograma, IDAcceso As Definiciones.eTipoAcceso) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IDPrograma, IDAcceso)
    End Function

    Public Shared Function cbUsuariosGrupo(IDGrupo As Short) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IDGrupo)
    End Function

    Public Shared Function DesBloquear(Codigo_Usuario As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Usuario)
    End Function

    Public Shared Function Eliminar(Codigo_Usuario As String) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), Codigo_Usuario)
    End Function

    Public Shared Function empresaPorUsuarios(codigo_usuario As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), codigo_usuario)
    End Function

    Public Shared Function EsAccesible(Programa As Definiciones.ePrograma) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Programa)
    End Function

    Public Shared Function EsAccesible(Programa As Definiciones.ePrograma, Tipo_Acceso As Definiciones.eTipoAcceso) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Programa, Tipo_Acceso)
    End Function

    Public Shared Function EsAccesibleModulo(Modulo As Definiciones.eModulo) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Modulo)
    End Function

    Public Shared Function ExisteLogin(LogActual As String, LogNuevo As String) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), LogActual, LogNuevo)
    End Function

    Public Shared Function Grabar(BE As UsuarioBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Grabar(BE As UsuarioBE, TBProyectos As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TBProyectos)
    End Function

    Public Shared Function GruposUsuario(Codigo_Usuario As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Usuario)
    End Function

    Public Shared Function Leer(Codigo_Usuario As String) As UsuarioBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Usuario)
    End Function

    Public Shared Function ListaCB() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListaProyectos(Codigo_Usuario As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Usuario)
    End Function

    Public Shared Function ListaTodos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ModulosAccesibles() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Nuevo(BE As UsuarioBE, TBProyectos As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TBProyectos)
    End Function

    Public Shared Function TestConexion() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Verificar(Usuario As String, Clave As String) As UsuarioBE
        Return BaseDatos.IniciarSesion(MethodBase.GetCurrentMethod(), Usuario, Clave)
    End Function
End Class
