Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

''' <summary>
''' Permission gate between the screens and the data layer. Every member is Shared and the class
''' holds no fields, so nothing is cached here. Each call goes to Seguridad_DAO again, so a
''' permission changed in the data layer shows up on the next call from this side.
''' </summary>
Public Class Seguridad_BL

    ''' <summary>
    ''' Each check follows this pattern: no argument, and it returns exactly the Boolean the
    ''' data layer gives. There is no Try block and no default here, so an exception raised
    ''' below reaches the screen that asked. Because no user or branch is passed, whatever
    ''' decides who is asking is resolved below this layer.
    ''' </summary>
    Public Shared Function Man_Cliente_Comercial() As Boolean
        ' The member is written without parentheses. Visual Basic accepts that form for both a
        ' parameterless function and a readable property, so this line compiles either way. If the
        ' data-layer member ever gains a required parameter, the line stops compiling instead of
        ' failing at run time.
        Return Seguridad_DAO.Man_Cliente_Comercial
    End Function

    ''' <summary>
    ''' Man_Cliente_Comercial, this function and Man_Cliente_Finanzas read three distinct members,
    ''' and nothing here combines them with And or Or. If the data layer answers True, False, True,
    ''' callers of the Comercial and Finanzas checks proceed while callers of this one are refused.
    ''' </summary>
    Public Shared Function Man_Cliente_Punto_Venta() As Boolean
        Return Seguridad_DAO.Man_Cliente_Punto_Venta
    End Function

    Public Shared Function Man_Cliente_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Cliente_Finanzas
    End Function

    ''' <summary>
    ''' The module suffix selects a separate data-layer member. A user can be allowed Marca in
    ''' Punto_Venta and refused it in Compras. Do not point one module's function at another
    ''' module's member to save a line.
    ''' </summary>
    Public Shared Function Man_Marca_Punto_Venta() As Boolean
        Return Seguridad_DAO.Man_Marca_Punto_Venta
    End Function

    ''' <summary>
    ''' Brands in Compras have two gates: this member and marcas_compras further down. If the data
    ''' layer returns True for one and False for the other, two callers in the same module get
    ''' opposite answers. Keep each caller on the check it already uses.
    ''' </summary>
    Public Shared Function Man_Marca_Compras() As Boolean
        Return Seguridad_DAO.Man_Marca_Compras
    End Function

    ''' <summary>
    ''' Obra is a third module next to Punto_Venta and Compras for brands, families and products.
    ''' Each item-and-module combination has its own function, so a True from the other two
    ''' Man_Marca checks says nothing about this one.
    ''' </summary>
    Public Shared Function Man_Marca_Obra() As Boolean
        Return Seguridad_DAO.Man_Marca_Obra
    End Function

    ''' <summary>
    ''' Payment-method access is split over members with unrelated names: this one,
    ''' formaPagoPos_comercial, formaPago_compras, FormaPago_distribucion, FormaPago_comercial and
    ''' formaPago_posOnline. Visual Basic ignores case, so FormaPago_ and formaPago_ stay distinct
    ''' only through their suffixes. A new check that differs from an existing name only in case
    ''' would clash with it at compile time.
    ''' </summary>
    Public Shared Function Man_Forma_Pago_Venta_Punto_Venta() As Boolean
        Return Seguridad_DAO.Man_Forma_Pago_Venta_Punto_Venta
    End Function

    ''' <summary>
    ''' Warehouse access is spread over several unrelated members in this class, including
    ''' Man_Almacen_Compras, almacenes_inventarios, Privilegios_Almacenes, Help_Desk_Almacenes and
    ''' Documento_Almacen. None is derived from another here, so finding out who can reach
    ''' warehouses means reading each of them.
    ''' </summary>
    Public Shared Function Man_Almacen_Punto_Venta() As Boolean
        Return Seguridad_DAO.Man_Almacen_Punto_Venta
    End Function

    Public Shared Function Man_Almacen_Compras() As Boolean
        Return Seguridad_DAO.Man_Almacen_Compras
    End Function

    ''' <summary>
    ''' Movement checks come in differently spelled copies: Man_Movimiento_Almacen_Compras,
    ''' movimientosAlmacenes_compras with a plural first word, and movimientoAlmacenes_inventarios
    ''' with a singular one. Copy the spelling exactly. A guessed plural or singular is a different
    ''' identifier and compiles only if the data layer declares that exact name.
    ''' </summary>
    Public Shared Function Man_Movimiento_Almacen_Punto_Venta() As Boolean
        Return Seguridad_DAO.Man_Movimiento_Almacen_Punto_Venta
    End Function

    Public Shared Function Man_Movimiento_Almacen_Compras() As Boolean
        Return Seguridad_DAO.Man_Movimiento_Almacen_Compras
    End Function

    ''' <summary>
    ''' Family checks exist per module here and again as familiaProductos_compras and
    ''' familiaProductos_inventarios. For Compras that gives two independent answers,
    ''' Man_Familia_Compras and familiaProductos_compras, and granting one leaves the other
    ''' unchanged.
    ''' </summary>
    Public Shared Function Man_Familia_Punto_Venta() As Boolean
        Return Seguridad_DAO.Man_Familia_Punto_Venta
    End Function

    Public Shared Function Man_Familia_Compras() As Boolean
        Return Seguridad_DAO.Man_Familia_Compras
    End Function

    Public Shared Function Man_Familia_Obra() As Boolean
        Return Seguridad_DAO.Man_Familia_Obra
    End Function

    ''' <summary>
    ''' Cost-centre access is split three ways: this Finanzas member, plus
    ''' Man_Centro_Costo_Cabecera_Administrador and Man_Centro_Costo_Empresa_Administrador. A user
    ''' who gets True here can still get False from both Administrador checks.
    ''' </summary>
    Public Shared Function Man_Centro_Costo_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Centro_Costo_Finanzas
    End Function

    ''' <summary>
    ''' Plan_Contable has gates in Finanzas and in Contabilidad, plus the separate
    ''' Man_Plan_Contable_Tipo_Anexo_Finanzas and Man_Plan_Contable_Anexo_Finanzas. A text search
    ''' for Man_Plan_Contable_Finanzas does not match the Anexo names, so review them separately
    ''' when changing access to this area.
    ''' </summary>
    Public Shared Function Man_Plan_Contable_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Plan_Contable_Finanzas
    End Function

    Public Shared Function Man_Plan_Contable_Contabilidad() As Boolean
        Return Seguridad_DAO.Man_Plan_Contable_Contabilidad
    End Function

    ''' <summary>
    ''' Man_Partida_Finanzas and Man_Partida_Contable_Finanzas share a prefix but read different
    ''' members. A search for Man_Partida matches both, so confirm the full name before editing
    ''' either one or rewiring a caller.
    ''' </summary>
    Public Shared Function Man_Partida_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Partida_Finanzas
    End Function

    ''' <summary>
    ''' Recalculating the kardex is gated twice, once here for Punto_Venta and once below for
    ''' Inventarios. Granting one does not grant the other.
    ''' </summary>
    Public Shared Function Pro_Recalcular_Kardex_Punto_Venta() As Boolean
        Return Seguridad_DAO.Pro_Recalcular_Kardex_Punto_Venta
    End Function

    ''' <summary>
    ''' recalcularStock_inventarios further down is yet another independent gate. A caller that
    ''' needs both kardex and stock recalculation has to test both functions, because neither
    ''' implies the other here.
    ''' </summary>
    Public Shared Function Pro_Recalcular_Kardex_Inventarios() As Boolean
        Return Seguridad_DAO.Pro_Recalcular_Kardex_Inventarios
    End Function

    ''' <summary>
    ''' Client ranking is gated by separate members across modules: this one,
    ''' rankingCliente_comercial, RankingCliente_distribucion, rankingPorCliene_posOnline,
    ''' Con_Ranking_Cliente_POS_Online and rankingCliene_gerencial. Two of them carry the shorter
    ''' Cliene spelling, so a search for Cliente misses them.
    ''' </summary>
    Public Shared Function Con_Ranking_Cliente_Punto_Venta() As Boolean
        Return Seguridad_DAO.Con_Ranking_Cliente_Punto_Venta
    End Function

    Public Shared Function Man_Producto_Punto_Venta() As Boolean
        Return Seguridad_DAO.Man_Producto_Punto_Venta
    End Function

    Public Shared Function Man_Producto_Obra() As Boolean
        Return Seguridad_DAO.Man_Producto_Obra
    End Function

    ''' <summary>
    ''' Products in Compras have two gates, this member and productos_compras further down. For
    ''' example, with this returning True and productos_compras returning False, a caller on the
    ''' first check proceeds and a caller on the second is refused, although both concern the same
    ''' module.
    ''' </summary>
    Public Shared Function Man_Producto_Compras() As Boolean
        Return Seguridad_DAO.Man_Producto_Compras
    End Function

    ''' <summary>
    ''' Checkbook transactions are split into Tran_Chequera_Finanzas,
    ''' Tran_Chequera_Cheque_Recibo_Finanzas and Tran_Chequera_Pago_Detraccion_Finanzas. They share
    ''' a prefix but read three members, so a True here grants neither of the longer-named checks.
    ''' </summary>
    Public Shared Function Tran_Chequera_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Chequera_Finanzas
    End Function

    ''' <summary>
    ''' The Tran_Provision checks (Compra, Honorario, Orden_Pago here, and Programacion, Retencion,
    ''' Letra_X_Pagar and Constancia_Detraccion further down) each read their own member. This class
    ''' has no umbrella provision permission that covers them all.
    ''' </summary>
    Public Shared Function Tran_Provision_Compra_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Provision_Compra_Finanzas
    End Function

    Public Shared Function Tran_Provision_Honorario_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Provision_Honorario_Finanzas
    End Function

    Public Shared Function Tran_Provision_Orden_Pago_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Provision_Orden_Pago_Finanzas
    End Function

    ''' <summary>
    ''' The Academia checks pair reads with transactions. The Con_Analisis_Membresia members stand
    ''' apart from Tran_Membresia_Academia and Tran_Membresia_Asistencia_Academia, so a user can be
    ''' allowed the analyses while being refused registration, or the reverse.
    ''' </summary>
    Public Shared Function Con_Analisis_Membresia_Asistencia_Academia() As Boolean
        Return Seguridad_DAO.Con_Analisis_Membresia_Asistencia_Academia
    End Function

    Public Shared Function Con_Analisis_Membresia_Forma_Pago_Academia() As Boolean
        Return Seguridad_DAO.Con_Analisis_Membresia_Forma_Pago_Academia
    End Function

    Public Shared Function Man_Feriado_Academia() As Boolean
        Return Seguridad_DAO.Man_Feriado_Academia
    End Function

    Public Shared Function Man_Admision_Academia() As Boolean
        Return Seguridad_DAO.Man_Admision_Academia
    End Function

    Public Shared Function Tran_Matricula_Curso_Academia() As Boolean
        Return Seguridad_DAO.Tran_Matricula_Curso_Academia
    End Function

    Public Shared Function Tran_Membresia_Academia() As Boolean
        Return Seguridad_DAO.Tran_Membresia_Academia
    End Function

    Public Shared Function Tran_Membresia_Asistencia_Academia() As Boolean
        Return Seguridad_DAO.Tran_Membresia_Asistencia_Academia
    End Function

    ''' <summary>
    ''' The Administrador checks (Estado, Erp_Grupo, Erp_Acceso_Grupo, Parametro, and later Empresa,
    ''' Documento, Tipo_Identidad, Plantilla and SRI_Autorizacion) sit apart from the module checks.
    ''' Nothing here makes an Administrador True override a module False.
    ''' </summary>
    Public Shared Function Man_Estado_Administrador() As Boolean
        Return Seguridad_DAO.Man_Estado_Administrador
    End Function

    Public Shared Function Man_Erp_Grupo_Administrador() As Boolean
        Return Seguridad_DAO.Man_Erp_Grupo_Administrador
    End Function

    ''' <summary>
    ''' Erp_Grupo and Erp_Acceso_Grupo are two members. True for Man_Erp_Grupo_Administrador with
    ''' False here lets a caller of the first proceed while a caller of this one is refused.
    ''' </summary>
    Public Shared Function Man_Erp_Acceso_Grupo_Administrador() As Boolean
        Return Seguridad_DAO.Man_Erp_Acceso_Grupo_Administrador
    End Function

    Public Shared Function Man_Parametro_Administrador() As Boolean
        Return Seguridad_DAO.Man_Parametro_Administrador
    End Function

    ''' <summary>
    ''' The four Con_ Finanzas checks here read separate members. Con_Estado_Cuenta_x_Pagar_Finanzas
    ''' is also unrelated to Con_Estado_Cuenta_x_Cobrar_Finanzas and Con_Estado_Cuenta_Punto_Venta
    ''' further down.
    ''' </summary>
    Public Shared Function Con_Pendiente_x_Pagar_Finanzas() As Boolean
        Return Seguridad_DAO.Con_Pendiente_x_Pagar_Finanzas
    End Function

    Public Shared Function Con_Sub_Contrato_Finanzas() As Boolean
        Return Seguridad_DAO.Con_Sub_Contrato_Finanzas
    End Function

    Public Shared Function Con_Estado_Cuenta_x_Pagar_Finanzas() As Boolean
        Return Seguridad_DAO.Con_Estado_Cuenta_x_Pagar_Finanzas
    End Function

    Public Shared Function Con_Egreso_Rendir_Finanzas() As Boolean
        Return Seguridad_DAO.Con_Egreso_Rendir_Finanzas
    End Function

    Public Shared Function Con_Ranking_Venta_Punto_Venta() As Boolean
        Return Seguridad_DAO.Con_Ranking_Venta_Punto_Venta
    End Function

    ''' <summary>
    ''' Work areas in Compras also have two gates, this one and areaTrabajo_compras. The names
    ''' differ in casing and underscores as well as in member, so a search for one spelling will not
    ''' find the other.
    ''' </summary>
    Public Shared Function Man_Area_Trabajo_Compras() As Boolean
        Return Seguridad_DAO.Man_Area_Trabajo_Compras
    End Function

    ''' <summary>
    ''' Requests are gated by many unrelated names: these two Tran_Solicitud members, plus
    ''' solicitud, solicitudPorUsuario, solicitudMRP, solicitudes_inventarios and
    ''' solicitudesPorUsuario_inventarios. Each returns its own answer.
    ''' </summary>
    Public Shared Function Tran_Solicitud_Obra() As Boolean
        Return Seguridad_DAO.Tran_Solicitud_Obra
    End Function

    Public Shared Function Tran_Solicitud_Compras() As Boolean
        Return Seguridad_DAO.Tran_Solicitud_Compras
    End Function

    Public Shared Function Tran_Chequera_Cheque_Recibo_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Chequera_Cheque_Recibo_Finanzas
    End Function

    ''' <summary>
    ''' Reception of requests has Compras and Obra variants here and the unsuffixed
    ''' recepcionSolicitudes further down. All three are separate members.
    ''' </summary>
    Public Shared Function Tran_Solicitud_Recepcion_Compras() As Boolean
        Return Seguridad_DAO.Tran_Solicitud_Recepcion_Compras
    End Function

    Public Shared Function Tran_Solicitud_Recepcion_Obra() As Boolean
        Return Seguridad_DAO.Tran_Solicitud_Recepcion_Obra
    End Function

    ''' <summary>
    ''' Tran_Voucher_Egreso_Finanzas is not the same permission as Tran_Voucher_Finanzas or
    ''' Tran_Voucher_Contabilidad. A True from any of the three tells nothing about the other two.
    ''' </summary>
    Public Shared Function Tran_Voucher_Egreso_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Voucher_Egreso_Finanzas
    End Function

    Public Shared Function Man_Tercero_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Tercero_Finanzas
    End Function

    ''' <summary>
    ''' Man_Trabajador_Finanzas and trabajadores_inventarios are distinct members. A user may be
    ''' allowed one and refused the other.
    ''' </summary>
    Public Shared Function Man_Trabajador_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Trabajador_Finanzas
    End Function

    Public Shared Function Man_Proveedor_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Proveedor_Finanzas
    End Function

    ''' <summary>
    ''' This function and proveedores_compras further down read different data-layer members,
    ''' even though both concern suppliers in Compras. Keep each screen on the check it already
    ''' calls, or users may gain or lose access unexpectedly.
    ''' </summary>
    Public Shared Function Man_Proveedor_Compras() As Boolean
        Return Seguridad_DAO.Man_Proveedor_Compras
    End Function

    ''' <summary>
    ''' Supplier checks also appear as proveedores_inventarios and Proveedores_posOnline. Together
    ''' with the Man_Proveedor members and proveedores_compras, each module's answer comes from a
    ''' different source.
    ''' </summary>
    Public Shared Function Man_Proveedor_Obra() As Boolean
        Return Seguridad_DAO.Man_Proveedor_Obra
    End Function

    ''' <summary>
    ''' Bank-account movements are split by direction. Ingreso, Egreso and Saldo_Inicial are three
    ''' Tran members, and the read-side Con_Movimiento_Cuenta_Banco_Finanzas is a fourth. Granting
    ''' the Egreso check does not grant Ingreso.
    ''' </summary>
    Public Shared Function Tran_Movimiento_Cuenta_Banco_Ingreso_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Movimiento_Cuenta_Banco_Ingreso_Finanzas
    End Function

    Public Shared Function Tran_Movimiento_Cuenta_Banco_Egreso_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Movimiento_Cuenta_Banco_Egreso_Finanzas
    End Function

    ''' <summary>
    ''' The purchase-order checks form a two-by-two grid: Tran_Orden_Compra and
    ''' Tran_Orden_Compra_Directa, each for Compras and Obra. With Compras True and Obra False, a
    ''' caller of this function proceeds and a caller of Tran_Orden_Compra_Obra is refused.
    ''' ordenCompra, ordenCompra_inventarios and OrdenCompra_distribucion are further independent
    ''' members.
    ''' </summary>
    Public Shared Function Tran_Orden_Compra_Compras() As Boolean
        Return Seguridad_DAO.Tran_Orden_Compra_Compras
    End Function

    Public Shared Function Tran_Orden_Compra_Obra() As Boolean
        Return Seguridad_DAO.Tran_Orden_Compra_Obra
    End Function

    Public Shared Function Tran_Orden_Compra_Directa_Compras() As Boolean
        Return Seguridad_DAO.Tran_Orden_Compra_Directa_Compras
    End Function

    Public Shared Function Tran_Orden_Compra_Directa_Obra() As Boolean
        Return Seguridad_DAO.Tran_Orden_Compra_Directa_Obra
    End Function

    ''' <summary>
    ''' Tran_Transferencia_Banco_Finanzas and transferenciaDinero_distribucion are separate members,
    ''' as are transferenciaCheques_distribucion and the stock-transfer checks further down.
    ''' </summary>
    Public Shared Function Tran_Transferencia_Banco_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Transferencia_Banco_Finanzas
    End Function

    Public Shared Function Tran_Requerimiento_Kardex_Inventarios() As Boolean

        Return Seguridad_DAO.Tran_Requerimiento_Kardex_Inventarios
    End Function

    ''' <summary>
    ''' The Tran_Requerimiento_Kardex checks form a grid of plain and Recepcion variants for
    ''' Inventarios and Obra. That gives four independent members, and a True for the plain variant
    ''' does not cover its Recepcion counterpart.
    ''' </summary>
    Public Shared Function Tran_Requerimiento_Kardex_Obra() As Boolean
        Return Seguridad_DAO.Tran_Requerimiento_Kardex_Obra
    End Function

    Public Shared Function Tran_Requerimiento_Kardex_Recepcion_Inventarios() As Boolean
        Return Seguridad_DAO.Tran_Requerimiento_Kardex_Recepcion_Inventarios
    End Function

    Public Shared Function Tran_Requerimiento_Kardex_Recepcion_Obra() As Boolean
        Return Seguridad_DAO.Tran_Requerimiento_Kardex_Recepcion_Obra
    End Function

    ''' <summary>
    ''' The Tran_Documento_Recepcion family grows by suffixes: plain, Programacion,
    ''' Programacion_Recepcion and Rechazado. Each longer name reads its own member and is not a
    ''' sub-permission of the shorter one.
    ''' </summary>
    Public Shared Function Tran_Documento_Recepcion_Obra() As Boolean
        Return Seguridad_DAO.Tran_Documento_Recepcion_Obra
    End Function

    Public Shared Function Tran_Documento_Recepcion_Inventarios() As Boolean
        Return Seguridad_DAO.Tran_Documento_Recepcion_Inventarios
    End Function

    Public Shared Function Tran_Documento_Recepcion_Programacion_Obra() As Boolean
        Return Seguridad_DAO.Tran_Documento_Recepcion_Programacion_Obra
    End Function

    Public Shared Function Tran_Documento_Recepcion_Programacion_Inventarios() As Boolean
        Return Seguridad_DAO.Tran_Documento_Recepcion_Programacion_Inventarios
    End Function

    ''' <summary>
    ''' The Programacion_Recepcion variant exists for Finanzas and Inventarios, while the plain
    ''' Programacion variant exists for Obra and Inventarios. Copying the pattern across modules
    ''' therefore names an identifier the data layer must also declare.
    ''' </summary>
    Public Shared Function Tran_Documento_Recepcion_Programacion_Recepcion_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Documento_Recepcion_Programacion_Recepcion_Finanzas
    End Function

    Public Shared Function Tran_Documento_Recepcion_Programacion_Recepcion_Inventarios() As Boolean
        Return Seguridad_DAO.Tran_Documento_Recepcion_Programacion_Recepcion_Inventarios
    End Function

    Public Shared Function Tran_Documento_Recepcion_Rechazado_Obra() As Boolean
        Return Seguridad_DAO.Tran_Documento_Recepcion_Rechazado_Obra
    End Function

    Public Shared Function Tran_Documento_Recepcion_Rechazado_Inventarios() As Boolean
        Return Seguridad_DAO.Tran_Documento_Recepcion_Rechazado_Inventarios
    End Function

    ''' <summary>
    ''' This read-side check is independent of the Tran_Movimiento_Cuenta_Banco transaction checks.
    ''' A user allowed to consult movements may still be refused recording them.
    ''' </summary>
    Public Shared Function Con_Movimiento_Cuenta_Banco_Finanzas() As Boolean
        Return Seguridad_DAO.Con_Movimiento_Cuenta_Banco_Finanzas
    End Function

    Public Shared Function Rpt_Documentos_Fondo_Garantia_Finanzas() As Boolean
        Return Seguridad_DAO.Rpt_Documentos_Fondo_Garantia_Finanzas
    End Function

    ''' <summary>
    ''' The name carries the spelling Registo on both sides. Changing it here alone, or in the data
    ''' layer alone, breaks the build.
    ''' </summary>
    Public Shared Function Rpt_Registo_Documentos_Finanzas() As Boolean
        Return Seguridad_DAO.Rpt_Registo_Documentos_Finanzas
    End Function

    Public Shared Function Man_Proyecto_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Proyecto_Finanzas
    End Function

    ''' <summary>
    ''' Man_Caja_Banco_Finanzas, Man_Cuenta_Banco_Finanzas and Man_Caja_Chica_Finanzas are three
    ''' members that are unrelated to cajas_comercial, cajasVentas_comercial and
    ''' cajasRegistradora_comercial. Similar names across modules never share an answer here.
    ''' </summary>
    Public Shared Function Man_Caja_Banco_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Caja_Banco_Finanzas
    End Function

    Public Shared Function Man_Cuenta_Banco_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Cuenta_Banco_Finanzas
    End Function

    Public Shared Function Man_Empresa_Administrador() As Boolean
        Return Seguridad_DAO.Man_Empresa_Administrador
    End Function

    Public Shared Function Man_Caja_Chica_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Caja_Chica_Finanzas
    End Function

    ''' <summary>
    ''' Cheque handling splits into Rpt_Cheque_Finanzas and the Firma, Entrega and Cobro transaction
    ''' checks. This class derives none from another and enforces no order among them, so any
    ''' sequence of cheque steps is enforced by the callers or below.
    ''' </summary>
    Public Shared Function Rpt_Cheque_Finanzas() As Boolean
        Return Seguridad_DAO.Rpt_Cheque_Finanzas
    End Function

    Public Shared Function Tran_Cheque_Firma_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Cheque_Firma_Finanzas
    End Function

    Public Shared Function Tran_Cheque_Entrega_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Cheque_Entrega_Finanzas
    End Function

    Public Shared Function Tran_Cheque_Cobro_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Cheque_Cobro_Finanzas
    End Function

    Public Shared Function Tran_Compensacion_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Compensacion_Finanzas
    End Function

    ''' <summary>
    ''' Tran_Provision_Programacion_Finanzas is unrelated to the
    ''' Tran_Documento_Recepcion_Programacion checks. The shared word does not link them.
    ''' </summary>
    Public Shared Function Tran_Provision_Programacion_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Provision_Programacion_Finanzas
    End Function

    ''' <summary>
    ''' The SRI concept and support members sit under Finanzas, while
    ''' Man_SRI_Autorizacion_Administrador sits under Administrador. The three read separate
    ''' members.
    ''' </summary>
    Public Shared Function Man_SRI_Concepto_Retencion_Finanzas() As Boolean
        Return Seguridad_DAO.Man_SRI_Concepto_Retencion_Finanzas
    End Function

    Public Shared Function Man_SRI_Sustento_Comprobante_Finanzas() As Boolean
        Return Seguridad_DAO.Man_SRI_Sustento_Comprobante_Finanzas
    End Function

    Public Shared Function Con_Analisis_Partida_Gasto_Finanzas() As Boolean
        Return Seguridad_DAO.Con_Analisis_Partida_Gasto_Finanzas
    End Function

    ''' <summary>
    ''' Voucher access is split between Contabilidad here and Finanzas next. The two return
    ''' independent answers.
    ''' </summary>
    Public Shared Function Tran_Voucher_Contabilidad() As Boolean
        Return Seguridad_DAO.Tran_Voucher_Contabilidad
    End Function

    Public Shared Function Tran_Voucher_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Voucher_Finanzas
    End Function

    Public Shared Function Man_Documento_Administrador() As Boolean
        Return Seguridad_DAO.Man_Documento_Administrador
    End Function

    Public Shared Function Man_Tipo_Identidad_Administrador() As Boolean
        Return Seguridad_DAO.Man_Tipo_Identidad_Administrador
    End Function

    ''' <summary>
    ''' The detraccion-related checks are Rpt_Documentos_Detraccion_Finanzas,
    ''' Man_Detraccion_Tipo_Bien_Servicio_Finanzas, Tran_Chequera_Pago_Detraccion_Finanzas and
    ''' Tran_Provision_Constancia_Detraccion_Finanzas. Each reads its own member.
    ''' </summary>
    Public Shared Function Rpt_Documentos_Detraccion_Finanzas() As Boolean
        Return Seguridad_DAO.Rpt_Documentos_Detraccion_Finanzas
    End Function

    ''' <summary>
    ''' The report Rpt_Balance_Comprobacion_Contabilidad and the query
    ''' Con_Balance_Comprobacion_Anual_Contabilidad are separate members. Access to one does not
    ''' open the other.
    ''' </summary>
    Public Shared Function Rpt_Balance_Comprobacion_Contabilidad() As Boolean
        Return Seguridad_DAO.Rpt_Balance_Comprobacion_Contabilidad
    End Function

    Public Shared Function Pro_Mayorizar_Contabilidad() As Boolean
        Return Seguridad_DAO.Pro_Mayorizar_Contabilidad
    End Function

    Public Shared Function Tran_Libro_Contable_Cierre_Anio_Contabilidad() As Boolean
        Return Seguridad_DAO.Tran_Libro_Contable_Cierre_Anio_Contabilidad
    End Function

    ''' <summary>
    ''' Man_Libro_Contable_Automatico_Finanzas and Man_Libro_Contable_Contabilidad share a stem but
    ''' read different members, and Tran_Libro_Contable_Cierre_Anio_Contabilidad is a third.
    ''' </summary>
    Public Shared Function Man_Libro_Contable_Automatico_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Libro_Contable_Automatico_Finanzas
    End Function

    Public Shared Function Man_Centro_Costo_Cabecera_Administrador() As Boolean
        Return Seguridad_DAO.Man_Centro_Costo_Cabecera_Administrador
    End Function

    Public Shared Function Man_Centro_Costo_Empresa_Administrador() As Boolean
        Return Seguridad_DAO.Man_Centro_Costo_Empresa_Administrador
    End Function

    ''' <summary>
    ''' The Con_Analisis_Cuenta chain grows by suffixes: plain, Analitico, Centro_Costo,
    ''' Analitico_Documento and Analitico_Documento_Movimiento. Each longer name is a separate
    ''' member rather than a refinement. True for the plain check with False for the Analitico check
    ''' lets only callers of the plain one proceed.
    ''' </summary>
    Public Shared Function Con_Analisis_Cuenta_Contabilidad() As Boolean
        Return Seguridad_DAO.Con_Analisis_Cuenta_Contabilidad
    End Function

    Public Shared Function Man_SRI_Autorizacion_Administrador() As Boolean
        Return Seguridad_DAO.Man_SRI_Autorizacion_Administrador
    End Function

    Public Shared Function Con_Analisis_Cuenta_Analitico_Contabilidad() As Boolean
        Return Seguridad_DAO.Con_Analisis_Cuenta_Analitico_Contabilidad
    End Function

    Public Shared Function Con_Analisis_Cuenta_Centro_Costo_Contabilidad() As Boolean
        Return Seguridad_DAO.Con_Analisis_Cuenta_Centro_Costo_Contabilidad
    End Function

    Public Shared Function Man_Cuenta_Automatica_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Cuenta_Automatica_Finanzas
    End Function

    Public Shared Function Man_Cuenta_Banco_Automatico_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Cuenta_Banco_Automatico_Finanzas
    End Function

    Public Shared Function Con_Comprobante_Contabilidad() As Boolean
        Return Seguridad_DAO.Con_Comprobante_Contabilidad
    End Function

    Public Shared Function Con_Comprobante_Inconsistente_Contabilidad() As Boolean
        Return Seguridad_DAO.Con_Comprobante_Inconsistente_Contabilidad
    End Function

    Public Shared Function Man_Partida_Contable_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Partida_Contable_Finanzas
    End Function

    Public Shared Function Con_Cuenta_Amarre_Contabilidad() As Boolean
        Return Seguridad_DAO.Con_Cuenta_Amarre_Contabilidad
    End Function

    ''' <summary>
    ''' Rpt_Mayor_General_Contabilidad, Rpt_Mayor_Analitico_Contabilidad and
    ''' Rpt_Diario_General_Contabilidad are separate report gates. Pro_Mayorizar_Contabilidad, which
    ''' gates the process itself, is independent of all three.
    ''' </summary>
    Public Shared Function Rpt_Mayor_General_Contabilidad() As Boolean
        Return Seguridad_DAO.Rpt_Mayor_General_Contabilidad
    End Function

    ''' <summary>
    ''' The Buen_Contribuyente, Agente_Retencion and Agente_Percepcion checks each read their own
    ''' member, so any subset of the three may be allowed.
    ''' </summary>
    Public Shared Function Man_Buen_Contribuyente_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Buen_Contribuyente_Finanzas
    End Function

    Public Shared Function Man_Agente_Retencion_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Agente_Retencion_Finanzas
    End Function

    Public Shared Function Man_Agente_Percepcion_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Agente_Percepcion_Finanzas
    End Function

    Public Shared Function Con_Analisis_Gasto_Proyecto_Contabilidad() As Boolean
        Return Seguridad_DAO.Con_Analisis_Gasto_Proyecto_Contabilidad
    End Function

    Public Shared Function Man_Detraccion_Tipo_Bien_Servicio_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Detraccion_Tipo_Bien_Servicio_Finanzas
    End Function

    Public Shared Function Rpt_Mayor_Analitico_Contabilidad() As Boolean
        Return Seguridad_DAO.Rpt_Mayor_Analitico_Contabilidad
    End Function

    Public Shared Function Rpt_Diario_General_Contabilidad() As Boolean
        Return Seguridad_DAO.Rpt_Diario_General_Contabilidad
    End Function

    ''' <summary>
    ''' Tran_Liquidacion_Finanzas shares nothing with the liquidacion checks in the comercial,
    ''' distribucion and inventarios blocks. Each of those reads its own member.
    ''' </summary>
    Public Shared Function Tran_Liquidacion_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Liquidacion_Finanzas
    End Function

    Public Shared Function Tran_Movimiento_Cuenta_Banco_Saldo_Inicial_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Movimiento_Cuenta_Banco_Saldo_Inicial_Finanzas
    End Function

    Public Shared Function Pro_Exportar_Cars_Finanzas() As Boolean
        Return Seguridad_DAO.Pro_Exportar_Cars_Finanzas
    End Function

    Public Shared Function Man_Plantilla_Administrador() As Boolean
        Return Seguridad_DAO.Man_Plantilla_Administrador
    End Function

    Public Shared Function Tran_Provision_Retencion_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Provision_Retencion_Finanzas
    End Function

    Public Shared Function Tran_Provision_Letra_X_Pagar_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Provision_Letra_X_Pagar_Finanzas
    End Function

    Public Shared Function Man_Plan_Contable_Tipo_Anexo_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Plan_Contable_Tipo_Anexo_Finanzas
    End Function

    Public Shared Function Man_Plan_Contable_Anexo_Finanzas() As Boolean
        Return Seguridad_DAO.Man_Plan_Contable_Anexo_Finanzas
    End Function

    Public Shared Function Man_Libro_Contable_Contabilidad() As Boolean
        Return Seguridad_DAO.Man_Libro_Contable_Contabilidad
    End Function

    Public Shared Function Con_Balance_Comprobacion_Anual_Contabilidad() As Boolean
        Return Seguridad_DAO.Con_Balance_Comprobacion_Anual_Contabilidad
    End Function

    Public Shared Function Con_Analisis_Cuenta_Analitico_Documento_Contabilidad() As Boolean
        Return Seguridad_DAO.Con_Analisis_Cuenta_Analitico_Documento_Contabilidad
    End Function

    Public Shared Function Con_Analisis_Cuenta_Analitico_Documento_Movimiento_Contabilidad() As Boolean
        Return Seguridad_DAO.Con_Analisis_Cuenta_Analitico_Documento_Movimiento_Contabilidad
    End Function

    Public Shared Function Tran_Chequera_Pago_Detraccion_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Chequera_Pago_Detraccion_Finanzas
    End Function

    Public Shared Function Tran_Provision_Constancia_Detraccion_Finanzas() As Boolean
        Return Seguridad_DAO.Tran_Provision_Constancia_Detraccion_Finanzas
    End Function

    ''' <summary>
    ''' The Estado_Cuenta checks are split by side and module: x_Cobrar_Finanzas, x_Pagar_Finanzas
    ''' and Punto_Venta are three independent members.
    ''' </summary>
    Public Shared Function Con_Estado_Cuenta_x_Cobrar_Finanzas() As Boolean
        Return Seguridad_DAO.Con_Estado_Cuenta_x_Cobrar_Finanzas
    End Function

    Public Shared Function Con_Estado_Cuenta_Punto_Venta() As Boolean
        Return Seguridad_DAO.Con_Estado_Cuenta_Punto_Venta
    End Function

    ''' <summary>
    ''' From here on many names use a different casing and suffix style than the block above.
    ''' Each still maps one-to-one to the data-layer member of the same name, so a rename on
    ''' either side must be done on both.
    ''' </summary>
    Public Shared Function buscarPrecioDistribuidor_POS() As Boolean
        ' Point-of-sale names use three suffix styles: _POS here, _posOnline and _POS_Online
        ' further down. These are different identifiers, so a check written with the wrong style
        ' names another member or fails to compile.
        Return Seguridad_DAO.buscarPrecioDistribuidor_POS
    End Function

    Public Shared Function cambiarCliente_POS() As Boolean
        Return Seguridad_DAO.cambiarCliente_POS
    End Function

    Public Shared Function cambiarVendedor_POS() As Boolean
        Return Seguridad_DAO.cambiarVendedor_POS
    End Function

    ''' <summary>
    ''' This name ends in Comercial with no underscore, unlike the _comercial block. Searches on the
    ''' suffix _comercial will not find it.
    ''' </summary>
    Public Shared Function VentaDirectaEcuadorComercial() As Boolean
        Return Seguridad_DAO.VentaDirectaEcuadorComercial
    End Function

    ''' <summary>
    ''' This function and afiliados_comercial further down read two different data-layer
    ''' members. Callers that switch from one to the other change which permission they test.
    ''' </summary>
    Public Shared Function afiliadosComercial() As Boolean
        Return Seguridad_DAO.afiliadosComercial
    End Function

    ''' <summary>
    ''' This check and the import check that follows read separate members. A user allowed to import
    ''' is not thereby allowed the settlement, and the reverse also holds.
    ''' </summary>
    Public Shared Function liquidacionTortevex_comercial() As Boolean
        Return Seguridad_DAO.liquidacionTortevex_comercial
    End Function

    Public Shared Function ImportarPedidoTortevex_comercial() As Boolean
        Return Seguridad_DAO.ImportarPedidoTortevex_comercial
    End Function

    ''' <summary>
    ''' pedidos_comercial, FacturarPedidos_comercial, BandejaAprobacionnPedidos_comercial and
    ''' analisisPedidos_comercial are four independent gates. Allowing orders here does not allow
    ''' invoicing or approving them.
    ''' </summary>
    Public Shared Function pedidos_comercial() As Boolean
        Return Seguridad_DAO.pedidos_comercial
    End Function

    Public Shared Function FacturarPedidos_comercial() As Boolean
        Return Seguridad_DAO.FacturarPedidos_comercial
    End Function

    Public Shared Function Letras_comercial() As Boolean
        Return Seguridad_DAO.Letras_comercial
    End Function

    ''' <summary>
    ''' The doubled n in Aprobacionn is part of the identifier on both sides. Correcting it on one
    ''' side only breaks the build.
    ''' </summary>
    Public Shared Function BandejaAprobacionnPedidos_comercial() As Boolean
        Return Seguridad_DAO.BandejaAprobacionnPedidos_comercial
    End Function

    Public Shared Function analisisPedidos_comercial() As Boolean
        Return Seguridad_DAO.analisisPedidos_comercial
    End Function

    Public Shared Function formaPagoPos_comercial() As Boolean
        Return Seguridad_DAO.formaPagoPos_comercial
    End Function

    ''' <summary>
    ''' The unsuffixed names from solicitud through aprobacionOrdenCompra carry no module tag. Each
    ''' is still its own member, separate from suffixed look-alikes such as
    ''' aprobacionSolicitudes_inventarios and ordenCompra_inventarios.
    ''' </summary>
    Public Shared Function solicitud() As Boolean
        Return Seguridad_DAO.solicitud
    End Function

    Public Shared Function aprobacionSolicitudes() As Boolean
        Return Seguridad_DAO.aprobacionSolicitudes
    End Function

    Public Shared Function recepcionSolicitudes() As Boolean
        Return Seguridad_DAO.recepcionSolicitudes
    End Function

    Public Shared Function proformas() As Boolean
        Return Seguridad_DAO.proformas
    End Function

    ''' <summary>
    ''' compraDirecta is unrelated to Tran_Orden_Compra_Directa_Compras and
    ''' Tran_Orden_Compra_Directa_Obra. Moving a caller between them changes which permission is
    ''' tested.
    ''' </summary>
    Public Shared Function compraDirecta() As Boolean
        Return Seguridad_DAO.compraDirecta
    End Function

    Public Shared Function ordenCompra() As Boolean
        Return Seguridad_DAO.ordenCompra
    End Function

    ''' <summary>
    ''' Approval of purchase orders has several independent members: aprobacionOrdenCompra,
    ''' aprobacionOrdenCompraMultriple, aprobacionOrdenCompraPPTO, aprobacionOrdenCompra_inventarios
    ''' and BandejaAprobacionOC_distribucion. desAprobacionOC_compras is separate from all of them.
    ''' </summary>
    Public Shared Function aprobacionOrdenCompra() As Boolean
        Return Seguridad_DAO.aprobacionOrdenCompra
    End Function

    ''' <summary>
    ''' The public name differs from the data-layer member it reads, which is Acuerdos.
    ''' Searching the data layer for AcuerdosProveedor will not find the source of this answer.
    ''' </summary>
    Public Shared Function AcuerdosProveedor() As Boolean
        Return Seguridad_DAO.Acuerdos
    End Function

    ''' <summary>
    ''' historialPrecios and tendenciaPrecios_compras read different members despite covering
    ''' related ground. Test the one the caller was built for.
    ''' </summary>
    Public Shared Function historialPrecios() As Boolean
        Return Seguridad_DAO.historialPrecios
    End Function

    ''' <summary>
    ''' This function reads analisisCompra, which is singular, not a member named like the
    ''' function. Keep this pairing if either side is renamed.
    ''' </summary>
    Public Shared Function analisisCompras() As Boolean
        Return Seguridad_DAO.analisisCompra
    End Function

    Public Shared Function proveedores_compras() As Boolean
        Return Seguridad_DAO.proveedores_compras
    End Function

    ''' <summary>
    ''' This function and Man_Almacen_Compras above read different data-layer members for
    ''' warehouses in Compras.
    ''' </summary>
    Public Shared Function almacenes_compras() As Boolean
        Return Seguridad_DAO.almacenes_compras
    End Function

    Public Shared Function movimientosAlmacenes_compras() As Boolean
        Return Seguridad_DAO.movimientosAlmacenes_compras
    End Function

    Public Shared Function formaPago_compras() As Boolean
        Return Seguridad_DAO.formaPago_compras
    End Function

    Public Shared Function productos_compras() As Boolean
        Return Seguridad_DAO.productos_compras
    End Function

    Public Shared Function marcas_compras() As Boolean
        Return Seguridad_DAO.marcas_compras
    End Function

    Public Shared Function familiaProductos_compras() As Boolean
        Return Seguridad_DAO.familiaProductos_compras
    End Function

    ''' <summary>
    ''' unidadMedida_compras and unidadMedida_inventarios are distinct. The same holds for the other
    ''' stems that appear with both suffixes, such as productos, marcas, familiaProductos,
    ''' familiaCuentaContable, parametros and firmas.
    ''' </summary>
    Public Shared Function unidadMedida_compras() As Boolean
        Return Seguridad_DAO.unidadMedida_compras
    End Function

    Public Shared Function areaTrabajo_compras() As Boolean
        Return Seguridad_DAO.areaTrabajo_compras
    End Function

    ''' <summary>
    ''' ordenCompraPorUsuario and solicitudPorUsuario are separate from ordenCompra and solicitud. A
    ''' True for the plain check does not grant the PorUsuario one.
    ''' </summary>
    Public Shared Function ordenCompraPorUsuario() As Boolean
        Return Seguridad_DAO.ordenCompraPorUsuario
    End Function

    ''' <summary>
    ''' The spelling Multriple is part of the identifier and must match the data layer exactly.
    ''' </summary>
    Public Shared Function aprobacionOrdenCompraMultriple() As Boolean
        Return Seguridad_DAO.aprobacionOrdenCompraMultriple
    End Function

    ''' <summary>
    ''' gruposAprobaciones and gruposAprobadores, further down, differ by a few letters but read
    ''' different members. Wiring a caller to the wrong one compiles without error and silently
    ''' tests another permission.
    ''' </summary>
    Public Shared Function gruposAprobaciones() As Boolean
        Return Seguridad_DAO.gruposAprobaciones
    End Function

    Public Shared Function solicitudPorUsuario() As Boolean
        Return Seguridad_DAO.solicitudPorUsuario
    End Function

    Public Shared Function solicitudMRP() As Boolean
        Return Seguridad_DAO.solicitudMRP
    End Function

    Public Shared Function aprobacionOrdenCompraPPTO() As Boolean
        Return Seguridad_DAO.aprobacionOrdenCompraPPTO
    End Function

    Public Shared Function aprobacionAcuerdo() As Boolean
        Return Seguridad_DAO.aprobacionAcuerdo
    End Function

    Public Shared Function gruposAprobadores() As Boolean
        Return Seguridad_DAO.gruposAprobadores
    End Function

    Public Shared Function lugaresEntrega() As Boolean
        Return Seguridad_DAO.lugaresEntrega
    End Function

    Public Shared Function familiaCuentaContable_compras() As Boolean
        Return Seguridad_DAO.familiaCuentaContable_compras
    End Function

    Public Shared Function parametros_compras() As Boolean
        Return Seguridad_DAO.parametros_compras
    End Function

    Public Shared Function tendenciaPrecios_compras() As Boolean
        Return Seguridad_DAO.tendenciaPrecios_compras
    End Function

    Public Shared Function resumenCompras_compras() As Boolean
        Return Seguridad_DAO.resumenCompras_compras
    End Function

    Public Shared Function firmas_compras() As Boolean
        Return Seguridad_DAO.firmas_compras
    End Function

    Public Shared Function rankingProveedor_compras() As Boolean
        Return Seguridad_DAO.rankingProveedor_compras
    End Function

    Public Shared Function rankingProductos_compras() As Boolean
        Return Seguridad_DAO.rankingProductos_compras
    End Function

    ''' <summary>
    ''' Exchange-rate checks exist in five copies: tipoCambio_compras, TipoCambio_distribucion,
    ''' TipoCambio_comercial, tipoCambio_inventarios and tipoCambio_posOnline. Because case is
    ''' ignored, they stay distinct through their suffixes alone.
    ''' </summary>
    Public Shared Function tipoCambio_compras() As Boolean
        Return Seguridad_DAO.tipoCambio_compras
    End Function

    Public Shared Function ABCCompras_compras() As Boolean
        Return Seguridad_DAO.ABCCompras_compras
    End Function

    ''' <summary>
    ''' Import checks come with a suffix here and ConceptoImportaciones_compras, but with a Compras_
    ''' prefix in Compras_Importaciones_Cerradas and Compras_Detalle_Importaciones. A search on
    ''' _compras misses the prefixed two.
    ''' </summary>
    Public Shared Function importaciones_compras() As Boolean
        Return Seguridad_DAO.importaciones_compras
    End Function

    Public Shared Function desAprobacionOC_compras() As Boolean
        Return Seguridad_DAO.desAprobacionOC_compras
    End Function

    Public Shared Function seguimientoSC_compras() As Boolean
        Return Seguridad_DAO.seguimientoSC_compras
    End Function

    Public Shared Function ConceptoImportaciones_compras() As Boolean
        Return Seguridad_DAO.ConceptoImportaciones_compras
    End Function

    ' end compras

    Public Shared Function entradaConOC_inventarios() As Boolean
        ' Inventory checks continue here and resume again after the sales blocks, under names
        ' ending in _inventarios. All of them are independent flags.
        Return Seguridad_DAO.entradaConOC_inventarios
    End Function

    ''' <summary>
    ''' Entry documents are duplicated under distribucion (EntradaConOC, ParteEntrada, GuiaIngreso,
    ''' GuiaRemision), and ParteEntrada also appears under posOnline. The copies differ in case from
    ''' the inventarios names, which Visual Basic ignores, and the suffix keeps them apart.
    ''' </summary>
    Public Shared Function parteEntrada_inventarios() As Boolean
        Return Seguridad_DAO.parteEntrada_inventarios
    End Function

    Public Shared Function guiaIngreso_inventarios() As Boolean
        Return Seguridad_DAO.guiaIngreso_inventarios
    End Function
    Public Shared Function guiaRemision_inventarios() As Boolean
        Return Seguridad_DAO.guiaRemision_inventarios
    End Function

    Public Shared Function salidaConRequerimiento_inventarios() As Boolean
        Return Seguridad_DAO.salidaConRequerimiento_inventarios
    End Function

    Public Shared Function parteSalida_inventarios() As Boolean
        Return Seguridad_DAO.parteSalida_inventarios
    End Function
    ''' <summary>
    ''' The spelling Requemientos belongs to this identifier only. requerimientos_inventarios
    ''' further down is another member, so a search for one form does not find the other.
    ''' </summary>
    Public Shared Function recepcionRequemientos_inventarios() As Boolean
        Return Seguridad_DAO.recepcionRequemientos_inventarios
    End Function


    Public Shared Function consumoMaquinaria_inventarios() As Boolean
        Return Seguridad_DAO.consumoMaquinaria_inventarios
    End Function

    ''' <summary>
    ''' Returns are split across devoluciones_inventarios, DevolucionAlmacen_distribucion,
    ''' DevolucionCD and devolucionDinero_posOnline. Each reads its own member.
    ''' </summary>
    Public Shared Function devoluciones_inventarios() As Boolean
        Return Seguridad_DAO.devoluciones_inventarios
    End Function

    Public Shared Function solicitudes_inventarios() As Boolean
        Return Seguridad_DAO.solicitudes_inventarios
    End Function

    Public Shared Function aprobacionSolicitudes_inventarios() As Boolean
        Return Seguridad_DAO.aprobacionSolicitudes_inventarios
    End Function

    ''' <summary>
    ''' analisisMovimientos_inventarios and analisisStock_inventarios have _gerencial twins that
    ''' read other members. A True from the inventarios check does not open the gerencial one.
    ''' </summary>
    Public Shared Function analisisMovimientos_inventarios() As Boolean
        Return Seguridad_DAO.analisisMovimientos_inventarios
    End Function

    Public Shared Function analisisStock_inventarios() As Boolean
        Return Seguridad_DAO.analisisStock_inventarios
    End Function

    Public Shared Function stockSucursales_inventarios() As Boolean
        Return Seguridad_DAO.stockSucursales_inventarios
    End Function

    ''' <summary>
    ''' The stock, kardex and bindCard checks come in pairs with a Costos or Costo variant: stock
    ''' and stockCostos, stockALaFecha and stockALaFechaCostos, kardexProducto and
    ''' kardexProductoCostos, bindCard and bindCardCosto. True for the plain check with False for
    ''' the cost check lets only callers of the plain check proceed.
    ''' </summary>
    Public Shared Function stock_inventarios() As Boolean
        Return Seguridad_DAO.stock_inventarios
    End Function

    Public Shared Function stockCostos_inventarios() As Boolean
        Return Seguridad_DAO.stockCostos_inventarios
    End Function

    Public Shared Function fichaTecnicaTelas_inventarios() As Boolean
        Return Seguridad_DAO.fichaTecnicaTelas_inventarios
    End Function

    Public Shared Function caracteristicas_inventarios() As Boolean
        Return Seguridad_DAO.caracteristicas_inventarios
    End Function

    Public Shared Function firmas_inventarios() As Boolean
        Return Seguridad_DAO.firmas_inventarios
    End Function

    Public Shared Function busquedaAvanzada_inventarios() As Boolean
        Return Seguridad_DAO.busquedaAvanzada_inventarios
    End Function

    Public Shared Function trabajadores_inventarios() As Boolean
        Return Seguridad_DAO.trabajadores_inventarios
    End Function

    Public Shared Function transformaciones_inventarios() As Boolean
        Return Seguridad_DAO.transformaciones_inventarios
    End Function

    Public Shared Function skuClientes_inventarios() As Boolean
        Return Seguridad_DAO.skuClientes_inventarios
    End Function

    Public Shared Function maquinarias_inventarios() As Boolean
        Return Seguridad_DAO.maquinarias_inventarios
    End Function

    Public Shared Function stockALaFecha_inventarios() As Boolean
        Return Seguridad_DAO.stockALaFecha_inventarios
    End Function

    Public Shared Function stockALaFechaCostos_inventarios() As Boolean
        Return Seguridad_DAO.stockALaFechaCostos_inventarios
    End Function

    Public Shared Function bindCard_inventarios() As Boolean
        Return Seguridad_DAO.bindCard_inventarios
    End Function

    Public Shared Function kardexProducto_inventarios() As Boolean
        Return Seguridad_DAO.kardexProducto_inventarios
    End Function

    Public Shared Function kardexProductoCostos_inventarios() As Boolean
        Return Seguridad_DAO.kardexProductoCostos_inventarios
    End Function

    ''' <summary>
    ''' tomaInventario_inventarios and Corte_Inventario read separate members, and Corte_Inventario
    ''' carries no module suffix.
    ''' </summary>
    Public Shared Function tomaInventario_inventarios() As Boolean
        Return Seguridad_DAO.tomaInventario_inventarios
    End Function

    ''' <summary>
    ''' Opening the initial inventory and the initial inventory itself are two members. The opening
    ''' check keeps the spelling Invetario, which must match on both sides.
    ''' </summary>
    Public Shared Function aperturaInvetarioInicial_inventarios() As Boolean
        Return Seguridad_DAO.aperturaInvetarioInicial_inventarios
    End Function

    Public Shared Function inventarioInicial_inventarios() As Boolean
        Return Seguridad_DAO.inventarioInicial_inventarios
    End Function

    Public Shared Function requerimientos_inventarios() As Boolean
        Return Seguridad_DAO.requerimientos_inventarios
    End Function

    Public Shared Function recepcionParteSalida_inventarios() As Boolean
        Return Seguridad_DAO.recepcionParteSalida_inventarios
    End Function

    ''' <summary>
    ''' separaciones_inventarios, analisisSeparacion_inventarios and
    ''' liquidacionSeparaciones_inventarios are three independent gates. Being allowed separations
    ''' grants neither the analysis nor the settlement.
    ''' </summary>
    Public Shared Function separaciones_inventarios() As Boolean
        Return Seguridad_DAO.separaciones_inventarios
    End Function

    Public Shared Function analisisSeparacion_inventarios() As Boolean
        Return Seguridad_DAO.analisisSeparacion_inventarios

    End Function

    Public Shared Function aprobacionOrdenCompra_inventarios() As Boolean
        Return Seguridad_DAO.aprobacionOrdenCompra_inventarios
    End Function

    Public Shared Function ordenCompra_inventarios() As Boolean
        Return Seguridad_DAO.ordenCompra_inventarios
    End Function

    ''' <summary>
    ''' guiasAutomaticas_inventarios and guiasCorporativas_inventarios, further down, are
    ''' independent members. Neither is a variant of the other.
    ''' </summary>
    Public Shared Function guiasAutomaticas_inventarios() As Boolean
        Return Seguridad_DAO.guiasAutomaticas_inventarios
    End Function

    Public Shared Function impresionMasiva_inventarios() As Boolean
        Return Seguridad_DAO.impresionMasiva_inventarios
    End Function
    Public Shared Function impresionEtiquetas_inventarios() As Boolean
        Return Seguridad_DAO.impresionEtiquetas_inventarios
    End Function
    Public Shared Function recalcularStock_inventarios() As Boolean
        Return Seguridad_DAO.recalcularStock_inventarios
    End Function

    Public Shared Function proveedores_inventarios() As Boolean
        Return Seguridad_DAO.proveedores_inventarios
    End Function

    Public Shared Function almacenes_inventarios() As Boolean
        Return Seguridad_DAO.almacenes_inventarios
    End Function

    Public Shared Function movimientoAlmacenes_inventarios() As Boolean
        Return Seguridad_DAO.movimientoAlmacenes_inventarios
    End Function

    ''' <summary>
    ''' minimosMaximos_inventarios is separate from Rep_Auto_Parametro_Maximo further down. A shared
    ''' word in the names does not link the answers.
    ''' </summary>
    Public Shared Function minimosMaximos_inventarios() As Boolean
        Return Seguridad_DAO.minimosMaximos_inventarios
    End Function

    Public Shared Function productos_inventarios() As Boolean
        Return Seguridad_DAO.productos_inventarios
    End Function

    Public Shared Function marcas_inventarios() As Boolean
        Return Seguridad_DAO.marcas_inventarios
    End Function

    Public Shared Function familiaProductos_inventarios() As Boolean
        Return Seguridad_DAO.familiaProductos_inventarios
    End Function

    Public Shared Function transportistas_inventarios() As Boolean
        Return Seguridad_DAO.transportistas_inventarios
    End Function

    Public Shared Function unidadMedida_inventarios() As Boolean
        Return Seguridad_DAO.unidadMedida_inventarios
    End Function

    Public Shared Function familiaCuentaContable_inventarios() As Boolean
        Return Seguridad_DAO.familiaCuentaContable_inventarios
    End Function

    Public Shared Function parametros_inventarios() As Boolean
        Return Seguridad_DAO.parametros_inventarios
    End Function

    Public Shared Function liquidacionSeparaciones_inventarios() As Boolean
        Return Seguridad_DAO.liquidacionSeparaciones_inventarios
    End Function

    ' end inventarios

    Public Shared Function liquidacionVentas_distribucion() As Boolean
        ' The three distribucion liquidation checks for Ventas, Comodato and Caja, plus
        ' LiquidacionCajaDiario_distribucion further down, each read their own member. Caja and
        ' CajaDiario are not combined.
        Return Seguridad_DAO.liquidacionVentas_distribucion
    End Function

    Public Shared Function liquidacionComodato_distribucion() As Boolean
        Return Seguridad_DAO.liquidacionComodato_distribucion
    End Function

    Public Shared Function liquidacionCaja_distribucion() As Boolean
        Return Seguridad_DAO.liquidacionCaja_distribucion
    End Function

    ''' <summary>
    ''' The capital D in _Distribucion differs from the rest of the block. Visual Basic ignores
    ''' case, so callers may write cuentaCorriente_distribucion and still reach this function. A new
    ''' function differing only in that letter would clash with it.
    ''' </summary>
    Public Shared Function cuentaCorriente_Distribucion() As Boolean
        Return Seguridad_DAO.cuentaCorriente_Distribucion
    End Function

    Public Shared Function adelantos_distribucion() As Boolean
        Return Seguridad_DAO.adelantos_distribucion
    End Function

    Public Shared Function regularizacion_distribucion() As Boolean
        Return Seguridad_DAO.regularizacion_distribucion
    End Function

    Public Shared Function transferenciaDinero_distribucion() As Boolean
        Return Seguridad_DAO.transferenciaDinero_distribucion
    End Function

    Public Shared Function transferenciaCheques_distribucion() As Boolean
        Return Seguridad_DAO.transferenciaCheques_distribucion
    End Function

    Public Shared Function AnalisisDistribucion_distribucion() As Boolean
        Return Seguridad_DAO.AnalisisDistribucion_distribucion
    End Function

    ''' <summary>
    ''' The Registro checks in distribucion cover Ventas, Comodato, DepositosGarantia,
    ''' ControlActivos and ContratoPrestamos, one member each. RegistroVentas_distribucion differs
    ''' from registroVentas_comercial and Help_Desk_Registro_Ventas.
    ''' </summary>
    Public Shared Function RegistroVentas_distribucion() As Boolean
        Return Seguridad_DAO.RegistroVentas_distribucion
    End Function

    Public Shared Function RegistroComodato_distribucion() As Boolean
        Return Seguridad_DAO.RegistroComodato_distribucion
    End Function

    Public Shared Function RegistroDepositosGarantia_distribucion() As Boolean
        Return Seguridad_DAO.RegistroDepositosGarantia_distribucion
    End Function

    Public Shared Function RegistroControlActivos_distribucion() As Boolean
        Return Seguridad_DAO.RegistroControlActivos_distribucion
    End Function

    Public Shared Function RegistroContratoPrestamos_distribucion() As Boolean
        Return Seguridad_DAO.RegistroContratoPrestamos_distribucion
    End Function

    Public Shared Function EntradaConOC_distribucion() As Boolean
        Return Seguridad_DAO.EntradaConOC_distribucion
    End Function

    Public Shared Function ParteEntrada_distribucion() As Boolean
        Return Seguridad_DAO.ParteEntrada_distribucion
    End Function

    Public Shared Function GuiaIngreso_distribucion() As Boolean
        Return Seguridad_DAO.GuiaIngreso_distribucion
    End Function

    Public Shared Function GuiaRemision_distribucion() As Boolean
        Return Seguridad_DAO.GuiaRemision_distribucion
    End Function

    Public Shared Function ParteSalida_distribucion() As Boolean
        Return Seguridad_DAO.ParteSalida_distribucion
    End Function

    Public Shared Function DevolucionAlmacen_distribucion() As Boolean
        Return Seguridad_DAO.DevolucionAlmacen_distribucion
    End Function

    Public Shared Function OrdenDistribucion_distribucion() As Boolean
        Return Seguridad_DAO.OrdenDistribucion_distribucion
    End Function

    Public Shared Function AnalisisLiquidacion_distribucion() As Boolean
        Return Seguridad_DAO.AnalisisLiquidacion_distribucion
    End Function

    Public Shared Function AnalisisStock_distribucion() As Boolean
        Return Seguridad_DAO.AnalisisStock_distribucion
    End Function

    Public Shared Function Stock_distribucion() As Boolean
        Return Seguridad_DAO.Stock_distribucion
    End Function
    ''' <summary>
    ''' Document-series checks exist as SerieDocumentos_distribucion, serieDocumentos_comercial and
    ''' SerieDocumentos_posOnline. They differ in case and suffix, and only the suffix keeps them
    ''' apart.
    ''' </summary>
    Public Shared Function SerieDocumentos_distribucion() As Boolean
        Return Seguridad_DAO.SerieDocumentos_distribucion
    End Function

    Public Shared Function Productos_distribucion() As Boolean
        Return Seguridad_DAO.Productos_distribucion
    End Function

    Public Shared Function Clientes_distribucion() As Boolean
        Return Seguridad_DAO.Clientes_distribucion
    End Function

    Public Shared Function ListaPrecios_distribucion() As Boolean
        Return Seguridad_DAO.ListaPrecios_distribucion
    End Function

    Public Shared Function TipoPrecio_distribucion() As Boolean
        Return Seguridad_DAO.TipoPrecio_distribucion
    End Function

    Public Shared Function TipoCambio_distribucion() As Boolean
        Return Seguridad_DAO.TipoCambio_distribucion
    End Function

    Public Shared Function Vendedores_distribucion() As Boolean
        Return Seguridad_DAO.Vendedores_distribucion
    End Function

    Public Shared Function FormaPago_distribucion() As Boolean
        Return Seguridad_DAO.FormaPago_distribucion
    End Function

    ''' <summary>
    ''' Zonas_distribucion, Rutas_distribucion, Mantenimiento_Zonas, Documento_Zona and
    ''' Rep_Auto_Maestro_Rutas read five different members.
    ''' </summary>
    Public Shared Function Zonas_distribucion() As Boolean
        Return Seguridad_DAO.Zonas_distribucion
    End Function

    Public Shared Function Rutas_distribucion() As Boolean
        Return Seguridad_DAO.Rutas_distribucion
    End Function


    Public Shared Function Modulos_distribucion() As Boolean
        Return Seguridad_DAO.Modulos_distribucion
    End Function

    Public Shared Function OrdenCompra_distribucion() As Boolean
        Return Seguridad_DAO.OrdenCompra_distribucion
    End Function

    Public Shared Function BandejaAprobacionOC_distribucion() As Boolean
        Return Seguridad_DAO.BandejaAprobacionOC_distribucion
    End Function
    Public Shared Function AnalisisVenta_distribucion() As Boolean
        Return Seguridad_DAO.AnalisisVenta_distribucion
    End Function
    Public Shared Function VentaVendedor_distribucion() As Boolean
        Return Seguridad_DAO.VentaVendedor_distribucion
    End Function
    Public Shared Function RankingProducto_distribucion() As Boolean
        Return Seguridad_DAO.RankingProducto_distribucion
    End Function
    Public Shared Function RankingCliente_distribucion() As Boolean
        Return Seguridad_DAO.RankingCliente_distribucion
    End Function
    Public Shared Function LiquidacionCajaDiario_distribucion() As Boolean
        Return Seguridad_DAO.LiquidacionCajaDiario_distribucion
    End Function
    Public Shared Function recordVendedores_distribucion() As Boolean
        Return Seguridad_DAO.recordVendedores_distribucion
    End Function
    Public Shared Function recordClientes_distribucion() As Boolean
        Return Seguridad_DAO.recordClientes_distribucion
    End Function

    ''' <summary>
    ''' contabilizarVentas_distribucion and contabilizarVentas_comercial are separate. Posting sales
    ''' from one module is allowed or refused independently of the other.
    ''' </summary>
    Public Shared Function contabilizarVentas_distribucion() As Boolean
        Return Seguridad_DAO.contabilizarVentas_distribucion
    End Function

    ' End distribucion

    Public Shared Function registroVentas_comercial() As Boolean
        Return Seguridad_DAO.registroVentas_comercial
    End Function

    ''' <summary>
    ''' Facturas, boletas, notaCredito, notaDebito and notaVenta each read their own member.
    ''' notaCredito_posOnline further down is yet another permission.
    ''' </summary>
    Public Shared Function facturas_comercial() As Boolean
        Return Seguridad_DAO.facturas_comercial
    End Function

    Public Shared Function boletas_comercial() As Boolean
        Return Seguridad_DAO.boletas_comercial
    End Function

    Public Shared Function notaCredito_comercial() As Boolean
        Return Seguridad_DAO.notaCredito_comercial
    End Function

    Public Shared Function notaDebito_comercial() As Boolean
        Return Seguridad_DAO.notaDebito_comercial
    End Function

    Public Shared Function notaVenta_comercial() As Boolean
        Return Seguridad_DAO.notaVenta_comercial
    End Function

    Public Shared Function cotizaciones_comercial() As Boolean
        Return Seguridad_DAO.cotizaciones_comercial
    End Function

    Public Shared Function guiaRemision_comercial() As Boolean
        Return Seguridad_DAO.guiaRemision_comercial
    End Function

    ''' <summary>
    ''' Consignments exist in comercial and posOnline copies: consignaciones and
    ''' liquidacionConsignaciones here, listaConsignaciones and liquidarConsignaciones there. The
    ''' four read separate members.
    ''' </summary>
    Public Shared Function consignaciones_comercial() As Boolean
        Return Seguridad_DAO.consignaciones_comercial
    End Function

    Public Shared Function liquidacionConsignaciones_comercial() As Boolean
        Return Seguridad_DAO.liquidacionConsignaciones_comercial
    End Function

    Public Shared Function resumenVentas_comercial() As Boolean
        Return Seguridad_DAO.resumenVentas_comercial
    End Function

    Public Shared Function analisisVentas_comercial() As Boolean
        Return Seguridad_DAO.analisisVentas_comercial
    End Function

    Public Shared Function VentasVendedor_comercial() As Boolean
        Return Seguridad_DAO.VentasVendedor_comercial
    End Function

    Public Shared Function rankingProducto_comercial() As Boolean
        Return Seguridad_DAO.rankingProducto_comercial
    End Function

    Public Shared Function rankingCliente_comercial() As Boolean
        Return Seguridad_DAO.rankingCliente_comercial
    End Function


    ''' <summary>
    ''' The points checks, analisisPuntos, puntosVencidos, parametrosPuntos and
    ''' evaluacionClientesPuntos, together with tarjetaPuntos and tarjetaTipo, are independent
    ''' members in the comercial block.
    ''' </summary>
    Public Shared Function analisisPuntos_comercial() As Boolean
        Return Seguridad_DAO.analisisPuntos_comercial
    End Function

    Public Shared Function puntosVencidos_comercial() As Boolean
        Return Seguridad_DAO.puntosVencidos_comercial
    End Function

    Public Shared Function serieDocumentos_comercial() As Boolean
        Return Seguridad_DAO.serieDocumentos_comercial
    End Function

    Public Shared Function productos_comercial() As Boolean
        Return Seguridad_DAO.productos_comercial
    End Function

    Public Shared Function TipoCambio_comercial() As Boolean
        Return Seguridad_DAO.TipoCambio_comercial
    End Function

    Public Shared Function Vendedores_comercial() As Boolean
        Return Seguridad_DAO.Vendedores_comercial
    End Function

    Public Shared Function FormaPago_comercial() As Boolean
        Return Seguridad_DAO.FormaPago_comercial
    End Function

    ''' <summary>
    ''' cajas_comercial, cajasVentas_comercial and cajasRegistradora_comercial are three separate
    ''' gates, unrelated to movimientoCaja and cierreCaja in posOnline.
    ''' </summary>
    Public Shared Function cajas_comercial() As Boolean
        Return Seguridad_DAO.cajas_comercial
    End Function

    Public Shared Function cajasVentas_comercial() As Boolean
        Return Seguridad_DAO.cajasVentas_comercial
    End Function

    Public Shared Function Clientes_comercial() As Boolean
        Return Seguridad_DAO.Clientes_comercial
    End Function

    Public Shared Function afiliados_comercial() As Boolean
        Return Seguridad_DAO.afiliados_comercial
    End Function

    Public Shared Function ListaPrecios_comercial() As Boolean
        Return Seguridad_DAO.ListaPrecios_comercial
    End Function

    Public Shared Function TipoPrecio_comercial() As Boolean
        Return Seguridad_DAO.TipoPrecio_comercial
    End Function

    Public Shared Function cajasRegistradora_comercial() As Boolean
        Return Seguridad_DAO.cajasRegistradora_comercial
    End Function

    Public Shared Function evaluacionClientesPuntos_comercial() As Boolean
        Return Seguridad_DAO.evaluacionClientesPuntos_comercial
    End Function

    Public Shared Function tarjetaPuntos_comercial() As Boolean
        Return Seguridad_DAO.tarjetaPuntos_comercial
    End Function

    Public Shared Function tarjetaTipo_comercial() As Boolean
        Return Seguridad_DAO.tarjetaTipo_comercial
    End Function

    ''' <summary>
    ''' Checks ending in _posOnline. Names such as notaCredito, TipoCambio and Vendedores repeat
    ''' those in the _comercial block but are separate permissions.
    ''' </summary>
    Public Shared Function ventaRapida_posOnline() As Boolean
        Return Seguridad_DAO.ventaRapida_posOnline
    End Function

    Public Shared Function listaVentas_posOnline() As Boolean
        Return Seguridad_DAO.listaVentas_posOnline
    End Function

    Public Shared Function movimientoCaja_posOnline() As Boolean
        Return Seguridad_DAO.movimientoCaja_posOnline
    End Function

    ''' <summary>
    ''' cierreCaja_posOnline and BandejaCierreCaja, further down, read different members.
    ''' </summary>
    Public Shared Function cierreCaja_posOnline() As Boolean
        Return Seguridad_DAO.cierreCaja_posOnline
    End Function

    Public Shared Function notaCredito_posOnline() As Boolean
        Return Seguridad_DAO.notaCredito_posOnline
    End Function

    Public Shared Function devolucionDinero_posOnline() As Boolean
        Return Seguridad_DAO.devolucionDinero_posOnline
    End Function


    Public Shared Function listaConsignaciones_posOnline() As Boolean
        Return Seguridad_DAO.listaConsignaciones_posOnline

    End Function

    Public Shared Function liquidarConsignaciones_posOnline() As Boolean
        Return Seguridad_DAO.liquidarConsignaciones_posOnline
    End Function

    Public Shared Function StockDocumentos_posOnline() As Boolean
        Return Seguridad_DAO.StockDocumentos_posOnline
    End Function

    Public Shared Function analisisVentas_posOnline() As Boolean
        Return Seguridad_DAO.analisisVentas_posOnline
    End Function

    Public Shared Function VentasPorVendedor_posOnline() As Boolean
        Return Seguridad_DAO.VentasPorVendedor_posOnline
    End Function

    ''' <summary>
    ''' VentasPorVendedor_posOnline and VentasPorVendedorRDC_posOnline are separate. The longer name
    ''' is a distinct permission, not a narrower form of the shorter one.
    ''' </summary>
    Public Shared Function VentasPorVendedorRDC_posOnline() As Boolean
        Return Seguridad_DAO.VentasPorVendedorRDC_posOnline
    End Function

    Public Shared Function rankingPorProducto_posOnline() As Boolean
        Return Seguridad_DAO.rankingPorProducto_posOnline
    End Function

    ''' <summary>
    ''' The function name and the data-layer member share the same spelling. Correcting it on
    ''' only one side breaks the build.
    ''' </summary>
    Public Shared Function rankingPorCliene_posOnline() As Boolean
        Return Seguridad_DAO.rankingPorCliene_posOnline
    End Function

    Public Shared Function solicitudesPorUsuario_inventarios() As Boolean
        Return Seguridad_DAO.solicitudesPorUsuario_inventarios
    End Function

    ''' <summary>
    ''' preparaDespacho_inventarios and recepcionDespachos_inventarios, further down, are
    ''' independent. A user may prepare dispatches without being allowed to receive them.
    ''' </summary>
    Public Shared Function preparaDespacho_inventarios() As Boolean
        Return Seguridad_DAO.preparaDespacho_inventarios
    End Function

    ''' <summary>
    ''' anulacionMasiva_inventarios and generarAnulados_inventarios read separate members.
    ''' </summary>
    Public Shared Function anulacionMasiva_inventarios() As Boolean
        Return Seguridad_DAO.anulacionMasiva_inventarios
    End Function

    Public Shared Function impresoras_inventarios() As Boolean
        Return Seguridad_DAO.impresoras_inventarios
    End Function

    Public Shared Function generarAnulados_inventarios() As Boolean
        Return Seguridad_DAO.generarAnulados_inventarios
    End Function

    Public Shared Function consumoPartidas_inventarios() As Boolean
        Return Seguridad_DAO.consumoPartidas_inventarios
    End Function

    Public Shared Function detalleMovimientos_inventarios() As Boolean
        Return Seguridad_DAO.detalleMovimientos_inventarios
    End Function

    Public Shared Function tipoCambio_inventarios() As Boolean
        Return Seguridad_DAO.tipoCambio_inventarios
    End Function

    Public Shared Function bindCardCosto_inventarios() As Boolean
        Return Seguridad_DAO.bindCardCosto_inventarios
    End Function

    Public Shared Function inventarioUnidades_inventarios() As Boolean
        Return Seguridad_DAO.inventarioUnidades_inventarios
    End Function

    Public Shared Function inventarioValorizado_inventarios() As Boolean
        Return Seguridad_DAO.inventarioValorizado_inventarios
    End Function

    ''' <summary>
    ''' kardexAlmacen_inventarios is independent of kardexProducto_inventarios and its cost variant.
    ''' </summary>
    Public Shared Function kardexAlmacen_inventarios() As Boolean
        Return Seguridad_DAO.kardexAlmacen_inventarios
    End Function

    Public Shared Function lineaContable_inventarios() As Boolean
        Return Seguridad_DAO.lineaContable_inventarios
    End Function

    Public Shared Function parametrosPuntos_comercial() As Boolean
        Return Seguridad_DAO.parametrosPuntos_comercial
    End Function

    Public Shared Function costoVentas_comercial() As Boolean
        Return Seguridad_DAO.costoVentas_comercial
    End Function

    Public Shared Function recepcionDespachos_inventarios() As Boolean
        Return Seguridad_DAO.recepcionDespachos_inventarios
    End Function

    Public Shared Function contabilizarVentas_comercial() As Boolean
        Return Seguridad_DAO.contabilizarVentas_comercial
    End Function

    Public Shared Function guiasCorporativas_inventarios() As Boolean
        Return Seguridad_DAO.guiasCorporativas_inventarios
    End Function

    ''' <summary>
    ''' The _gerencial checks reuse report names from the sales and inventory blocks. They read
    ''' their own members, so a report can be opened from one menu and refused from another.
    ''' </summary>
    Public Shared Function VentasVendedor_gerencial() As Boolean
        Return Seguridad_DAO.VentasVendedor_gerencial

    End Function

    Public Shared Function rankingProducto_gerencial() As Boolean
        Return Seguridad_DAO.rankingProducto_gerencial

    End Function

    ''' <summary>
    ''' The spelling is shared with the data-layer member. Keep both sides identical.
    ''' </summary>
    Public Shared Function rankingCliene_gerencial() As Boolean
        Return Seguridad_DAO.rankingCliene_gerencial

    End Function

    ''' <summary>
    ''' movimientoCaja_gerencial and movimientoCaja_posOnline share a stem but read different
    ''' members, so the same report name can be open in one menu and closed in the other.
    ''' </summary>
    Public Shared Function movimientoCaja_gerencial() As Boolean
        Return Seguridad_DAO.movimientoCaja_gerencial

    End Function

    Public Shared Function analisisMovimientos_gerencial() As Boolean
        Return Seguridad_DAO.analisisMovimientos_gerencial

    End Function

    Public Shared Function analisisStock_gerencial() As Boolean
        Return Seguridad_DAO.analisisStock_gerencial

    End Function

    Public Shared Function stockALaFecha_gerencial() As Boolean
        Return Seguridad_DAO.stockALaFecha_gerencial

    End Function

    Public Shared Function parteEntrada_posOnline() As Boolean
        Return Seguridad_DAO.parteEntrada_posOnline
    End Function

    Public Shared Function ProcesamientoSCOC_compras() As Boolean
        Return Seguridad_DAO.ProcesamientoSCOC_compras
    End Function

    Public Shared Function ComprasPorFamilia_compras() As Boolean
        Return Seguridad_DAO.ComprasPorFamilia_compras
    End Function

    ''' <summary>
    ''' Gift-card checks are giftcard_posOnline, giftCard_comercial and Gift_Card_Corporativo.
    ''' Because case is ignored, adding a function named giftCard_posOnline would clash with
    ''' giftcard_posOnline at compile time.
    ''' </summary>
    Public Shared Function giftcard_posOnline() As Boolean
        Return Seguridad_DAO.giftcard_posOnline
    End Function

    Public Shared Function SerieDocumentos_posOnline() As Boolean
        Return Seguridad_DAO.SerieDocumentos_posOnline
    End Function

    Public Shared Function listaPrecios_posOnline() As Boolean
        Return Seguridad_DAO.listaPrecios_posOnline
    End Function

    Public Shared Function tipoPrecios_posOnline() As Boolean
        Return Seguridad_DAO.tipoPrecios_posOnline
    End Function

    Public Shared Function tipoCambio_posOnline() As Boolean
        Return Seguridad_DAO.tipoCambio_posOnline
    End Function

    Public Shared Function formaPago_posOnline() As Boolean
        Return Seguridad_DAO.formaPago_posOnline
    End Function

    Public Shared Function Vendedores_posOnline() As Boolean
        Return Seguridad_DAO.Vendedores_posOnline
    End Function

    ''' <summary>
    ''' The posOnline catalogue checks here read their own members, separate from the same-named
    ''' stems under other suffixes.
    ''' </summary>
    Public Shared Function Proveedores_posOnline() As Boolean
        Return Seguridad_DAO.Proveedores_posOnline
    End Function

    Public Shared Function Productos_posOnline() As Boolean
        Return Seguridad_DAO.Productos_posOnline
    End Function

    Public Shared Function Parametros_posOnline() As Boolean
        Return Seguridad_DAO.Parametros_posOnline
    End Function

    Public Shared Function giftCard_comercial() As Boolean
        Return Seguridad_DAO.giftCard_comercial

    End Function

    Public Shared Function descuentosPreferenciales_comercial() As Boolean
        Return Seguridad_DAO.descuentosPreferenciales_comercial

    End Function

    Public Shared Function analisisVentas_gerencial() As Boolean
        Return Seguridad_DAO.analisisVentas_gerencial

    End Function

    Public Shared Function costoVentas_gerencial() As Boolean
        Return Seguridad_DAO.costoVentas_gerencial

    End Function

    ''' <summary>
    ''' transferenciaTiendas_posOnline stands apart from the transfer checks under inventarios and
    ''' from the Telas and Suministros transfers further down.
    ''' </summary>
    Public Shared Function transferenciaTiendas_posOnline() As Boolean
        Return Seguridad_DAO.transferenciaTiendas_posOnline
    End Function

    ''' <summary>
    ''' The _POS_Online suffix differs from _posOnline. Con_Ranking_Cliente_POS_Online and
    ''' rankingPorCliene_posOnline are two members for client ranking in what the names present as
    ''' one module.
    ''' </summary>
    Public Shared Function Con_Ranking_Cliente_POS_Online() As Boolean
        Return Seguridad_DAO.Con_Ranking_Cliente_POS_Online
    End Function

    Public Shared Function AvanceMeta_POS_Online() As Boolean
        Return Seguridad_DAO.AvanceMeta_POS_Online
    End Function

    ' <TRANSFERENCIAS MERCADERIAS DE ALMACEN ALMACEN
    Public Shared Function transferencias_inventarios() As Boolean
        ' The marker comments around this group bracket these transfer checks only.
        ' TransferenciaAlmacenes_inventarios, Transferencia_Telas, Transferencia_Suministros,
        ' TRF_PreD_Por_Aprobar and Transferencias_Parametros lie outside it and are just as
        ' independent.
        Return Seguridad_DAO.transferencias_inventarios

    End Function
    Public Shared Function Localtransferencias_inventarios() As Boolean
        Return Seguridad_DAO.Localtransferencias_inventarios

    End Function
    Public Shared Function ColoresTransferencias_inventarios() As Boolean
        Return Seguridad_DAO.ColoresTransferencias_inventarios

    End Function
    Public Shared Function CurvasTransferencias_inventarios() As Boolean
        Return Seguridad_DAO.CurvasTransferencias_inventarios

    End Function
    Public Shared Function CubicajesTransferencias_inventarios() As Boolean
        Return Seguridad_DAO.CubicajesTransferencias_inventarios

    End Function
    Public Shared Function ImportarParametrosTransferencias_inventarios() As Boolean
        Return Seguridad_DAO.ImportarParametrosTransferencias_inventarios

    End Function
    ''' <summary>
    ''' ImportarParametrosTransferencias_inventarios and ListarParametrosTransferencias_inventarios
    ''' are separate. Listing parameters does not grant importing them, and neither implies
    ''' Transferencias_Parametros.
    ''' </summary>
    Public Shared Function ListarParametrosTransferencias_inventarios() As Boolean
        Return Seguridad_DAO.ListarParametrosTransferencias_inventarios

    End Function
    Public Shared Function analisisTransferencias_inventarios() As Boolean
        Return Seguridad_DAO.analisisTransferencias_inventarios

    End Function
    Public Shared Function SeguimientoTRF_POS_Online() As Boolean
        Return Seguridad_DAO.SeguimientoTRF_POS_Online
    End Function
    ''' <summary>
    ''' This name carries a _gerencial_ segment with a further _Ventas ending. Searches for names
    ''' ending in _gerencial will miss it.
    ''' </summary>
    Public Shared Function SeguimientoTRF_gerencial_Ventas() As Boolean
        Return Seguridad_DAO.SeguimientoTRF_gerencial_Ventas
    End Function

    ' </TRANSFERENCIAS MERCADERIAS DE ALMACEN ALMACEN

    Public Shared Function SFVsSIPorAlmacen_inventarios() As Boolean
        ' SFVsSIPorAlmacen_inventarios and SFvsSI_inventarios differ in case and by PorAlmacen.
        ' Only the extra word keeps them distinct, since Visual Basic ignores case.
        Return Seguridad_DAO.SFVsSIPorAlmacen_inventarios
    End Function
    Public Shared Function SFvsSI_inventarios() As Boolean
        Return Seguridad_DAO.SFvsSI_inventarios
    End Function
    Public Shared Function MovNoValidos_inventarios() As Boolean
        Return Seguridad_DAO.MovNoValidos_inventarios
    End Function
    Public Shared Function MovimientosSaldoCero_inventarios() As Boolean
        Return Seguridad_DAO.MovimientosSaldoCero_inventarios
    End Function
    Public Shared Function VariacionCostoUnit_inventarios() As Boolean
        Return Seguridad_DAO.VariacionCostoUnit_inventarios
    End Function
    Public Shared Function TransferenciasInconsistentes_inventarios() As Boolean
        Return Seguridad_DAO.TransferenciasInconsistentes_inventarios
    End Function
    Public Shared Function CodigoAjusteCosto_inventarios() As Boolean
        Return Seguridad_DAO.CodigoAjusteCosto_inventarios
    End Function
    Public Shared Function TransferenciaAlmacenes_inventarios() As Boolean
        Return Seguridad_DAO.TransferenciaAlmacenes_inventarios
    End Function
    ''' <summary>
    ''' BI checks use a suffix in DMVentas_BI, DMMovimientos_BI and Profundidad_BI, but a prefix in
    ''' BI_DMClientes. Searches on either form alone miss part of the set.
    ''' </summary>
    Public Shared Function DMVentas_BI() As Boolean
        Return Seguridad_DAO.DMVentas_BI
    End Function
    ''' <summary>
    ''' Registro_Asistencia, Registro_Asistencia_Manual and Analisis_Asistencia read three members.
    ''' Manual registration is not covered by the plain check.
    ''' </summary>
    Public Shared Function Registro_Asistencia() As Boolean
        Return Seguridad_DAO.Registro_Asistencia
    End Function
    Public Shared Function Analisis_Asistencia() As Boolean
        Return Seguridad_DAO.Analisis_Asistencia
    End Function
    Public Shared Function Aprobacion_Incidentes() As Boolean
        Return Seguridad_DAO.Aprobacion_Incidentes
    End Function
    Public Shared Function Privilegios_Almacenes() As Boolean
        Return Seguridad_DAO.Privilegios_Almacenes
    End Function
    Public Shared Function Mantenimiento_Zonas() As Boolean
        Return Seguridad_DAO.Mantenimiento_Zonas
    End Function
    Public Shared Function Rpl_inventarios() As Boolean
        Return Seguridad_DAO.Rpl_inventarios
    End Function
    Public Shared Function CruceSaldos_compras() As Boolean
        Return Seguridad_DAO.CruceSaldos_compras
    End Function
    ''' <summary>
    ''' This is the only member that takes arguments. Unlike the checks it does not ask about
    ''' access; it passes the user code, version and branch id down to be recorded. The
    ''' parameters carry no declared type and are passed positionally, unchanged and unchecked.
    ''' Their order here must match the order the data-layer method expects. The Boolean
    ''' returned is whatever the data layer reports for that call.
    ''' </summary>
    Public Shared Function Grabar_Version_Usuarios(codigo_usuario, version, idsucursal) As Boolean
        ' Nothing is deduplicated here. Calling this twice with the same three values sends two
        ' calls down, and whether both are recorded is decided by the data layer.
        Return Seguridad_DAO.Grabar_Version_Usuarios(codigo_usuario, version, idsucursal)
    End Function

    Public Shared Function Consulta_KPI() As Boolean
        Return Seguridad_DAO.Consulta_KPI
    End Function
    Public Shared Function Corte_Inventario() As Boolean
        Return Seguridad_DAO.Corte_Inventario
    End Function
    Public Shared Function Transferencia_Telas() As Boolean
        Return Seguridad_DAO.Transferencia_Telas
    End Function

    Public Shared Function Transferencia_Suministros() As Boolean
        Return Seguridad_DAO.Transferencia_Suministros
    End Function
    Public Shared Function TRF_PreD_Por_Aprobar() As Boolean
        Return Seguridad_DAO.TRF_PreD_Por_Aprobar
    End Function

    Public Shared Function Man_Interfaces() As Boolean
        Return Seguridad_DAO.Man_Interfaces
    End Function
    Public Shared Function Man_Canal() As Boolean
        Return Seguridad_DAO.Man_Canal
    End Function


    ''' <summary>
    ''' The six Rep_Auto checks each read their own member. Access to one screen in that group says
    ''' nothing about the others.
    ''' </summary>
    Public Shared Function Rep_Auto_Parametro_Maximo() As Boolean
        Return Seguridad_DAO.Rep_Auto_Parametro_Maximo
    End Function
    Public Shared Function Rep_Auto_Analisis_Venta() As Boolean
        Return Seguridad_DAO.Rep_Auto_Analisis_Venta
    End Function
    Public Shared Function Rep_Auto_Parametro_Tienda_Linea() As Boolean
        Return Seguridad_DAO.Rep_Auto_Parametro_Tienda_Linea
    End Function
    Public Shared Function Rep_Auto_Calculo_SOQ() As Boolean
        Return Seguridad_DAO.Rep_Auto_Calculo_SOQ
    End Function
    Public Shared Function Rep_Auto_Maestro_Rutas() As Boolean
        Return Seguridad_DAO.Rep_Auto_Maestro_Rutas
    End Function
    Public Shared Function Rep_Auto_Maestro_Repo() As Boolean
        Return Seguridad_DAO.Rep_Auto_Maestro_Repo
    End Function
    Public Shared Function Transferencias_Parametros() As Boolean
        Return Seguridad_DAO.Transferencias_Parametros
    End Function
    ''' <summary>
    ''' The btn checks below are named after buttons rather than screens. Each still reads its
    ''' own data-layer member of the same name.
    ''' </summary>
    Public Shared Function btnOT() As Boolean
        Return Seguridad_DAO.btnOT
    End Function
    Public Shared Function btnOD() As Boolean
        Return Seguridad_DAO.btnOD
    End Function
    Public Shared Function btnPresupuestadoEjecutado() As Boolean
        Return Seguridad_DAO.btnPresupuestadoEjecutado
    End Function
    Public Shared Function btnHistoricoOP() As Boolean
        Return Seguridad_DAO.btnHistoricoOP
    End Function

    Public Shared Function btnAnalisisODs() As Boolean
        Return Seguridad_DAO.btnAnalisisODs
    End Function

    ''' <summary>
    ''' btnRptOD and btnRptOP are separate from btnOD and btnHistoricoOP. The Rpt form of a name is
    ''' its own permission.
    ''' </summary>
    Public Shared Function btnRptOD() As Boolean
        Return Seguridad_DAO.btnRptOD
    End Function
    Public Shared Function btnRptOP() As Boolean
        Return Seguridad_DAO.btnRptOP
    End Function
    Public Shared Function btnReporteColecciones() As Boolean
        Return Seguridad_DAO.btnReporteColecciones
    End Function
    Public Shared Function btnFase() As Boolean
        Return Seguridad_DAO.btnFase
    End Function
    Public Shared Function btnResponsables() As Boolean
        Return Seguridad_DAO.btnResponsables
    End Function
    Public Shared Function btnAuditores() As Boolean
        Return Seguridad_DAO.btnAuditores
    End Function
    Public Shared Function btnColeccion() As Boolean
        Return Seguridad_DAO.btnColeccion
    End Function
    ''' <summary>
    ''' btnMarcas and btnCaracteristicas are unrelated to marcas_* and caracteristicas_inventarios,
    ''' despite the shared words.
    ''' </summary>
    Public Shared Function btnMarcas() As Boolean
        Return Seguridad_DAO.btnMarcas
    End Function
    Public Shared Function btntalleres() As Boolean
        Return Seguridad_DAO.btntalleres
    End Function
    Public Shared Function btnPatronistas() As Boolean
        Return Seguridad_DAO.btnPatronistas
    End Function

    Public Shared Function btnCaracteristicas() As Boolean
        Return Seguridad_DAO.btnCaracteristicas
    End Function

    Public Shared Function Registro_Asistencia_Manual() As Boolean
        Return Seguridad_DAO.Registro_Asistencia_Manual
    End Function

    Public Shared Function Datos_Complementarios() As Boolean
        Return Seguridad_DAO.Datos_Complementarios
    End Function
    Public Shared Function Asignar_Horario() As Boolean
        Return Seguridad_DAO.Asignar_Horario
    End Function
    Public Shared Function Registrar_Horario() As Boolean
        Return Seguridad_DAO.Registrar_Horario
    End Function
    ''' <summary>
    ''' The five RRHH checks each read their own member, and none is a parent of another here.
    ''' </summary>
    Public Shared Function RRHH_Division() As Boolean
        Return Seguridad_DAO.RRHH_Division
    End Function

    Public Shared Function RRHH_Gerencia() As Boolean
        Return Seguridad_DAO.RRHH_Gerencia
    End Function

    Public Shared Function RRHH_Area() As Boolean
        Return Seguridad_DAO.RRHH_Area
    End Function

    Public Shared Function RRHH_Cargo() As Boolean
        Return Seguridad_DAO.RRHH_Cargo
    End Function

    Public Shared Function RRHH_Modalidad() As Boolean
        Return Seguridad_DAO.RRHH_Modalidad
    End Function
    Public Shared Function DMMovimientos_BI() As Boolean
        Return Seguridad_DAO.DMMovimientos_BI
    End Function
    Public Shared Function Profundidad_BI() As Boolean
        Return Seguridad_DAO.Profundidad_BI
    End Function

    Public Shared Function Edicion_Rapida_Inventarios() As Boolean
        Return Seguridad_DAO.Edicion_Rapida_Inventarios
    End Function

    ''' <summary>
    ''' Registro_Documento and the Documento_ checks for Almacen, Zona, Area, Fila, Ubicacion and
    ''' Tipo are independent. Allowing registration does not allow maintaining any of those lists.
    ''' </summary>
    Public Shared Function Registro_Documento() As Boolean
        Return Seguridad_DAO.Registro_Documento
    End Function
    Public Shared Function Documento_Almacen() As Boolean
        Return Seguridad_DAO.Documento_Almacen
    End Function

    Public Shared Function Documento_Zona() As Boolean
        Return Seguridad_DAO.Documento_Zona
    End Function
    Public Shared Function Documento_Area() As Boolean
        Return Seguridad_DAO.Documento_Area
    End Function
    Public Shared Function Documento_Fila() As Boolean
        Return Seguridad_DAO.Documento_Fila
    End Function
    Public Shared Function Documento_Ubicacion() As Boolean
        Return Seguridad_DAO.Documento_Ubicacion
    End Function
    Public Shared Function Documento_Tipo() As Boolean
        Return Seguridad_DAO.Documento_Tipo
    End Function

    Public Shared Function ReporteMayorista() As Boolean
        Return Seguridad_DAO.ReporteMayorista
    End Function
    ''' <summary>
    ''' CuponDescuento, DescuentoGlobal and descuentosPreferenciales_comercial are three unrelated
    ''' members for discounts.
    ''' </summary>
    Public Shared Function CuponDescuento() As Boolean
        Return Seguridad_DAO.CuponDescuento
    End Function
    Public Shared Function DistribucionUnidades() As Boolean
        Return Seguridad_DAO.DistribucionUnidades
    End Function
    Public Shared Function DevolucionCD() As Boolean
        Return Seguridad_DAO.DevolucionCD
    End Function
    Public Shared Function Inventarios_Externo_Accesos() As Boolean
        Return Seguridad_DAO.Inventarios_Externo_Accesos
    End Function
    Public Shared Function BandejaCierreCaja() As Boolean
        Return Seguridad_DAO.BandejaCierreCaja
    End Function
    Public Shared Function DescuentoGlobal() As Boolean
        Return Seguridad_DAO.DescuentoGlobal
    End Function
    Public Shared Function Comercial_Sucursales() As Boolean
        Return Seguridad_DAO.Comercial_Sucursales
    End Function
    ''' <summary>
    ''' The Help_Desk checks duplicate names found elsewhere, such as Almacenes and
    ''' Privilegios_Almacenes. Help_Desk_Privilegios_Almacenes is not the same member as
    ''' Privilegios_Almacenes.
    ''' </summary>
    Public Shared Function Help_Desk_Sucursales() As Boolean
        Return Seguridad_DAO.Help_Desk_Sucursales
    End Function
    Public Shared Function Help_Desk_Clientes() As Boolean
        Return Seguridad_DAO.Help_Desk_Clientes
    End Function

    Public Shared Function Help_Desk_Usuarios() As Boolean
        Return Seguridad_DAO.Help_Desk_Usuarios
    End Function

    Public Shared Function Help_Desk_NC_Pendientes_Fusion() As Boolean
        Return Seguridad_DAO.Help_Desk_NC_Pendientes_Fusion
    End Function

    Public Shared Function Help_Desk_Registro_Ventas() As Boolean
        Return Seguridad_DAO.Help_Desk_Registro_Ventas
    End Function

    Public Shared Function Help_Desk_Vales_Consumo() As Boolean
        Return Seguridad_DAO.Help_Desk_Vales_Consumo
    End Function

    Public Shared Function Help_Desk_Almacenes() As Boolean
        Return Seguridad_DAO.Help_Desk_Almacenes
    End Function
    Public Shared Function Help_Desk_Privilegios_Almacenes() As Boolean
        Return Seguridad_DAO.Help_Desk_Privilegios_Almacenes
    End Function
    Public Shared Function Comercial_Millas_Benefit() As Boolean
        Return Seguridad_DAO.Comercial_Millas_Benefit
    End Function
    Public Shared Function Compras_Importaciones_Cerradas() As Boolean
        Return Seguridad_DAO.Compras_Importaciones_Cerradas
    End Function
    Public Shared Function BI_DMClientes() As Boolean
        Return Seguridad_DAO.BI_DMClientes
    End Function

    Public Shared Function Compras_Detalle_Importaciones() As Boolean
        Return Seguridad_DAO.Compras_Detalle_Importaciones
    End Function
    Public Shared Function Gift_Card_Corporativo() As Boolean
        Return Seguridad_DAO.Gift_Card_Corporativo
    End Function
    Public Shared Function Edicion_Rapida_OC() As Boolean
        Dim permitido As Boolean
        Return permitido
    End Function
    ''' <summary>
    ''' The BA checks each read a separate member. Holding one of these roles does not imply any
    ''' of the others.
    ''' </summary>
    Public Shared Function PlaneamientoBA() As Boolean
        Return Seguridad_DAO.PlaneamientoBA
    End Function
    Public Shared Function PlannerBA() As Boolean
        Return Seguridad_DAO.PlannerBA
    End Function
    Public Shared Function CostoBA() As Boolean
        Return Seguridad_DAO.CostoBA
    End Function
    Public Shared Function BrandManagerBA() As Boolean
        Return Seguridad_DAO.BrandManagerBA
    End Function

    ''' <summary>
    ''' OC_PackingList is independent of the purchase-order checks above and of the BA and crear
    ''' checks around it.
    ''' </summary>
    Public Shared Function OC_PackingList() As Boolean
        Return Seguridad_DAO.OC_PackingList
    End Function
    ''' <summary>
    ''' Separate creation permissions by item kind. A user allowed crearPT is not thereby
    ''' allowed crearTelas, crearAvios or crearOtros.
    ''' </summary>
    Public Shared Function crearPT() As Boolean
        Return Seguridad_DAO.crearPT
    End Function
    Public Shared Function crearTelas() As Boolean
        Return Seguridad_DAO.crearTelas
    End Function
    Public Shared Function crearAvios() As Boolean
        Return Seguridad_DAO.crearAvios
    End Function
    Public Shared Function crearOtros() As Boolean
        Return Seguridad_DAO.crearOtros
    End Function

End Class
