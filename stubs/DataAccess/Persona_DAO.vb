' Stand-in for the data tier: Persona_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Persona_DAO

    Public Shared Function Actualiza(BE As Persona_BE, Tipo_Persona As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, Tipo_Persona)
    End Function

    Public Shared Function ActualizaDatosComplementarios(BE As Persona_BE.TrabajadorBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function actualizarRsCampania(BE As RsCampaniaBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function actualizarRsPersona(BE As RsBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Actualiza_HD(BE As Persona_BE, Tipo_Persona As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, Tipo_Persona)
    End Function

    Public Shared Function Actualiza_Personas_Horarios(BE As Persona_BE.personas_horarios) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function anular(idpersona As Object) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idpersona)
    End Function

    Public Shared Function buscarPersonaEnAlmacen(idPersona As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idPersona)
    End Function

    Public Shared Function buscarPersonaEnDocumentos(idPersona As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idPersona)
    End Function

    Public Shared Function buscarPersonaEnDocumentosInventarios(idPersona As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idPersona)
    End Function

    Public Shared Function Contar_Registro(IdPersona As Integer, Tipo_Persona As Integer) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona, Tipo_Persona)
    End Function

    Public Shared Function Contar_Registro_Cuentas_Bancos(IdPersona As Integer, Filtro As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona, Filtro)
    End Function

    Public Shared Function Eliminar_Horario_Trabajador(ID As Integer, CODIGO_USUARIO As String) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), ID, CODIGO_USUARIO)
    End Function

    Public Shared Function Eliminar_Personas_Horarios(idpersona As Integer, codigoHorario As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idpersona, codigoHorario)
    End Function

    Public Shared Function GetUbigeo(pais As String, departamento As String, provincia As String, distrito As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), pais, departamento, provincia, distrito)
    End Function

    Public Shared Function ListarAsignacionHorario() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListarDatosComplementarios(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function listaRegAsistencia(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function listaRegAsistenciaDia(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function listaRegAsistenciaDiaSucursal(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function listaRegAsistenciaSedeCentral(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function ListarRsCampania(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function ListarRsPersona(fechaInicio As Date, fechaFin As Date, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), fechaInicio, fechaFin, filtro)
    End Function

    Public Shared Function ListarTodosLight() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListarTodosProveedoresLight() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Personas_Horarios_X_Key(BE As Persona_BE.personas_horarios) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos(Tipo_Persona As Integer, filtro As String, tipoBusqueda As Definiciones.eTipoBusqueda) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Tipo_Persona, filtro, tipoBusqueda)
    End Function

    Public Shared Function Listar_Todos_ClienteVendedores(IdPersona As Integer) As clienteVendedoresBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona)
    End Function

    Public Shared Function Listar_Todos_Contactos(IdPersona As Integer, filtro As String, flag_vacio As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona, filtro, flag_vacio)
    End Function

    Public Shared Function Listar_Todos_Cuentas_Bancos(IdPersona As Integer, filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona, filtro)
    End Function

    Public Shared Function Nuevo(BE As Persona_BE, Tipo_Persona As Integer) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Tipo_Persona)
    End Function

    Public Shared Function NuevoDatosComplementarios(BE As Persona_BE.TrabajadorBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function NuevoRegAsistencia(BE As IngresoSalidaTrabajador_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function nuevoRsCampania(BE As RsCampaniaBE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Nuevo_Personas_Horarios(BE As Persona_BE.personas_horarios) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(IdPersona As Integer) As Persona_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona)
    End Function

    Public Shared Function ObtenerDatosComplementarios(idPersona As Integer) As Persona_BE.TrabajadorBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idPersona)
    End Function

    Public Shared Function Obtener_Afiliado(IdPersona As Integer) As AfiliadoBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona)
    End Function

    Public Shared Function Obtener_FechaRegAsistencia() As Date
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Obtener_IdPersona(Tipo_Persona As Integer, Flag_Multiple As String, Tipo_Identidad As String, Numero_Identidad As String) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Tipo_Persona, Flag_Multiple, Tipo_Identidad, Numero_Identidad)
    End Function

    Public Shared Function Obtener_Legal(IdPersona As Integer) As LegalBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona)
    End Function

    Public Shared Function Obtener_Locales(IdPersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona)
    End Function

    Public Shared Function Obtener_Persona(idPersona As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idPersona)
    End Function

    Public Shared Function Obtener_Persona_X_DNI(Tipo_Persona As Integer, Tipo_Identidad As String, Numero_Identidad As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Tipo_Persona, Tipo_Identidad, Numero_Identidad)
    End Function

    Public Shared Function Obtener_Proveedor(IdPersona As Integer) As ProveedorBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona)
    End Function

    Public Shared Function Obtener_RelojPorId(IdReloj As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdReloj)
    End Function

    Public Shared Function Obtener_Variable(IdPersona As Integer, Filtro As String, numero_identidad As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona, Filtro, numero_identidad)
    End Function

    Public Shared Function ProcesoPersonasRs(BE As Persona_BE, Tipo_Persona As Integer, Cadena As String) As Integer
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, Tipo_Persona, Cadena)
    End Function

    Public Shared Function traerCanalCliente(IdPersona As Integer) As Persona_BE.ClienteCanalVenta
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona)
    End Function

    Public Shared Function traerCreditoPorPersona(idPersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idPersona)
    End Function

    Public Shared Function traerDistribucionPorPersona(idPersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idPersona)
    End Function

    Public Shared Function traerLocales(IdPersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPersona)
    End Function

    Public Shared Function traerPersonasVinculadas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerPersonas_Horarios(idpersona As Integer, codigoHorario As Integer) As Persona_BE.personas_horarios
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idpersona, codigoHorario)
    End Function

    Public Shared Function traerReferenciasPorPersona(idPersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idPersona)
    End Function

    Public Shared Function traerRsCampaniaPorID(id As Integer) As RsCampaniaBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerRsPersonaPorID(id As String) As RsBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function Verifica_RUC(Numero_Identidad As String) As Boolean
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Numero_Identidad)
    End Function
End Class
