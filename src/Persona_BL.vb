' Serves person records to the screens by forwarding each call to the same-named Persona_DAO
' method. That covers listings and lookups by type, identity number or id, and creating and
' updating the main record and its worker data. It also covers supplier, affiliate and legal
' lookups, attendance clock records, work schedules, renewal campaigns and location lookup. No
' method validates or transforms input, and what the DAO returns reaches the caller as is, whether
' a count, flag, text or table. The class holds no fields, so calls may come in any order. Two
' lookups are instance methods and need an object first.
Imports System.Data
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities.Persona_BE

Public Class Persona_BL

#Region "Mantenimiento de Personas"

#Region "PROCEDIMIENTOS, FUNCIONES PARA GESTIONAR TABLAS EN PANTALLAS"
    '_____________________________________________________________________
    'PROCEDIMIENTOS, FUNCIONES PARA GESTIONAR TABLAS EN PANTALLAS 

    'LISTAR_TODOS
    ''' <summary>
    ''' Funcion que obtiene el listado de personas de un determinado
    ''' tipo [Cliente / Proveedor / Trabajador]
    ''' </summary>
    ''' <param name="Tipo_Persona">Tipo de persona [Cliente / Proveedor / Trabajador]</param>
    Public Shared Function Listar_Todos(ByVal Tipo_Persona As Integer, ByVal filtro As String, ByVal tipoBusqueda As Definiciones.eTipoBusqueda) As DataTable
        ' The person type is an integer code, and tipoBusqueda, a Definiciones.eTipoBusqueda
        ' value, travels alongside filtro. All three go to the DAO unchanged, so an empty or null
        ' filter is dealt with there, not here.
        Return Persona_DAO.Listar_Todos(Tipo_Persona, filtro, tipoBusqueda)
    End Function

    ''' <summary>
    ''' The lookup is keyed by person type plus identity type and number, not by a fixed document
    ''' kind. It returns a table rather than a single entity, so callers check its row count.
    ''' </summary>
    Public Shared Function Obtener_Persona_X_DNI(ByVal Tipo_Persona As Integer, ByVal Tipo_Identidad As String, ByVal Numero_Identidad As String) As DataTable
        Return Persona_DAO.Obtener_Persona_X_DNI(Tipo_Persona, Tipo_Identidad, Numero_Identidad)
    End Function

    ''' <summary>
    ''' flag_vacio is optional. Callers that omit it send "S" to the DAO, so only callers wanting a
    ''' different value need to pass it.
    ''' </summary>
    Public Shared Function Listar_Todos_Contactos(ByVal IdPersona As Integer, ByVal filtro As String, Optional ByVal flag_vacio As String = "S") As DataTable
        Return Persona_DAO.Listar_Todos_Contactos(IdPersona, filtro, flag_vacio)
    End Function

    ''' <summary>
    ''' This returns a clienteVendedoresBE object rather than a DataTable, unlike the neighbouring
    ''' listings.
    ''' </summary>
    Public Shared Function Listar_Todos_ClienteVendedores(ByVal IdPersona As Integer) As clienteVendedoresBE
        Return Persona_DAO.Listar_Todos_ClienteVendedores(IdPersona)
    End Function

    Public Shared Function Listar_Todos_Cuentas_Bancos(ByVal IdPersona As Integer, ByVal filtro As String) As DataTable
        Return Persona_DAO.Listar_Todos_Cuentas_Bancos(IdPersona, filtro)
    End Function

    ''' <summary>
    ''' Funcion que obtiene el listado de personas de un determinado
    ''' tipo [Cliente / Proveedor / Trabajador]
    ''' </summary>
    ''' <param name="filtro">recibe el tipo de persona y el filtro</param>
    Public Shared Function ListarDatosComplementarios(ByVal filtro As String) As DataTable
        Return Persona_DAO.ListarDatosComplementarios(filtro)
    End Function

    ''' <summary>
    ''' The import of Persona_BE lets its nested TrabajadorBE be named without the prefix, as here.
    ''' The next two methods spell out Persona_BE.TrabajadorBE, and both forms name the same type.
    ''' </summary>
    Public Shared Function ObtenerDatosComplementarios(ByVal idPersona As Integer) As TrabajadorBE
        Return Persona_DAO.ObtenerDatosComplementarios(idPersona)
    End Function
    ''' <summary>
    ''' This and ActualizaDatosComplementarios write the same TrabajadorBE shape that
    ''' ObtenerDatosComplementarios reads. Each returns the DAO's Boolean unchanged.
    ''' </summary>
    Public Shared Function NuevoDatosComplementarios(ByVal BE As Persona_BE.TrabajadorBE) As Boolean
        Return Persona_DAO.NuevoDatosComplementarios(BE)
    End Function

    Public Shared Function ActualizaDatosComplementarios(ByVal BE As Persona_BE.TrabajadorBE) As Boolean
        Return Persona_DAO.ActualizaDatosComplementarios(BE)
    End Function


    '_____________________________________________________________________
    'TRANSACCION DE MANTENIMIENTOS DE TABLAS

    'CONTAR_REGISTRO
    Public Shared Function Contar_Registro(ByVal IdPersona As Integer, ByVal Tipo_Persona As Integer) As Integer
        ' Returns the DAO's count for an id and person type. Nothing here turns it into a yes/no
        ' answer, so callers compare it with zero themselves.
        Return Persona_DAO.Contar_Registro(IdPersona, Tipo_Persona)
    End Function

    Public Shared Function Contar_Registro_Cuentas_Bancos(ByVal IdPersona As Integer, ByVal Filtro As String) As Integer
        Return Persona_DAO.Contar_Registro_Cuentas_Bancos(IdPersona, Filtro)
    End Function

    'NUEVO    
    Public Shared Function Nuevo(ByVal BE As Persona_BE, ByVal Tipo_Persona As Integer) As Integer
        ' Unlike Actualiza, which returns Boolean, this returns an Integer from the DAO.
        ' Tipo_Persona is sent alongside the entity, so one Persona_BE shape serves every person
        ' type.
        Return Persona_DAO.Nuevo(BE, Tipo_Persona)
    End Function

    Public Shared Function traerCanalCliente(ByVal IdPersona As Integer) As ClienteCanalVenta
        Return Persona_DAO.traerCanalCliente(IdPersona)
    End Function

    'OBTENER
    Public Shared Function Obtener(ByVal IdPersona As Integer) As Persona_BE
        Return Persona_DAO.Obtener(IdPersona)
    End Function

    'Listar todos
    Public Shared Function ListarTodosLight() As DataTable
        ' Takes no filter or type, so the whole set the DAO returns comes back in one table; the
        ' proveedores variant below works the same way.
        Return Persona_DAO.ListarTodosLight()
    End Function

    'Listar todos proveedores
    Public Shared Function ListarTodosProveedoresLight() As DataTable
        Return Persona_DAO.ListarTodosProveedoresLight()
    End Function

    'OBTENER PROVEEDOR
    Public Shared Function Obtener_Proveedor(ByVal IdPersona As Integer) As ProveedorBE
        Return Persona_DAO.Obtener_Proveedor(IdPersona)
    End Function

    Public Shared Function Obtener_Locales(ByVal IdPersona As Integer) As DataTable
        Return Persona_DAO.Obtener_Locales(IdPersona)
    End Function

    'OBTENER AFILIADO
    Public Shared Function Obtener_Afiliado(ByVal IdPersona As Integer) As AfiliadoBE
        Return Persona_DAO.Obtener_Afiliado(IdPersona)
    End Function

    'OBTENER LEGAL
    Public Shared Function Obtener_Legal(ByVal IdPersona As Integer) As LegalBE
        Return Persona_DAO.Obtener_Legal(IdPersona)
    End Function


#End Region

#Region "FUNCIONES PARA REGISTRAR ASISTENCIA"
    ''' <summary>
    ''' Attendance registration relies on three calls: clock text by clock id, the date from
    ''' Obtener_FechaRegAsistencia, and NuevoRegAsistencia to write an IngresoSalidaTrabajador_BE.
    ''' This class does not sequence them, so the caller supplies the order.
    ''' </summary>
    Public Shared Function Obtener_RelojPorId(ByVal IdReloj As Integer) As String
        Return Persona_DAO.Obtener_RelojPorId(IdReloj)
    End Function


    ''' <summary>
    ''' The date comes from the DAO call, not from the clock of the machine running this code.
    ''' </summary>
    Public Shared Function Obtener_FechaRegAsistencia() As Date
        Return Persona_DAO.Obtener_FechaRegAsistencia()
    End Function
    Public Shared Function NuevoRegAsistencia(ByVal BE As IngresoSalidaTrabajador_BE) As Boolean
        Return Persona_DAO.NuevoRegAsistencia(BE)
    End Function

#End Region


    'OBTENER ID
    Public Shared Function Obtener_IdPersona(ByVal Tipo_Persona As Integer, _
                                                  ByVal Flag_Multiple As String, _
                                                  ByVal Tipo_Identidad As String, _
                                                  ByVal Numero_Identidad As String) As Integer
        ' Resolves an Integer id from four values, forwarded in the order received. Since two of
        ' them are strings, swapping Tipo_Identidad and Numero_Identidad still compiles but
        ' queries the wrong record.
        Return Persona_DAO.Obtener_IdPersona(Tipo_Persona, Flag_Multiple, Tipo_Identidad, Numero_Identidad)
    End Function

    'OBTENER VARIABLE
    Public Shared Function Obtener_Variable(ByVal IdPersona As Integer, _
                                            ByVal Filtro As String, _
                                            Optional ByVal numero_identidad As String = "") As String
        ' Returns a String whatever field Filtro selects, so numeric values arrive as text.
        ' numero_identidad is optional, and when it is omitted its default is forwarded.
        Return Persona_DAO.Obtener_Variable(IdPersona, Filtro, numero_identidad)
    End Function

    'ACTUALIZA
    Public Shared Function Actualiza(ByVal BE As Persona_BE, _
                                     ByVal Tipo_Persona As Integer) As Boolean
        Return Persona_DAO.Actualiza(BE, Tipo_Persona)
    End Function

    ''' <summary>
    ''' Takes the same arguments as Actualiza but calls a separate DAO method. Choosing one or the
    ''' other decides which DAO update runs.
    ''' </summary>
    Public Shared Function Actualiza_HD(ByVal BE As Persona_BE, _
                                     ByVal Tipo_Persona As Integer) As Boolean
        Return Persona_DAO.Actualiza_HD(BE, Tipo_Persona)
    End Function


    ''' <summary>
    ''' Only the DAO's Boolean for the number is returned. No format check happens in this method.
    ''' </summary>
    Public Shared Function Verifica_RUC(ByVal Numero_Identidad As String) As Boolean
        Return Persona_DAO.Verifica_RUC(Numero_Identidad)
    End Function


    ''' <summary>
    ''' This and the next two traer methods declare no return type, so they return Object, and
    ''' callers cast the result to what Persona_DAO returns.
    ''' </summary>
    Public Shared Function traerReferenciasPorPersona(ByVal idPersona As Integer)
        Return Persona_DAO.traerReferenciasPorPersona(idPersona)
    End Function
    Public Shared Function traerDistribucionPorPersona(ByVal idPersona As Integer)
        Return Persona_DAO.traerDistribucionPorPersona(idPersona)
    End Function
    Public Shared Function traerCreditoPorPersona(ByVal idPersona As Integer)
        Return Persona_DAO.traerCreditoPorPersona(idPersona)
    End Function
    ''' <summary>
    ''' This and buscarPersonaEnAlmacen return the DAO's text for a person id. They can be called
    ''' before anular to see where a person appears, but anular does not call them itself.
    ''' </summary>
    Public Shared Function buscarPersonaEnDocumentos(ByVal idPersona As Integer) As String
        Return Persona_DAO.buscarPersonaEnDocumentos(idPersona)
    End Function
    Public Shared Function buscarPersonaEnAlmacen(ByVal idPersona As Integer) As String
        Return Persona_DAO.buscarPersonaEnAlmacen(idPersona)
    End Function
    ''' <summary>
    ''' idpersona has no declared type, so it is an Object and any value reaches Persona_DAO.anular
    ''' as is, while the other methods take Integer ids.
    ''' </summary>
    Public Shared Function anular(ByVal idpersona) As Boolean
        Return Persona_DAO.anular(idpersona)
    End Function
    
    ''' <summary>
    ''' Same pattern as the two searches above, against a further DAO query.
    ''' </summary>
    Public Shared Function buscarPersonaEnDocumentosInventarios(ByVal idPersona As Integer) As String
        Return Persona_DAO.buscarPersonaEnDocumentosInventarios(idPersona)
    End Function

#End Region


    Public Shared Function traerLocales(ByVal IdPersona As Integer) As DataTable
        Return Persona_DAO.traerLocales(IdPersona)
    End Function

    Public Shared Function traerPersonasVinculadas() As DataTable
        Return Persona_DAO.traerPersonasVinculadas
    End Function

    ''' <summary>
    ''' This and the three methods below each take a single filter string and differ only in which
    ''' DAO query runs.
    ''' </summary>
    Public Shared Function listaRegAsistencia(ByVal filtro As String) As DataTable
        Return Persona_DAO.listaRegAsistencia(filtro)
    End Function

    Public Shared Function listaRegAsistenciaSedeCentral(ByVal filtro As String) As DataTable
        Return Persona_DAO.listaRegAsistenciaSedeCentral(filtro)
    End Function

    Public Shared Function listaRegAsistenciaDia(ByVal filtro As String) As DataTable
        Return Persona_DAO.listaRegAsistenciaDia(filtro)
    End Function

    Public Shared Function listaRegAsistenciaDiaSucursal(ByVal filtro As String) As DataTable
        Return Persona_DAO.listaRegAsistenciaDiaSucursal(filtro)
    End Function

    Public Shared Function Obtener_Persona(ByVal idPersona As Integer) As String
        Return Persona_DAO.Obtener_Persona(idPersona)
    End Function

    Public Shared Function ListarAsignacionHorario() As DataTable
        Return Persona_DAO.ListarAsignacionHorario
    End Function

    'Nuevo horario empleados
    Public Shared Function Nuevo_Personas_Horarios(ByVal BE As personas_horarios) As Boolean
        ' Schedule rows are identified by a person id and a schedule code together.
        ' Eliminar_Personas_Horarios and traerPersonas_Horarios take both values, while insert,
        ' update and key listing take a whole personas_horarios entity.
        Return Persona_DAO.Nuevo_Personas_Horarios(BE)
    End Function

    'Actualiza Horario
    Public Shared Function Actualiza_Personas_Horarios(ByVal BE As personas_horarios) As Boolean
        Return Persona_DAO.Actualiza_Personas_Horarios(BE)
    End Function

    'Listar por Key
    Public Shared Function Listar_Personas_Horarios_X_Key(ByVal BE As personas_horarios) As DataTable
        Return Persona_DAO.Listar_Personas_Horarios_X_Key(BE)
    End Function

    'Eliminar Horario
    Public Shared Function Eliminar_Personas_Horarios(ByVal idpersona As Integer, codigoHorario As Integer) As Boolean
        ' Both keys are needed; passing only the person id is not possible, so one call removes at
        ' most what that pair identifies in the DAO.
        Return Persona_DAO.Eliminar_Personas_Horarios(idpersona, codigoHorario)
    End Function

    'Traer opcional por ID
    Public Shared Function traerPersonas_Horarios(ByVal idpersona As Integer, codigoHorario As Integer) As personas_horarios
        Return Persona_DAO.traerPersonas_Horarios(idpersona, codigoHorario)
    End Function

    'Proceso para reingresar personas por renovacion
    Public Shared Function ProcesoPersonasRs(ByVal BE As Persona_BE, ByVal Tipo_Persona As Integer, ByVal Cadena As String) As Integer
        ' Takes the person, its type and the extra Cadena string together and returns the DAO's
        ' Integer. Nothing here splits or checks Cadena.
        Return Persona_DAO.ProcesoPersonasRs(BE, Tipo_Persona, Cadena)
    End Function

    Public Shared Function ListarRsCampania(ByVal filtro As String) As DataTable
        Return Persona_DAO.ListarRsCampania(filtro)
    End Function

    'obtener campaña
    Public Function traerRsCampaniaPorID(ByVal id As Integer) As RsCampaniaBE
        ' Unlike its neighbours, this is not Shared, so callers need a Persona_BL instance even
        ' though the class keeps no state, for example New Persona_BL().traerRsCampaniaPorID(5).
        Return Persona_DAO.traerRsCampaniaPorID(id)
    End Function

    'Nueva campaña
    Public Shared Function nuevoRsCampania(ByVal BE As RsCampaniaBE) As Integer
        ' Returns an Integer from the DAO, while actualizarRsCampania returns a Boolean.
        Return Persona_DAO.nuevoRsCampania(BE)
    End Function

    'actualiza campaña
    Public Shared Function actualizarRsCampania(ByVal BE As RsCampaniaBE) As Boolean
        Return Persona_DAO.actualizarRsCampania(BE)
    End Function

    ''' <summary>
    ''' Both date bounds go to the DAO as given. This method does not check that fechaInicio comes
    ''' before fechaFin.
    ''' </summary>
    Public Shared Function ListarRsPersona(fechaInicio As Date, fechaFin As Date, ByVal filtro As String) As DataTable
        Return Persona_DAO.ListarRsPersona(fechaInicio, fechaFin, filtro)
    End Function

    'obtener historico de renovacion
    Public Function traerRsPersonaPorID(ByVal id As String) As RsBE
        ' Also an instance method. Its id is a String, while traerRsCampaniaPorID takes an
        ' Integer.
        Return Persona_DAO.traerRsPersonaPorID(id)
    End Function

    'actualiza renovacion
    Public Shared Function actualizarRsPersona(ByVal BE As RsBE) As Boolean
        Return Persona_DAO.actualizarRsPersona(BE)
    End Function

    ''' <summary>
    ''' Takes the row ID together with CODIGO_USUARIO and forwards both unchanged.
    ''' </summary>
    Public Shared Function Eliminar_Horario_Trabajador(ByVal ID As Integer, ByVal CODIGO_USUARIO As String) As Boolean
        Return Persona_DAO.Eliminar_Horario_Trabajador(ID, CODIGO_USUARIO)
    End Function

    ''' <summary>
    ''' The four location levels are strings forwarded in country, department, province, district
    ''' order. Passing them in another order still compiles but queries a different place.
    ''' </summary>
    Public Shared Function GetUbigeo(ByVal pais As String, ByVal departamento As String, ByVal provincia As String, ByVal distrito As String) As DataTable
        Return Persona_DAO.GetUbigeo(pais, departamento, provincia, distrito)
    End Function
    
End Class
