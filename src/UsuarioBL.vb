' UsuarioBL forwards login verification, user maintenance and access checks to UsuarioDAO, with
' one call per method and no logic of its own. Verificar returns whatever UsuarioBE the DAO builds
' from the entered Usuario and Clave. EsAccesible and EsAccesibleModulo take no user argument, so
' any user context they rely on is not passed from this class. CargaAccesos likewise runs without
' arguments or a result.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.DataAccess

Public Class UsuarioBL
    ''' <summary>
    ''' Verifica si Existe el Usuario y Clave ingresado por el login
    ''' </summary>
    ''' <param name="Usuario">solo code</param>
    ''' <param name="Clave">solo code</param>
    ''' <returns>devuele el objeto UsuarioEntities con los datos de sus propiedades</returns>
    Public Shared Function Verificar(ByVal Usuario As String, ByVal Clave As String) As UsuarioBE

        Return UsuarioDAO.Verificar(Usuario, Clave)

    End Function

    Public Shared Function TestConexion() As Boolean

        ' TestConexion is referenced without parentheses. Visual Basic allows this for a
        ' parameterless shared method or a property, and the Boolean comes back as is.
        Return UsuarioDAO.TestConexion

    End Function

    Public Shared Function ListaTodos() As DataTable

        Return UsuarioDAO.ListaTodos()

    End Function

    Public Shared Function Leer(ByVal Codigo_Usuario As String) As UsuarioBE

        Return UsuarioDAO.Leer(Codigo_Usuario)

    End Function

    Public Shared Function GruposUsuario(ByVal Codigo_Usuario As String) As DataTable

        Return UsuarioDAO.GruposUsuario(Codigo_Usuario)

    End Function


    ''' <summary>
    ''' Both LogActual and LogNuevo go to UsuarioDAO.ExisteLogin, and its Boolean is returned
    ''' unchanged.
    ''' </summary>
    Public Shared Function ExisteLogin(ByVal LogActual As String, ByVal LogNuevo As String) As Boolean

        Return UsuarioDAO.ExisteLogin(LogActual, LogNuevo)

    End Function

    ''' <summary>
    ''' Grabar has two overloads. This one sends TBProyectos along with BE; the other sends only BE
    ''' and calls a different DAO overload.
    ''' </summary>
    Public Shared Function Grabar(ByVal BE As UsuarioBE, ByVal TBProyectos As DataTable) As Boolean

        Return UsuarioDAO.Grabar(BE, TBProyectos)

    End Function

    ''' <summary>
    ''' Nuevo sends BE and TBProyectos together in a single DAO call.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As UsuarioBE, ByVal TBProyectos As DataTable) As Boolean

        Return UsuarioDAO.Nuevo(BE, TBProyectos)

    End Function

    ''' <summary>
    ''' Bloquear and DesBloquear are separate forwards keyed by Codigo_Usuario. Each returns the
    ''' DAO's Boolean.
    ''' </summary>
    Public Shared Function Bloquear(ByVal Codigo_Usuario As String) As Boolean

        Return UsuarioDAO.Bloquear(Codigo_Usuario)

    End Function

    Public Shared Function Eliminar(ByVal Codigo_Usuario As String) As Boolean

        Return UsuarioDAO.Eliminar(Codigo_Usuario)

    End Function

    Public Shared Function DesBloquear(ByVal Codigo_Usuario As String) As Boolean

        Return UsuarioDAO.DesBloquear(Codigo_Usuario)

    End Function

    ''' <summary>
    ''' ListaCB returns a DataTable here, whereas the Lista_CB methods of the other classes return
    ''' Object.
    ''' </summary>
    Public Shared Function ListaCB() As DataTable

        Return UsuarioDAO.ListaCB()

    End Function

    ''' <summary>
    ''' EsAccesible has two overloads. This one passes both Programa and Tipo_Acceso; the one that
    ''' follows passes only Programa, and Visual Basic picks between them by argument count.
    ''' </summary>
    Public Shared Function EsAccesible(ByVal Programa As ePrograma, ByVal Tipo_Acceso As eTipoAcceso) As Boolean

        Return UsuarioDAO.EsAccesible(Programa, Tipo_Acceso)

    End Function

    Public Shared Function EsAccesible(ByVal Programa As ePrograma) As Boolean

        Return UsuarioDAO.EsAccesible(Programa)

    End Function

    Public Shared Function EsAccesibleModulo(ByVal Modulo As eModulo) As Boolean

        Return UsuarioDAO.EsAccesibleModulo(Modulo)

    End Function

    ''' <summary>
    ''' IDGrupo is a Short, so only values from -32768 to 32767 can be passed. Callers holding
    ''' Integer IDs must convert them first.
    ''' </summary>
    Public Shared Function cbUsuariosGrupo(ByVal IDGrupo As Short) As DataTable

        Return UsuarioDAO.cbUsuariosGrupo(IDGrupo)

    End Function


    ''' <summary>
    ''' Retorna un Datatable con los usuarios que poseen el Acceso Indicado
    ''' </summary>
    ''' <param name="IDPrograma">codigo unico del acceso</param>
    Public Shared Function cbUsuariosAcceso(ByVal IDPrograma As ePrograma, ByVal IDAcceso As eTipoAcceso) As DataTable

        Return UsuarioDAO.cbUsuariosAcceso(IDPrograma, IDAcceso)

    End Function

    Public Shared Function ListaProyectos(ByVal Codigo_Usuario As String) As DataTable
        Return UsuarioDAO.ListaProyectos(Codigo_Usuario)
    End Function

    ''' <summary>
    ''' This overload sends no TBProyectos, so no project table reaches the DAO through this path.
    ''' </summary>
    Public Shared Function Grabar(ByVal BE As UsuarioBE) As Boolean
        Return UsuarioDAO.Grabar(BE)
    End Function


    ''' <summary>
    ''' CargaAccesos is a Sub with no arguments, so whatever it loads stays inside UsuarioDAO and
    ''' nothing is returned to the caller.
    ''' </summary>
    Public Shared Sub CargaAccesos()

        UsuarioDAO.CargaAccesos()

    End Sub



    ''' <summary>
    ''' This returns the DataTable from UsuarioDAO.empresaPorUsuarios for codigo_usuario. The method
    ''' name matches the DAO name exactly, lower-case start included.
    ''' </summary>
    Public Shared Function empresaPorUsuarios(ByVal codigo_usuario As String) As DataTable

        Return UsuarioDAO.empresaPorUsuarios(codigo_usuario)

    End Function

    ''' <summary>
    ''' Metodo que Llama a la Capa de DAO para Listar Todos los Modulos Accesibles
    ''' </summary>
    ''' <returns>Datatable</returns>
    Public Shared Function ModulosAccesibles() As DataTable

        Return UsuarioDAO.ModulosAccesibles()

    End Function


End Class
