' Exposes a set of parameterless Shared functions, each forwarding to an Actualizar_BD_DAO member
' and returning that member's Boolean unchanged. In all but one case the DAO member has the same
' name. No method here holds state, checks anything, catches exceptions or calls another method of
' this class, so every result, including any exception, comes straight from the DAO call. The
' calls have no fixed order: callers choose which ones to run and in what order, and whether a
' False should stop them. The Tabla_Add, Campo_Add, Campo_Update and Registro_Update name families
' are all treated the same way.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Partial Public Class Actualizar_BD_BL

    ''' <summary>
    ''' Every function below follows this pattern. It makes one DAO call with no arguments and
    ''' returns the Boolean as is, without logging it, retrying or converting it, so True and False
    ''' reach the caller exactly as the DAO produced them.
    ''' </summary>
    Public Shared Function Tabla_Add_Voucher_Egreso_Cabecera() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_Voucher_Egreso_Cabecera()
    End Function

    ''' <summary>
    ''' The three forwarders that follow each make a separate DAO call. Each returns its own
    ''' Boolean, so the caller sees every outcome on its own and must decide whether one failing
    ''' should skip the rest.
    ''' </summary>
    Public Shared Function Campo_Add_Glosa_Documentos_Recepcion_Programacion() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Glosa_Documentos_Recepcion_Programacion()
    End Function

    Public Shared Function Campo_Add_Obs_Aprobado_Documentos_Recepcion_Programacion() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Obs_Aprobado_Documentos_Recepcion_Programacion()
    End Function

    Public Shared Function Campo_Add_Obs_ReEnviado_Documentos_Recepcion_Cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Obs_ReEnviado_Documentos_Recepcion_Cabecera()
    End Function

    ''' <summary>
    ''' M_Partidas is targeted by four separate forwarders: Flag_Obra and IdAuditoria here, and
    ''' Flag_Detraccion and Codigo_Equivalente further down. They are never called together, so each
    ''' must be invoked on its own.
    ''' </summary>
    Public Shared Function Campo_Add_Flag_Obra_M_Partidas() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Flag_Obra_M_Partidas()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Partidas() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_M_Partidas()
    End Function

    Public Shared Function Campo_Add_Glosa_Voucher_Egreso_Cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Glosa_Voucher_Egreso_Cabecera()
    End Function

    Public Shared Function Campo_Add_Nextel_M_Auxiliares() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Nextel_M_Auxiliares()
    End Function

    Public Shared Function Campo_Add_Representante_Legal_M_Auxiliares() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Representante_Legal_M_Auxiliares()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Movimiento_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Movimiento_Provision()
    End Function

    ''' <summary>
    ''' This run of Tabla_Add forwarders behaves like the Campo_Add ones. Being Shared, none of them
    ''' needs an instance of Actualizar_BD_BL, and running two of them in one session depends only
    ''' on what each DAO call does.
    ''' </summary>
    Public Shared Function Tabla_Add_M_Marcas_Modelo() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_M_Marcas_Modelo()
    End Function

    Public Shared Function Tabla_Add_M_Colores() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_M_Colores()
    End Function

    Public Shared Function Tabla_Add_Afiliados() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_Afiliados()
    End Function

    Public Shared Function Tabla_Add_Afiliados_Cliente() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_Afiliados_Cliente()
    End Function

    Public Shared Function Tabla_Add_Afiliados_Vehiculos() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_Afiliados_Vehiculos()
    End Function

    Public Shared Function Tabla_Add_M_CajaBanco() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_M_CajaBanco()
    End Function
    ''' <summary>
    ''' Tabla_Add_Matricula_Curso and the two Matricula_Curso Campo_Add forwarders after it are
    ''' independent calls. Nothing here makes the Campo_Add ones wait for the Tabla_Add call to
    ''' return True, so that sequencing belongs to the caller.
    ''' </summary>
    Public Shared Function Tabla_Add_Matricula_Curso() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_Matricula_Curso()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Matricula_Curso() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Matricula_Curso()
    End Function

    Public Shared Function Campo_Add_Codigo_Estado_Matricula_Curso() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Codigo_Estado_Matricula_Curso()
    End Function

    Public Shared Function Tabla_Add_Matricula_Curso_Precio() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_Matricula_Curso_Precio()
    End Function

    ''' <summary>
    ''' From here, IdAuditoria forwarders for Sys_Usuarios, Erp_Grupos, Erp_Programas, Erp_Acceso
    ''' and M_Empresas follow one another. Each one is a separate call with a separate result, and a
    ''' False from one does not stop the next.
    ''' </summary>
    Public Shared Function Campo_Add_IdAuditoria_Sys_Usuarios() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Sys_Usuarios()
    End Function
    Public Shared Function Campo_Add_IdAuditoria_Erp_Grupos() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Erp_Grupos()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Erp_Programas() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Erp_Programas()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Erp_Acceso() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Erp_Acceso()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Empresas() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_M_Empresas()
    End Function

    Public Shared Function Campo_Add_Flag_Utilizar_Cuenta_M_Parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Flag_Utilizar_Cuenta_M_Parametros()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_M_Parametros()
    End Function

    Public Shared Function Tabla_Add_M_Disenos() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_M_Disenos()
    End Function

    Public Shared Function Campo_Add_Flag_Dscto_Precio_Cabecera_Documento_Caja() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Flag_Dscto_Precio_Cabecera_Documento_Caja()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Cabecera_Documento_Separacion() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Cabecera_Documento_Separacion()
    End Function

    Public Shared Function Campo_Add_Codigo_Documento_Movimiento_Documento_Separacion() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Codigo_Documento_Movimiento_Documento_Separacion()
    End Function

    Public Shared Function Campo_Add_Documento_Movimiento_Documento_Separacion() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Documento_Movimiento_Documento_Separacion()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Proforma_Cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Proforma_Cabecera()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Proforma_Proveedor() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Proforma_Proveedor()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Cabecera_Documento_Caja() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Cabecera_Documento_Caja()
    End Function

    Public Shared Function Tabla_Add_M_CUENTA_BANCO() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_M_CUENTA_BANCO()
    End Function

    ''' <summary>
    ''' This uses the Campo_Update prefix instead of Campo_Add but forwards in exactly the same way.
    ''' It sits right after the M_CUENTA_BANCO table forwarder, although neither call depends on the
    ''' other here.
    ''' </summary>
    Public Shared Function Campo_Update_Puerto_Impresion_M_Cuenta_Banco() As Boolean
        Return Actualizar_BD_DAO.Campo_Update_Puerto_Impresion_M_Cuenta_Banco()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Productos() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_M_Productos()
    End Function

    ''' <summary>
    ''' Tabla_Add_M_Personas comes before the IdPersona and Tipo_Persona pairs that follow. Their
    ''' position in the file is the only link between them, so any required order has to be kept by
    ''' the caller.
    ''' </summary>
    Public Shared Function Tabla_Add_M_Personas() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_M_Personas()
    End Function

    ''' <summary>
    ''' From here on, IdPersona and Tipo_Persona forwarders come in pairs, one pair per table name.
    ''' The two halves of a pair are separate calls, so one can return True while the other returns
    ''' False, and this class will not notice.
    ''' </summary>
    Public Shared Function Campo_Add_IdPersona_Cabecera_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdPersona_Cabecera_Provision()
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Cabecera_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Cabecera_Provision()
    End Function

    Public Shared Function Campo_Add_IdPersona_Detalle_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdPersona_Detalle_Provision()
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Detalle_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Detalle_Provision()
    End Function

    Public Shared Function Campo_Add_IdPersona_Documentos_Recepcion_Cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdPersona_Documentos_Recepcion_Cabecera()
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Documentos_Recepcion_Cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Documentos_Recepcion_Cabecera()
    End Function

    Public Shared Function Campo_Add_IdPersona_Detalle_chequera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdPersona_Detalle_chequera()
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Detalle_chequera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Detalle_chequera()
    End Function

    Public Shared Function Campo_Add_IdPersona_Detalle_chequera_Item() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdPersona_Detalle_chequera_Item()
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Detalle_chequera_Item() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Detalle_chequera_Item()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Area_Trabajo() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Area_Trabajo()
    End Function
    ''' <summary>
    ''' Campo_Add_Codigo_Moneda_Movimiento_Provision sits between unrelated forwarders. Each call
    ''' stands alone, so moving a declaration within the class does not change behaviour.
    ''' </summary>
    Public Shared Function Campo_Add_Codigo_Moneda_Movimiento_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Codigo_Moneda_Movimiento_Provision()
    End Function

    Public Shared Function Campo_Add_IdPersona_Cabecera_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdPersona_Cabecera_Kardex()
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Cabecera_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Cabecera_Kardex()
    End Function

    Public Shared Function Campo_Add_IdPersona_Detalle_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdPersona_Detalle_Kardex()
    End Function
    Public Shared Function Campo_Add_Tipo_Persona_Detalle_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Detalle_Kardex()
    End Function
    Public Shared Function Campo_Add_IdAuditoria_Cabecera_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Cabecera_Kardex()
    End Function

    ''' <summary>
    ''' Registro_Update_M_Ubicacion_Geografica_1 and _2, and _3 and _4 further down, are four
    ''' distinct DAO calls picked only by their numeric suffix. This class does not run them in
    ''' numeric order or as a group.
    ''' </summary>
    Public Shared Function Registro_Update_M_Ubicacion_Geografica_1() As Boolean
        Return Actualizar_BD_DAO.Registro_Update_M_Ubicacion_Geografica_1()
    End Function
    Public Shared Function Registro_Update_M_Ubicacion_Geografica_2() As Boolean
        Return Actualizar_BD_DAO.Registro_Update_M_Ubicacion_Geografica_2()
    End Function

    Public Shared Function Campo_Add_Flag_Cancelado_Detraccion_Cabecera_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Flag_Cancelado_Detraccion_Cabecera_Provision()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Documentos() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Documentos()
    End Function

    ''' <summary>
    ''' The Detallle spelling, here and in similar names below, appears identically on both sides of
    ''' the call. Renaming the public function therefore also means checking the DAO member it
    ''' reaches.
    ''' </summary>
    Public Shared Function Campo_Add_Cantidad_Atendida_Orden_Compra_Detallle_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Cantidad_Atendida_Orden_Compra_Detallle_Kardex()
    End Function

    Public Shared Function Campo_Add_DTC_Detallle_Chequera_Item() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_DTC_Detallle_Chequera_Item()
    End Function

    ''' <summary>
    ''' The Movimiento_Cuenta_Banco forwarders below target both that name and its _Detalle
    ''' counterpart. Each Boolean comes back separately, so a caller combining them has to AND the
    ''' results itself.
    ''' </summary>
    Public Shared Function Campo_Add_IdPersona_Movimiento_Cuenta_Banco() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdPersona_Movimiento_Cuenta_Banco()
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Movimiento_Cuenta_Banco() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Movimiento_Cuenta_Banco()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Movimiento_Cuenta_Banco() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Movimiento_Cuenta_Banco()
    End Function

    Public Shared Function Campo_Add_IdPersona_Movimiento_Cuenta_Banco_Detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdPersona_Movimiento_Cuenta_Banco_Detalle()
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Movimiento_Cuenta_Banco_Detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Movimiento_Cuenta_Banco_Detalle()
    End Function

    Public Shared Function Campo_Add_Codigo_Concepto_Movimiento_Cuenta_Banco_Detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Codigo_Concepto_Movimiento_Cuenta_Banco_Detalle()
    End Function

    Public Shared Function Campo_Add_Partida_Movimiento_Cuenta_Banco_Detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Partida_Movimiento_Cuenta_Banco_Detalle()
    End Function

    Public Shared Function Campo_Add_IdProyecto_Movimiento_Cuenta_Banco() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdProyecto_Movimiento_Cuenta_Banco()
    End Function

    Public Shared Function Campo_Add_IdPersona_Transferencia_Banco() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdPersona_Transferencia_Banco()
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Transferencia_Banco() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Transferencia_Banco()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Transferencia_Banco() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Transferencia_Banco()
    End Function
    Public Shared Function Campo_Add_Cantidad_Atendida_Requerimiento_Detallle_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Cantidad_Atendida_Requerimiento_Detallle_Kardex()
    End Function
    Public Shared Function Campo_Add_IdRequerimiento_Detallle_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdRequerimiento_Detallle_Kardex()
    End Function
    ''' <summary>
    ''' Campo_Update_Programa_Erp_Programas forwards like the rest. Its result says nothing about
    ''' the earlier Campo_Add_IdAuditoria_Erp_Programas call, since each forwarder returns only its
    ''' own DAO result.
    ''' </summary>
    Public Shared Function Campo_Update_Programa_Erp_Programas() As Boolean
        Return Actualizar_BD_DAO.Campo_Update_Programa_Erp_Programas()
    End Function

    Public Shared Function Campo_Add_Flag_Recepcionado_Cabecera_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Flag_Recepcionado_Cabecera_Kardex()
    End Function

    Public Shared Function Campo_Add_Obs_Recepcionado_Cabecera_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Obs_Recepcionado_Cabecera_Kardex()
    End Function

    ''' <summary>
    ''' Numbering picks up again at _3 and _4, away from _1 and _2. Only declaration order links the
    ''' four, so a caller running them must call each one explicitly.
    ''' </summary>
    Public Shared Function Registro_Update_M_Ubicacion_Geografica_3() As Boolean
        Return Actualizar_BD_DAO.Registro_Update_M_Ubicacion_Geografica_3()
    End Function
    Public Shared Function Registro_Update_M_Ubicacion_Geografica_4() As Boolean
        Return Actualizar_BD_DAO.Registro_Update_M_Ubicacion_Geografica_4()
    End Function

    ''' <summary>
    ''' A block of Tabla_Add forwarders for Empresas, Almacenes, Almacenes_Movimientos,
    ''' M_Tipo_Producto and Productos begins here. Each call stands alone and returns its own flag.
    ''' </summary>
    Public Shared Function Tabla_Add_Empresas() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_Empresas()
    End Function
    Public Shared Function Tabla_Add_Almacenes() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_Almacenes()
    End Function

    Public Shared Function Tabla_Add_Almacenes_Movimientos() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_Almacenes_Movimientos()
    End Function

    Public Shared Function Tabla_Add_M_Tipo_Producto() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_M_Tipo_Producto()
    End Function
    Public Shared Function Tabla_Add_Productos() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_Productos()
    End Function
    Public Shared Function Campo_Add_Codigo_Producto_Productos() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Codigo_Producto_Productos()
    End Function

    ''' <summary>
    ''' Three Compras_Solicitud table forwarders (Cabecera, Detalle, Detalle_Distribucion) come
    ''' before several Campo_Add forwarders on the same names. None of these calls checks the
    ''' outcome of another.
    ''' </summary>
    Public Shared Function Tabla_Add_Compras_Solicitud_Cabecera() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_Compras_Solicitud_Cabecera()
    End Function

    Public Shared Function Tabla_Add_Compras_Solicitud_Detalle() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_Compras_Solicitud_Detalle()
    End Function
    Public Shared Function Tabla_Add_Compras_Solicitud_Detalle_Distribucion() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_Compras_Solicitud_Detalle_Distribucion()
    End Function
    Public Shared Function Campo_Add_Obs_Aprobado_Compras_Solicitud_Cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Obs_Aprobado_Compras_Solicitud_Cabecera()
    End Function
    Public Shared Function Campo_Add_Flag_Rechazado_Compras_Solicitud_Cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Flag_Rechazado_Compras_Solicitud_Cabecera()
    End Function
    Public Shared Function Campo_Add_Obs_Rechazado_Compras_Solicitud_Cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Obs_Rechazado_Compras_Solicitud_Cabecera()
    End Function
    Public Shared Function Campo_Add_Flag_Recepcionado_Compras_Solicitud_Cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Flag_Recepcionado_Compras_Solicitud_Cabecera()
    End Function
    Public Shared Function Campo_Add_Obs_Recepcionado_Compras_Solicitud_Cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Obs_Recepcionado_Compras_Solicitud_Cabecera()
    End Function
    Public Shared Function Campo_Add_Obs_ReEnviado_Compras_Solicitud_Cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Obs_ReEnviado_Compras_Solicitud_Cabecera()
    End Function
    Public Shared Function Campo_Add_Tipo_Persona_Compras_Solicitud_Cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Compras_Solicitud_Cabecera()
    End Function
    Public Shared Function Campo_Add_Cantidad_Atendida_Compras_Solicitud_Detalle() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Cantidad_Atendida_Compras_Solicitud_Detalle()
    End Function
    ''' <summary>
    ''' The Kardex forwarders that follow add Id columns to Cabecera_Kardex and Detalle_Kardex
    ''' names. Each pair of calls stays independent, in line with the class-wide rule.
    ''' </summary>
    Public Shared Function Campo_Add_IdKardex_Cabecera_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdKardex_Cabecera_Kardex()
    End Function
    Public Shared Function Campo_Add_IdEmpresa_Cabecera_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdEmpresa_Cabecera_Kardex()
    End Function
    Public Shared Function Campo_Add_IdAlmacen_Cabecera_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAlmacen_Cabecera_Kardex()
    End Function
    Public Shared Function Campo_Add_IdMovimiento_Cabecera_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdMovimiento_Cabecera_Kardex()
    End Function
    Public Shared Function Campo_Add_IdMovimiento_Detalle_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdMovimiento_Detalle_Kardex()
    End Function
    Public Shared Function Campo_Add_IdOrden_Detalle_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdOrden_Detalle_Kardex()
    End Function
    Public Shared Function Campo_Add_Partida_Detalle_Kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Partida_Detalle_Kardex()
    End Function
    Public Shared Function Campo_Add_IdKardex_Detalle_Kardex() As Boolean
        ' The DAO member is written with a lowercase detalle, but Visual Basic names are
        ' case-insensitive. Both spellings resolve to the same member, so this still calls the
        ' Campo_Add_IdKardex_Detalle_Kardex counterpart.
        Return Actualizar_BD_DAO.Campo_Add_IdKardex_detalle_Kardex()
    End Function

    Public Shared Function Tabla_Add_Almacenes_Saldos() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_Almacenes_Saldos()
    End Function
    ''' <summary>
    ''' This is the one forwarder whose DAO target has a different name, actualiza_kardex. Anyone
    ''' searching Actualizar_BD_DAO for the public name will not find it, and a rename on either
    ''' side must be matched here by hand.
    ''' </summary>
    Public Shared Function actualizaColumnaIdKardex_Detalle_Kardex() As Boolean
        Return Actualizar_BD_DAO.actualiza_kardex()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_CajaBanco() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_M_CajaBanco()
    End Function

    Public Shared Function Campo_Add_Flag_NoIGV_Cabecera_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Flag_NoIGV_Cabecera_Provision()
    End Function


    ''' <summary>
    ''' Proyectos gets three forwarders here (IdAuditoria, IdEmpresa, Codigo_Estado) and a fourth
    ''' further down (Centro_Costo). They are not grouped, so each has to be called on its own.
    ''' </summary>
    Public Shared Function Campo_Add_IdAuditoria_Proyectos() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Proyectos()
    End Function
    Public Shared Function Campo_Add_IdEmpresa_Proyectos() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdEmpresa_Proyectos()
    End Function
    Public Shared Function Campo_Add_Codigo_Estado_Proyectos() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Codigo_Estado_Proyectos()
    End Function
    Public Shared Function Campo_Add_IdEmpresa_Productos() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdEmpresa_Productos()
    End Function
    ''' <summary>
    ''' IdAuditoria forwarders for M_Marcas and the three M_Familia names follow.
    ''' Campo_Add_Abreviado_M_Familia_Categorias then targets Categorias again, as a call separate
    ''' from its IdAuditoria forwarder.
    ''' </summary>
    Public Shared Function Campo_Add_IdAuditoria_M_Marcas() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_M_Marcas()
    End Function
    Public Shared Function Campo_Add_IdAuditoria_M_Familia_Categorias() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_M_Familia_Categorias()
    End Function
    Public Shared Function Campo_Add_IdAuditoria_M_Familia_Lineas() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_M_Familia_Lineas()
    End Function
    Public Shared Function Campo_Add_IdAuditoria_M_Familia_SubLineas() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_M_Familia_SubLineas()
    End Function
    Public Shared Function Campo_Add_Abreviado_M_Familia_Categorias() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Abreviado_M_Familia_Categorias()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_M_Forma_PagoVenta() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_M_Forma_PagoVenta()
    End Function

    ''' <summary>
    ''' The Documento_Separacion, Documento_Caja and Parametro_PuntoVenta forwarders below are
    ''' unrelated calls as far as this class is concerned. It passes each one through with no shared
    ''' state.
    ''' </summary>
    Public Shared Function Campo_Add_Codigo_Movimiento_Caja_Movimiento_Documento_Separacion() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Codigo_Movimiento_Caja_Movimiento_Documento_Separacion()
    End Function

    Public Shared Function Campo_Add_Codigo_Movimiento_Sep_Cabecera_Documento_Caja() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Codigo_Movimiento_Sep_Cabecera_Documento_Caja()
    End Function

    Public Shared Function Campo_Add_Flag_Venta_Credito_Cabecera_Documento_Caja() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Flag_Venta_Credito_Cabecera_Documento_Caja()
    End Function

    Public Shared Function Campo_Add_Codigo_Adelanto_Separacion_M_Parametro_PuntoVenta() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Codigo_Adelanto_Separacion_M_Parametro_PuntoVenta()
    End Function

    ''' <summary>
    ''' Campo_Add_Actualizacion_Sys_Credencial forwards like the others. It has no arguments, so
    ''' whatever it changes is decided entirely inside the DAO member.
    ''' </summary>
    Public Shared Function Campo_Add_Actualizacion_Sys_Credencial() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Actualizacion_Sys_Credencial()
    End Function


    ''' <summary>
    ''' The Cabecera_Documento, Detalle_Documento and Movimiento_Documento forwarders that start
    ''' here come in no enforced order. IdTransaccion, for example, is added to each name by its own
    ''' call.
    ''' </summary>
    Public Shared Function Campo_Add_IdPersona_Cabecera_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdPersona_Cabecera_Documento()
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Cabecera_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Cabecera_Documento()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Cabecera_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Cabecera_Documento()
    End Function

    Public Shared Function Campo_Add_IdEmpresa_Cabecera_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdEmpresa_Cabecera_Documento()
    End Function

    Public Shared Function Campo_Add_IdTransaccion_Cabecera_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdTransaccion_Cabecera_Documento()
    End Function

    Public Shared Function Campo_Add_IdTransaccion_Detalle_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdTransaccion_Detalle_Documento()
    End Function

    Public Shared Function Campo_Add_IdTransaccion_Movimiento_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdTransaccion_Movimiento_Documento()
    End Function

    Public Shared Function Campo_Add_IdAuditoria_Movimiento_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAuditoria_Movimiento_Documento()
    End Function

    ''' <summary>
    ''' Anio_Afiliado, Mes_Afiliado and Placa_Afiliado target Detalle_Documento through three
    ''' separate calls. A caller needing all three must check three Booleans.
    ''' </summary>
    Public Shared Function Campo_Add_Anio_Afiliado_Detalle_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Anio_Afiliado_Detalle_Documento()
    End Function

    Public Shared Function Campo_Add_Mes_Afiliado_Detalle_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Mes_Afiliado_Detalle_Documento()
    End Function

    Public Shared Function Campo_Add_Placa_Afiliado_Detalle_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Placa_Afiliado_Detalle_Documento()
    End Function

    Public Shared Function Campo_Add_IdAlmacen_Detalle_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdAlmacen_Detalle_Documento()
    End Function

    Public Shared Function Campo_Add_IdTransaccion_Origen_Cabecera_Documento() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdTransaccion_Origen_Cabecera_Documento()
    End Function

    ''' <summary>
    ''' Flag_Detraccion, Centro_Costo and Codigo_Equivalente return to names already targeted
    ''' earlier (M_Partidas, Proyectos). They still do nothing beyond their own DAO call.
    ''' </summary>
    Public Shared Function Campo_Add_Flag_Detraccion_M_Partidas() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Flag_Detraccion_M_Partidas()
    End Function

    Public Shared Function Campo_Add_Centro_Costo_Proyectos() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Centro_Costo_Proyectos()
    End Function

    Public Shared Function Campo_Add_Codigo_Equivalente_M_Partidas() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Codigo_Equivalente_M_Partidas()
    End Function

    ''' <summary>
    ''' The IdProvision group across Cabecera, Detalle and Movimiento_Provision and
    ''' Detalle_chequera_Item forwards one call per name, with no link between the results.
    ''' </summary>
    Public Shared Function Campo_Add_IdEmpresa_Cabecera_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdEmpresa_Cabecera_Provision()
    End Function

    Public Shared Function Campo_Add_IdProvision_Cabecera_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdProvision_Cabecera_Provision()
    End Function

    ''' <summary>
    ''' IdProsision is spelled the same way in the public name and the DAO member. A rename has to
    ''' change both together, or the call will not compile.
    ''' </summary>
    Public Shared Function Campo_Add_IdProsision_Documentos_Recepcion_Cabecera() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdProsision_Documentos_Recepcion_Cabecera()
    End Function

    Public Shared Function Campo_Add_IdProvision_Ref_Cabecera_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdProvision_Ref_Cabecera_Provision()
    End Function

    Public Shared Function Campo_Add_IdProvision_Detalle_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdProvision_Detalle_Provision()
    End Function

    Public Shared Function Campo_Add_IdProvision_Movimiento_Provision() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdProvision_Movimiento_Provision()
    End Function

    Public Shared Function Campo_Add_IdProvision_Detalle_chequera_Item() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdProvision_Detalle_chequera_Item()
    End Function

    ''' <summary>
    ''' The final pair adds IdPersona and Tipo_Persona for Cabecera_Compensaciones. These two calls
    ''' are separate, like every other pair in this class.
    ''' </summary>
    Public Shared Function Campo_Add_IdPersona_Cabecera_Compensaciones() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_IdPersona_Cabecera_Compensaciones()
    End Function

    Public Shared Function Campo_Add_Tipo_Persona_Cabecera_Compensaciones() As Boolean
        Return Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Cabecera_Compensaciones()
    End Function

End Class
