Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Partial Public Class Actualizar_BD_BL

    ''' <summary>
    ''' Every member of this class is a Shared, parameterless method that calls the
    ''' Actualizar_BD_DAO member of the same name and returns its Boolean unchanged. Because the
    ''' members are Shared, no instance is needed and no state is kept between calls. A False from
    ''' the data layer reaches the caller as False. Nothing here catches exceptions, so an error
    ''' raised in the data layer reaches the caller as an exception rather than as False. Callers
    ''' that check only the Boolean must also handle exceptions.
    ''' </summary>
    Public Shared Function Campo_Add_IdAuditoria_Cabecera_Compensaciones() As Boolean

        ' Resultado is returned with no test in between, so this wrapper adds no validation of its
        ' own. The table, column and type affected are not chosen here, since nothing is passed to
        ' the data layer.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdAuditoria_Cabecera_Compensaciones
        ' Resultado only carries the value to the Return. Returning the data-layer result directly
        ' would behave the same, since nothing reads or changes it between the two lines.
        Return Resultado

    End Function
    ''' <summary>
    ''' This class keeps no record of which steps have already run. Calling a method twice calls the
    ''' data layer twice, so whether a repeat is harmless depends entirely on Actualizar_BD_DAO.
    ''' </summary>
    Public Shared Function Campo_Add_IdEmpresa_Cabecera_Compensaciones() As Boolean

        ' The data-layer member is written without parentheses, which Visual Basic accepts for a
        ' parameterless call. It is evaluated anew each time this wrapper runs, so no result is
        ' cached here.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdEmpresa_Cabecera_Compensaciones
        ' A True or False here covers the whole data-layer step at once. The caller cannot tell
        ' from this value which part of that step succeeded or failed.
        Return Resultado

    End Function
    ''' <summary>
    ''' The wrapper and the data-layer member it calls share exactly the same spelling, as with
    ''' every method in this file. Renaming one side without the other stops the call from
    ''' compiling.
    ''' </summary>
    Public Shared Function Campo_Add_IdCompensacion_Cabecera_Compensaciones() As Boolean

        ' IdCompensacion has one method for Cabecera_Compensaciones and another for
        ' Detalle_Compensaciones. Each name calls its own data-layer member. Picking the wrong one
        ' still compiles but reaches a different member.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdCompensacion_Cabecera_Compensaciones
        Return Resultado

    End Function
    ''' <summary>
    ''' IdPersona_Detalle_Compensaciones and Tipo_Persona_Detalle_Compensaciones are two separate
    ''' calls. A True from one says nothing about the other, so a caller that needs both must check
    ''' both results.
    ''' </summary>
    Public Shared Function Campo_Add_IdPersona_Detalle_Compensaciones() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdPersona_Detalle_Compensaciones
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Tipo_Persona_Detalle_Compensaciones() As Boolean

        ' This result is independent of the IdPersona call just above. Running only one of the
        ' pair leaves the other data-layer member uncalled.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Detalle_Compensaciones
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdCompensacion_Detalle_Compensaciones() As Boolean

        ' The same data-layer member name is used as the wrapper name. A search for this name
        ' therefore finds both layers.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdCompensacion_Detalle_Compensaciones
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdProvision_Detalle_Compensaciones() As Boolean

        ' IdProvision_Detalle_Compensaciones and IdTransaccion_Detalle_Compensaciones differ only
        ' in the middle word. Each resolves to its own data-layer member.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdProvision_Detalle_Compensaciones
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdTransaccion_Detalle_Compensaciones() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdTransaccion_Detalle_Compensaciones
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdCompensacion_Movimiento_Provision() As Boolean

        ' Movimiento_Provision and Movimiento_Documento each get an IdCompensacion method. The two
        ' calls are unrelated here, and neither result feeds the other.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdCompensacion_Movimiento_Provision
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdCompensacion_Movimiento_Documento() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdCompensacion_Movimiento_Documento
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Codigo_Concepto_Detalle_Compensaciones() As Boolean

        ' Codigo_Concepto and Partida for Detalle_Compensaciones have matching methods for
        ' Detalle_Voucher, Detalle_Documento and Liquidaciones_Detalle. Each suffix is a different
        ' data-layer member.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Concepto_Detalle_Compensaciones
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Partida_Detalle_Compensaciones() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Partida_Detalle_Compensaciones
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdProyecto_Cabecera_Compensaciones() As Boolean

        ' IdProyecto has methods for Cabecera_Compensaciones, Detalle_Voucher, Cabecera_Documento
        ' and Liquidaciones_Cabecera. Each name is a separate call, so adding one does not add the
        ' others.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdProyecto_Cabecera_Compensaciones
        Return Resultado

    End Function
    ''' <summary>
    ''' Detallle is spelled with three l's in this name, in both the wrapper and the data-layer
    ''' member. Correcting the spelling on one side only breaks the call.
    ''' </summary>
    Public Shared Function Campo_Add_DTC_Detallle_Compensaciones() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_DTC_Detallle_Compensaciones
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdCompensacion_Detalle_Chequera_Item() As Boolean

        ' IdCompensacion_Detalle_Chequera_Item and IdLiquidacion_Detalle_Chequera_Item, further
        ' down, are separate methods. Neither calls the other.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdCompensacion_Detalle_Chequera_Item
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdEmpresa_Cabecera_Chequera() As Boolean

        ' The three IdEmpresa chequera methods (Cabecera_Chequera, Detalle_Chequera and
        ' Detalle_Chequera_Item) each make one call. A caller stopping on the first False leaves
        ' the rest unrun.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdEmpresa_Cabecera_Chequera
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdEmpresa_Detalle_Chequera() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdEmpresa_Detalle_Chequera
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdEmpresa_Detalle_Chequera_Item() As Boolean

        ' This differs from the Detalle_Chequera method above only by the _Item suffix. That
        ' suffix selects a different data-layer member.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdEmpresa_Detalle_Chequera_Item
        Return Resultado

    End Function
    ''' <summary>
    ''' Codigo_Banco, Cuenta_Banco, Secuencia and Cheque come as four Detallle_Compensaciones
    ''' methods here and four Cabecera_Voucher methods further down. These are eight distinct
    ''' data-layer calls.
    ''' </summary>
    Public Shared Function Campo_Add_Codigo_Banco_Detallle_Compensaciones() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Banco_Detallle_Compensaciones
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Cuenta_Banco_Detallle_Compensaciones() As Boolean

        ' The Detallle spelling holds here too. It must be copied exactly when this method is
        ' referenced.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Cuenta_Banco_Detallle_Compensaciones
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Secuencia_Detallle_Compensaciones() As Boolean

        ' The name keeps the Detallle spelling. Secuencia_Cabecera_Voucher and
        ' Secuencia_Cabecera_Provision are separate methods with their own calls.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Secuencia_Detallle_Compensaciones
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Cheque_Detallle_Compensaciones() As Boolean

        ' Cheque_Detallle_Compensaciones and Cheque_Item_Detallle_Compensaciones are two different
        ' members. The shorter name does not cover the longer one.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Cheque_Detallle_Compensaciones
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Nombre_Comercial_M_Personas() As Boolean

        ' M_Personas gets only this one Campo_Add method in this file. Its result is returned with
        ' nothing else attached.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Nombre_Comercial_M_Personas
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdEmpresa_Cabecera_Voucher() As Boolean

        ' IdEmpresa, IdVoucher and IdAuditoria for Cabecera_Voucher are three consecutive methods
        ' that run independently. The order they appear in the file does not make them run
        ' together.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdEmpresa_Cabecera_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdVoucher_Cabecera_Voucher() As Boolean

        ' IdVoucher_Cabecera_Voucher and IdVoucher_Detalle_Voucher are distinct. Calling this one
        ' does not reach the Detalle member.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdVoucher_Cabecera_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdAuditoria_Cabecera_Voucher() As Boolean

        ' IdAuditoria has methods for Cabecera_Compensaciones, Cabecera_Voucher, Libro_Contable
        ' and several other names here. Each is its own call.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdAuditoria_Cabecera_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdVoucher_Detalle_Voucher() As Boolean

        ' Whatever this method returns is exactly what the data-layer member returned. No mapping
        ' or inversion is applied.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdVoucher_Detalle_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdPersona_Detalle_Voucher() As Boolean

        ' IdPersona_Detalle_Voucher mirrors IdPersona_Detalle_Compensaciones by name but calls a
        ' different data-layer member.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdPersona_Detalle_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Tipo_Persona_Detalle_Voucher() As Boolean

        ' Tipo_Persona has methods for Detalle_Compensaciones, Detalle_Voucher and
        ' Liquidaciones_Cabecera. A True here covers only the Detalle_Voucher call.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Detalle_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Codigo_Concepto_Detalle_Voucher() As Boolean

        ' Codigo_Concepto_Detalle_Voucher is one of four Codigo_Concepto methods in this file,
        ' each tied to a different suffix.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Concepto_Detalle_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Partida_Detalle_Voucher() As Boolean

        ' Partida_Detalle_Voucher is independent of Partida_Detalle_Compensaciones and
        ' Partida_Detalle_Documento, even though the names share a prefix.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Partida_Detalle_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Codigo_Estado_Area_Trabajo() As Boolean

        ' Codigo_Estado_Area_Trabajo and Codigo_Estado_Libro_Contable are adjacent but separate. A
        ' False from the first does not prevent the second from being called.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Estado_Area_Trabajo
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Codigo_Estado_Libro_Contable() As Boolean

        ' Libro_Contable and Libro_Contable_Automatico each have their own Codigo_Estado method.
        ' This one does not touch the _Automatico member.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Estado_Libro_Contable
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdAuditoria_Libro_Contable() As Boolean

        ' Pairs with Codigo_Estado_Libro_Contable just above by name only. No call here links the
        ' two.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdAuditoria_Libro_Contable
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Codigo_Moneda_Cabecera_Voucher() As Boolean

        ' Codigo_Moneda_Cabecera_Voucher is the only Codigo_Moneda method in this file. Its
        ' Boolean is passed back unchanged.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Moneda_Cabecera_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdProyecto_Detalle_Voucher() As Boolean

        ' IdProyecto_Detalle_Voucher and IdProyecto_Cabecera_Documento share a prefix but are
        ' separate members.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdProyecto_Detalle_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdProvision_Cabecera_Voucher() As Boolean

        ' IdProvision_Cabecera_Voucher and IdVoucher_Cabecera_Provision below name the same two
        ' words in opposite order. Each calls its own member, and calling one does not call the
        ' other.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdProvision_Cabecera_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdVoucher_Cabecera_Provision() As Boolean

        ' This is the reverse of IdProvision_Cabecera_Voucher. A True here says nothing about
        ' whether that method ran.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdVoucher_Cabecera_Provision
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Flag_Predeterminado_Cabecera_Chequera() As Boolean

        ' Flag_Predeterminado_Cabecera_Chequera is the only Flag_ method for Cabecera_Chequera.
        ' Its result passes straight through.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Flag_Predeterminado_Cabecera_Chequera
        Return Resultado

    End Function
    ''' <summary>
    ''' Tabla_Add_ERP_Usuario_Proyecto and Campo_Add_Flag_Elige_Proyecto_Sys_Usuarios are separate
    ''' calls with no link between them here. One returning False does not stop the other from being
    ''' called.
    ''' </summary>
    Public Shared Function Tabla_Add_ERP_Usuario_Proyecto() As Boolean

        ' The name begins Tabla_Add_ERP while the other Tabla_Add names in this file do not. The
        ' wrapper still only forwards to the identically named data-layer member.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_ERP_Usuario_Proyecto
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Flag_Elige_Proyecto_Sys_Usuarios() As Boolean

        ' Sys_Usuarios appears only in this method name in this file. The call takes no user or
        ' flag value, so any content is fixed in the data layer.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Flag_Elige_Proyecto_Sys_Usuarios
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdVoucher_Cabecera_Compensaciones() As Boolean

        ' IdVoucher_Cabecera_Compensaciones and IdCompensacion_Cabecera_Voucher below are another
        ' reversed pair. Running one leaves the other uncalled.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdVoucher_Cabecera_Compensaciones
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdCompensacion_Cabecera_Voucher() As Boolean

        ' The reverse of the method above. Neither checks the other's result.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdCompensacion_Cabecera_Voucher
        Return Resultado

    End Function
    ''' <summary>
    ''' No value is passed in, so the record and what is written to it are fixed inside
    ''' Actualizar_BD_DAO.Registro_Update_M_Parametros_1. The Boolean is the only result the caller
    ''' gets back.
    ''' </summary>
    Public Shared Function Registro_Update_M_Parametros_1() As Boolean

        ' Registro_Update_M_Parametros_1 is the only method here whose name begins Registro_. It
        ' is still forwarded the same way: one call, with its Boolean returned as is.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Registro_Update_M_Parametros_1
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdVoucher_Detalle_Chequera() As Boolean

        ' IdVoucher has methods for Detalle_Chequera, Cabecera_Documento, Movimiento_Cuenta_Banco
        ' and Transferencia_Banco, among others. Each is a separate data-layer call.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdVoucher_Detalle_Chequera
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Codigo_Banco_Cabecera_Voucher() As Boolean

        ' This is the first of the four Cabecera_Voucher bank methods (Codigo_Banco, Cuenta_Banco,
        ' Secuencia and Cheque). They match the Detallle_Compensaciones four by name only.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Banco_Cabecera_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Cuenta_Banco_Cabecera_Voucher() As Boolean

        ' This is independent of Codigo_Banco_Cabecera_Voucher above. A False from that one does
        ' not stop this call.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Cuenta_Banco_Cabecera_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Secuencia_Cabecera_Voucher() As Boolean

        ' Secuencia_Cabecera_Voucher and Secuencia_Cabecera_Provision are separate members despite
        ' the shared prefix.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Secuencia_Cabecera_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Cheque_Cabecera_Voucher() As Boolean

        ' Cheque_Cabecera_Voucher and Cheque_Cabecera_Provision call different data-layer members.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Cheque_Cabecera_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Cheque_Item_Detallle_Compensaciones() As Boolean

        ' Cheque_Item with the Detallle spelling is distinct from Cheque_Detallle_Compensaciones.
        ' Both names must be kept exactly as written.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Cheque_Item_Detallle_Compensaciones
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Libro_Contable_Cierre_Anio() As Boolean

        ' Tabla_Add_Libro_Contable_Cierre_Anio and Tabla_Add_Libro_Contable_Automatico are
        ' independent calls. Neither result is checked before the other runs.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Libro_Contable_Cierre_Anio
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Libro_Contable_Automatico() As Boolean

        ' Returning True here does not run the _Automatico column methods that follow. Those are
        ' separate calls the caller must make.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Libro_Contable_Automatico
        Return Resultado

    End Function
    ''' <summary>
    ''' No method in this class calls another. Nothing here makes
    ''' Tabla_Add_Libro_Contable_Automatico run before
    ''' Campo_Add_IdAuditoria_Libro_Contable_Automatico or
    ''' Campo_Add_Codigo_Estado_Libro_Contable_Automatico. The caller sets the order, and the order
    ''' of methods in this file carries no meaning at run time.
    ''' </summary>
    Public Shared Function Campo_Add_IdAuditoria_Libro_Contable_Automatico() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdAuditoria_Libro_Contable_Automatico
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Codigo_Estado_Libro_Contable_Automatico() As Boolean

        ' Codigo_Estado_Libro_Contable_Automatico is separate from Codigo_Estado_Libro_Contable.
        ' The _Automatico suffix selects its own member.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Estado_Libro_Contable_Automatico
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Cuenta_Automatica() As Boolean

        ' Tabla_Add_Cuenta_Automatica and Tabla_Add_Plan_Contable_Cuenta_Automatica are different
        ' members. The longer name is not covered by this call.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Cuenta_Automatica
        Return Resultado

    End Function
    ''' <summary>
    ''' Tabla_Add_Plan_Contable_Cabecera, Tabla_Add_Plan_Contable_Empresa_Anio and
    ''' Tabla_Add_Plan_Contable are three independent calls. A False from one does not prevent the
    ''' next from being called unless the caller checks each result.
    ''' </summary>
    Public Shared Function Tabla_Add_Plan_Contable_Cabecera() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Plan_Contable_Cabecera
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Plan_Contable_Empresa_Anio() As Boolean

        ' Plan_Contable_Empresa_Anio sits between the other two Plan_Contable table methods in the
        ' file. Its position does not order it at run time.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Plan_Contable_Empresa_Anio
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Plan_Contable() As Boolean

        ' Column methods on Plan_Contable (Anexo_Obligatorio, Flag_Migrado and IdTipoAnexo) come
        ' later in the file and are called separately from this one.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Plan_Contable
        Return Resultado

    End Function
    ''' <summary>
    ''' The Boolean is the only result here. This class neither calls the added function nor checks
    ''' it afterwards.
    ''' </summary>
    Public Shared Function Funcion_Add_Obtiene_Detalle_Provision() As Boolean

        ' Funcion_Add_Obtiene_Detalle_Provision is the only method here whose name begins
        ' Funcion_. It is forwarded like the rest.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Funcion_Add_Obtiene_Detalle_Provision
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Compras_Proforma_Cabecera() As Boolean

        ' The Compras_Proforma_Cabecera table method and its Fecha and Glosa column methods are
        ' three separate calls. A caller controls whether the columns follow a True from this one.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Compras_Proforma_Cabecera
        Return Resultado

    End Function
    ''' <summary>
    ''' Like the other Campo_Add methods, this one does not confirm that Compras_Proforma_Cabecera
    ''' exists first. Any such check belongs to the data layer or to the order the caller uses.
    ''' </summary>
    Public Shared Function Campo_Add_Fecha_Compras_Proforma_Cabecera() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Fecha_Compras_Proforma_Cabecera
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Glosa_Compras_Proforma_Cabecera() As Boolean

        ' Glosa here is spelled with a lowercase l. Campo_Add_GLosa_Detalle_Documento further down
        ' uses a capital L. Each spelling matches its own data-layer member.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Glosa_Compras_Proforma_Cabecera
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Compras_Solicitud_Detalle_Proforma() As Boolean

        ' Compras_Solicitud_Detalle_Proforma has two Cantidad_Proforma column methods after it.
        ' Both are separate calls.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Compras_Solicitud_Detalle_Proforma
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Cantidad_Proforma_Compras_Solicitud_Detalle_Proforma() As Boolean

        ' This name and the one below differ only by _Solicitud_ after Cantidad_Proforma. Swapping
        ' them still compiles but calls the other member.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Cantidad_Proforma_Compras_Solicitud_Detalle_Proforma
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Cantidad_Proforma_Solicitud_Compras_Solicitud_Detalle_Proforma() As Boolean

        ' The longer of the two Cantidad_Proforma names, it resolves to its own data-layer member.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Cantidad_Proforma_Solicitud_Compras_Solicitud_Detalle_Proforma
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Compras_Proforma_Proveedor() As Boolean

        ' Compras_Proforma_Proveedor and Compras_Proforma_Proveedor_Detalle are two table methods.
        ' Calling this one does not call the _Detalle one.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Compras_Proforma_Proveedor
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Compras_Proforma_Proveedor_Detalle() As Boolean

        ' Cantidad_Aprobada, Obs and the Campo_Update for Fecha_Entrega all target
        ' Compras_Proforma_Proveedor_Detalle by name. Each makes its own call.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Compras_Proforma_Proveedor_Detalle
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Cantidad_Aprobada_Compras_Proforma_Proveedor_Detalle() As Boolean

        ' Cantidad_Aprobada is independent of the Cantidad_Proforma methods above, whose names
        ' refer to a different table.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Cantidad_Aprobada_Compras_Proforma_Proveedor_Detalle
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Obs_Compras_Proforma_Proveedor_Detalle() As Boolean

        ' Obs_Compras_Proforma_Proveedor_Detalle returns its own Boolean. It is not combined with
        ' Cantidad_Aprobada's result.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Obs_Compras_Proforma_Proveedor_Detalle
        Return Resultado

    End Function
    ''' <summary>
    ''' This is a Campo_Update rather than a Campo_Add. It still passes no arguments, so the change
    ''' made to the column is defined entirely in the data layer.
    ''' </summary>
    Public Shared Function Campo_Update_Fecha_Entrega_Compras_Proforma_Proveedor_Detalle() As Boolean

        ' This is the only Campo_Update method in this file. It returns a Boolean in the same way
        ' as the Campo_Add methods.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Update_Fecha_Entrega_Compras_Proforma_Proveedor_Detalle
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Compras_Orden_Cabecera() As Boolean

        ' Compras_Orden_Cabecera has no column methods in this file, so this single call is all
        ' this class offers for it.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Compras_Orden_Cabecera
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_CentroCosto_Cabecera() As Boolean

        ' CentroCosto_Cabecera, CentroCosto_Empresa, CentroCosto and CentroCosto_Destino_Contable
        ' are four independent table methods. A caller wanting all four must call and check each.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_CentroCosto_Cabecera
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_CentroCosto_Empresa() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_CentroCosto_Empresa
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_CentroCosto() As Boolean

        ' The plain Tabla_Add_CentroCosto name differs from the three longer CentroCosto names.
        ' Each maps to its own member.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_CentroCosto
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_CentroCosto_Destino_Contable() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_CentroCosto_Destino_Contable
        Return Resultado

    End Function
    Public Shared Function Campo_Add_ICE_Soles_Detallle_Provision() As Boolean

        ' ICE_Soles and ICE_Dolares are two separate Detallle_Provision columns by name, both
        ' using the three-l spelling. Neither call includes the other.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_ICE_Soles_Detallle_Provision
        Return Resultado

    End Function
    Public Shared Function Campo_Add_ICE_Dolares_Detallle_Provision() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_ICE_Dolares_Detallle_Provision
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdAuditoria_Cuenta_Automatica() As Boolean

        ' IdAuditoria_Cuenta_Automatica and IdAuditoria_Plan_Contable_Cuenta_Automatica are
        ' distinct members.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdAuditoria_Cuenta_Automatica
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Plan_Contable_Cuenta_Automatica() As Boolean

        ' Tabla_Add_Plan_Contable_Cuenta_Automatica is separate from Tabla_Add_Cuenta_Automatica.
        ' Its IdAuditoria and Codigo_Estado columns have their own methods further down.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Plan_Contable_Cuenta_Automatica
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdVoucher_Cabecera_Documento() As Boolean

        ' IdVoucher_Cabecera_Documento and IdKardex_Cabecera_Documento are consecutive but
        ' independent calls.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdVoucher_Cabecera_Documento
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdKardex_Cabecera_Documento() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdKardex_Cabecera_Documento
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdTransaccion_Cabecera_Voucher() As Boolean

        ' IdTransaccion_Cabecera_Voucher and IdTransaccion_Cabecera_Kardex below are separate.
        ' IdTransaccion_Detalle_Compensaciones is a third, unrelated member.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdTransaccion_Cabecera_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdTransaccion_Cabecera_Kardex() As Boolean

        ' Cabecera_Kardex appears only in this method name here. Its Boolean is returned
        ' unchanged.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdTransaccion_Cabecera_Kardex
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Cuenta_Detalle_Documento() As Boolean

        ' Cuenta, Partida and Codigo_Concepto for Detalle_Documento are three separate calls. A
        ' True from one does not imply the others ran.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Cuenta_Detalle_Documento
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Partida_Detalle_Documento() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Partida_Detalle_Documento
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Codigo_Concepto_Detalle_Documento() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Concepto_Detalle_Documento
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Numero_Establecimiento_Cabecera_Documento() As Boolean

        ' Numero_Establecimiento and Numero_Punto_Emision for Cabecera_Documento are adjacent but
        ' independent. Each returns only its own result.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Numero_Establecimiento_Cabecera_Documento
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Numero_Punto_Emision_Cabecera_Documento() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Numero_Punto_Emision_Cabecera_Documento
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdVendedor_Cabecera_Documento() As Boolean

        ' IdVendedor, IdProyecto and Autorizacion for Cabecera_Documento each call one member.
        ' Nothing is passed to any of them.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdVendedor_Cabecera_Documento
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdProyecto_Cabecera_Documento() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdProyecto_Cabecera_Documento
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Autorizacion_Cabecera_Documento() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Autorizacion_Cabecera_Documento
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdAuditoria_Plan_Contable_Cuenta_Automatica() As Boolean

        ' The IdAuditoria and Codigo_Estado methods for Plan_Contable_Cuenta_Automatica are called
        ' separately from Tabla_Add_Plan_Contable_Cuenta_Automatica.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdAuditoria_Plan_Contable_Cuenta_Automatica
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Codigo_Estado_Plan_Contable_Cuenta_Automatica() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Estado_Plan_Contable_Cuenta_Automatica
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Codigo_Estado_M_CuentaBanco() As Boolean

        ' Codigo_Estado_M_CuentaBanco and Codigo_Estado_M_CuentaBanco_Cuenta differ by the _Cuenta
        ' suffix and reach different members.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Estado_M_CuentaBanco
        Return Resultado

    End Function
    ''' <summary>
    ''' Tabla_Add_M_CuentaBanco_Cuenta is followed by its Campo_Add_Codigo_Estado and
    ''' Campo_Add_IdAuditoria methods. As with the other table and column groups, this class gives
    ''' no guarantee about the order they run in.
    ''' </summary>
    Public Shared Function Tabla_Add_M_CuentaBanco_Cuenta() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_M_CuentaBanco_Cuenta
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Codigo_Estado_M_CuentaBanco_Cuenta() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Estado_M_CuentaBanco_Cuenta
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdAuditoria_M_CuentaBanco_Cuenta() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdAuditoria_M_CuentaBanco_Cuenta
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Codigo_Estado_M_Partidas_Contable() As Boolean

        ' Codigo_Estado and IdAuditoria for M_Partidas_Contable are a pair by name only. Each is
        ' called on its own.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Estado_M_Partidas_Contable
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdAuditoria_M_Partidas_Contable() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdAuditoria_M_Partidas_Contable
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Movimiento_Cabecera_Voucher() As Boolean

        ' Movimiento_Cabecera_Voucher is a column name here, not one of the Movimiento_Provision
        ' or Movimiento_Documento methods.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Movimiento_Cabecera_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdVoucher_Movimiento_Cuenta_Banco() As Boolean

        ' IdVoucher_Movimiento_Cuenta_Banco is independent of the M_CuentaBanco methods above
        ' despite the similar words.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdVoucher_Movimiento_Cuenta_Banco
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Sunat_Detracciones_Tipo_Bien_Servicio() As Boolean

        ' Tabla_Add_Sunat_Detracciones_Tipo_Bien_Servicio and the two Codigo_Detraccion column
        ' methods after it are three separate calls.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Sunat_Detracciones_Tipo_Bien_Servicio
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Codigo_Detraccion_Cabecera_Provision() As Boolean

        ' Codigo_Detraccion has one method for Cabecera_Provision and one for
        ' Documentos_Recepcion_Cabecera. This call reaches only the Cabecera_Provision member.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Detraccion_Cabecera_Provision
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Codigo_Detraccion_Documentos_Recepcion_Cabecera() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Detraccion_Documentos_Recepcion_Cabecera
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Codigo_Transferencia_Cabecera_Voucher() As Boolean

        ' Codigo_Transferencia_Cabecera_Voucher and IdVoucher_Transferencia_Banco below are named
        ' as counterparts but do not call each other.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Transferencia_Cabecera_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdVoucher_Transferencia_Banco() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdVoucher_Transferencia_Banco
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Flag_Pago_Masivo_M_CuentaBanco() As Boolean

        ' Flag_Pago_Masivo_M_CuentaBanco is separate from the Codigo_Estado_M_CuentaBanco method
        ' earlier in the file.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Flag_Pago_Masivo_M_CuentaBanco
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_M_Personas_Cuenta_Banco() As Boolean

        ' M_Personas_Cuenta_Banco gets Flag_Detraccion and Tipo_Cuenta column methods elsewhere in
        ' this file, each called on its own.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_M_Personas_Cuenta_Banco
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Flag_Detraccion_M_Personas_Cuenta_Banco() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Flag_Detraccion_M_Personas_Cuenta_Banco
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdEmpresa_Movimiento_Provision() As Boolean

        ' IdEmpresa_Movimiento_Provision is one of several Movimiento_Provision columns here,
        ' alongside IdCompensacion, IdLiquidacion and IdFinanciamiento, each a separate call.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdEmpresa_Movimiento_Provision
        Return Resultado

    End Function
    ''' <summary>
    ''' The Liquidaciones methods, from Tabla_Add_Liquidaciones_Cabecera through
    ''' Campo_Add_Tipo_Persona_Liquidaciones_Cabecera, are each called separately. A caller that
    ''' stops on the first False leaves the later ones unrun. A caller that continues runs them
    ''' regardless.
    ''' </summary>
    Public Shared Function Tabla_Add_Liquidaciones_Cabecera() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Liquidaciones_Cabecera
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdProyecto_Liquidaciones_Cabecera() As Boolean

        ' IdProyecto and Importe for Liquidaciones_Cabecera are independent column calls after the
        ' table method above.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdProyecto_Liquidaciones_Cabecera
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Importe_Liquidaciones_Cabecera() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Importe_Liquidaciones_Cabecera
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Liquidaciones_Detalle() As Boolean

        ' Tabla_Add_Liquidaciones_Detalle is called separately from
        ' Tabla_Add_Liquidaciones_Cabecera. A True from that one does not run this.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Liquidaciones_Detalle
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Cuenta_Liquidaciones_Detalle() As Boolean

        ' Cuenta, Partida, Codigo_Concepto, Analitico_Contable and DTC for Liquidaciones_Detalle
        ' are five separate methods with no shared result.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Cuenta_Liquidaciones_Detalle
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Partida_Liquidaciones_Detalle() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Partida_Liquidaciones_Detalle
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Codigo_Concepto_Liquidaciones_Detalle() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Codigo_Concepto_Liquidaciones_Detalle
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Analitico_Contable_Liquidaciones_Detalle() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Analitico_Contable_Liquidaciones_Detalle
        Return Resultado

    End Function
    Public Shared Function Campo_Add_DTC_Liquidaciones_Detalle() As Boolean

        ' DTC_Liquidaciones_Detalle and DTC_Detallle_Compensaciones are different members. Only
        ' the latter uses the three-l spelling.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_DTC_Liquidaciones_Detalle
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdLiquidacion_Cabecera_Voucher() As Boolean

        ' IdLiquidacion has methods for Cabecera_Voucher, Movimiento_Provision and
        ' Detalle_Chequera_Item. These are three calls, none made by the others.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdLiquidacion_Cabecera_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdLiquidacion_Movimiento_Provision() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdLiquidacion_Movimiento_Provision
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdLiquidacion_Detalle_Chequera_Item() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdLiquidacion_Detalle_Chequera_Item
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdPersona_Liquidaciones_Cabecera() As Boolean

        ' IdPersona and Tipo_Persona for Liquidaciones_Cabecera come after the IdLiquidacion
        ' columns in the file but run only when the caller calls them.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdPersona_Liquidaciones_Cabecera
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Tipo_Persona_Liquidaciones_Cabecera() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Tipo_Persona_Liquidaciones_Cabecera
        Return Resultado

    End Function
    Public Shared Function Campo_Add_GLosa_Detalle_Documento() As Boolean

        ' GLosa has a capital L in this name and in the data-layer member. Changing the case here
        ' alone would not match the member, since the two are spelled identically today.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_GLosa_Detalle_Documento
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Flag_Afecta_Inventario_Cabecera_Documento() As Boolean

        ' Flag_Afecta_Inventario, IdAlmacen and Flag_Igv_Diferido for Cabecera_Documento are three
        ' separate calls, each returning its own Boolean.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Flag_Afecta_Inventario_Cabecera_Documento
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdAlmacen_Cabecera_Documento() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdAlmacen_Cabecera_Documento
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Flag_Igv_Diferido_Cabecera_Documento() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Flag_Igv_Diferido_Cabecera_Documento
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Plantillas() As Boolean

        ' Tabla_Add_Plantillas and Campo_Add_IdPlantilla_M_CajaBanco are separate. The column
        ' method is not called from here.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Plantillas
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Tipo_Cuenta_M_Personas_Cuenta_Banco() As Boolean

        ' Tipo_Cuenta_M_Personas_Cuenta_Banco is independent of
        ' Flag_Detraccion_M_Personas_Cuenta_Banco, though both name the same table.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Tipo_Cuenta_M_Personas_Cuenta_Banco
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdPlantilla_M_CajaBanco() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdPlantilla_M_CajaBanco
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Secuencia_Cabecera_Provision() As Boolean

        ' Secuencia and Cheque for Cabecera_Provision mirror the Cabecera_Voucher pair by name but
        ' call their own members.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Secuencia_Cabecera_Provision
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Cheque_Cabecera_Provision() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Cheque_Cabecera_Provision
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Flag_Agente_Retencion_Empresas() As Boolean

        ' Flag_Agente_Retencion_Empresas is the only method in this file naming Empresas. Its
        ' result is returned as is.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Flag_Agente_Retencion_Empresas
        Return Resultado

    End Function
    Public Shared Function Campo_Add_Flag_Fondo_Garantia_Detalle_Chequera_Item() As Boolean

        ' Flag_Fondo_Garantia_Detalle_Chequera_Item is separate from the IdCompensacion, IdEmpresa
        ' and IdLiquidacion Detalle_Chequera_Item methods.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Flag_Fondo_Garantia_Detalle_Chequera_Item
        Return Resultado

    End Function
    ''' <summary>
    ''' Tabla_Add_Financiamiento_Cabecera, Tabla_Add_Financiamiento_Cuotas and
    ''' Tabla_Add_Financiamiento_Detalle, and the IdFinanciamiento columns after them, have no
    ''' dependency enforced here. Which runs first is up to the caller.
    ''' </summary>
    Public Shared Function Tabla_Add_Financiamiento_Cabecera() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Financiamiento_Cabecera
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Financiamiento_Cuotas() As Boolean

        ' Financiamiento_Cuotas sits between the Cabecera and Detalle table methods in the file.
        ' Its place there sets no order at run time.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Financiamiento_Cuotas
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Financiamiento_Detalle() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Financiamiento_Detalle
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdFinanciamiento_Cabecera_Voucher() As Boolean

        ' IdFinanciamiento has methods for Cabecera_Voucher, Movimiento_Provision and
        ' Cabecera_Provision. Each call is independent of the others.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdFinanciamiento_Cabecera_Voucher
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdFinanciamiento_Movimiento_Provision() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdFinanciamiento_Movimiento_Provision
        Return Resultado

    End Function
    Public Shared Function Campo_Add_IdFinanciamiento_Cabecera_Provision() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdFinanciamiento_Cabecera_Provision
        Return Resultado

    End Function
    Public Shared Function Tabla_Add_Plan_Contable_TipoAnexo() As Boolean

        ' Tabla_Add_Plan_Contable_TipoAnexo and Tabla_Add_Plan_Contable_Anexo are two separate
        ' methods. Neither calls Tabla_Add_Plan_Contable.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Plan_Contable_TipoAnexo
        Return Resultado

    End Function

    Public Shared Function Tabla_Add_Plan_Contable_Anexo() As Boolean

        ' This returns only the Anexo table method's Boolean. It does not run
        ' Campo_Add_IdAnexo_Detalle_Voucher.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Tabla_Add_Plan_Contable_Anexo
        Return Resultado

    End Function

    ''' <summary>
    ''' Campo_Add_Anexo_Obligatorio_Plan_Contable, Campo_Add_Flag_Migrado_Plan_Contable and
    ''' Campo_Add_IdTipoAnexo_Plan_Contable each make their own data-layer call. None of them
    ''' depends on a result returned by Tabla_Add_Plan_Contable in this class.
    ''' </summary>
    Public Shared Function Campo_Add_Anexo_Obligatorio_Plan_Contable() As Boolean

        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Anexo_Obligatorio_Plan_Contable
        Return Resultado

    End Function

    Public Shared Function Campo_Add_Flag_Migrado_Plan_Contable() As Boolean

        ' Flag_Migrado_Plan_Contable is called on its own. Its result is not combined with
        ' Anexo_Obligatorio's or IdTipoAnexo's.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_Flag_Migrado_Plan_Contable
        Return Resultado

    End Function

    Public Shared Function Campo_Add_IdTipoAnexo_Plan_Contable() As Boolean

        ' IdTipoAnexo_Plan_Contable pairs by name with Tabla_Add_Plan_Contable_TipoAnexo, but no
        ' call links them here.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdTipoAnexo_Plan_Contable
        Return Resultado

    End Function

    Public Shared Function Campo_Add_IdAnexo_Detalle_Voucher() As Boolean

        ' IdAnexo_Detalle_Voucher is the last of the Detalle_Voucher column methods in this file.
        ' Like the others, it forwards to the identically named data-layer member and returns its
        ' result unchanged.
        Dim Resultado As Boolean = Actualizar_BD_DAO.Campo_Add_IdAnexo_Detalle_Voucher
        Return Resultado

    End Function

End Class
