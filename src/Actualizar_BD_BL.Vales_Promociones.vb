' Business-layer entry points that each forward, with no arguments, to the Actualizar_BD_DAO
' method of the same name and return its Boolean unchanged. No checks, ordering or error handling
' are added here. Any order of calls and the meaning of True or False are set by the data layer,
' and any exception it throws reaches the caller untouched.
Imports TelviZo.DataAccess
Partial Public Class Actualizar_BD_BL

    ''' <summary>
    ''' Several methods here call without parentheses, and Visual Basic still invokes the shared DAO
    ''' function, since parentheses are optional for a call with no arguments.
    ''' </summary>
    Public Shared Function Campo_add_FECHA_EMISION_vales_consumo() As Boolean
        Return Actualizar_BD_DAO.Campo_add_FECHA_EMISION_vales_consumo
    End Function
    Public Shared Function Campo_add_FECHA_CADUCIDAD_vales_consumo() As Boolean
        Return Actualizar_BD_DAO.Campo_add_FECHA_CADUCIDAD_vales_consumo
    End Function

    ''' <summary>
    ''' Every member is Shared, so callers use them through the class name without creating an
    ''' instance, and no state is kept between calls.
    ''' </summary>
    Public Shared Function Tabla_Add_PROMOCION_VALE_AUTOMATICO() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_PROMOCION_VALE_AUTOMATICO
    End Function
    Public Shared Function Tabla_Add_PROMOCION_VALE_AUTOMATICO_MARCA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_PROMOCION_VALE_AUTOMATICO_MARCA
    End Function
    Public Shared Function Tabla_Add_REPOSICIONES_LOCAL_MARCA() As Boolean
        Return Actualizar_BD_DAO.Tabla_Add_REPOSICIONES_LOCAL_MARCA
    End Function
    Public Shared Function Campo_add_IDTRANSACCION_vales_consumo() As Boolean
        Return Actualizar_BD_DAO.Campo_add_IDTRANSACCION_vales_consumo()
    End Function
    Public Shared Function Campo_add_FLAG_AUTOMATICO_vales_consumo() As Boolean
        Return Actualizar_BD_DAO.Campo_add_FLAG_AUTOMATICO_vales_consumo()
    End Function

    Public Shared Function Campo_add_IDMOTIVO_promocion_vale_automatico() As Boolean
        Return Actualizar_BD_DAO.Campo_add_IDMOTIVO_promocion_vale_automatico
    End Function
    Public Shared Function Campo_add_FECHA_FIN_PROMOCION_LIQUIDACIONES() As Boolean
        Return Actualizar_BD_DAO.Campo_add_FECHA_FIN_PROMOCION_LIQUIDACIONES()
    End Function

    Public Shared Function Campo_add_OBSERVACION_DOCUMENTOS() As Boolean
        Return Actualizar_BD_DAO.Campo_add_OBSERVACION_DOCUMENTOS()
    End Function
    Public Shared Function Campo_add_FLAG_CD_ALMACENES() As Boolean
        Return Actualizar_BD_DAO.Campo_add_FLAG_CD_ALMACENES()
    End Function

    ''' <summary>
    ''' As in every method here, the result is passed through as is; a False from the data layer is
    ''' neither logged nor retried.
    ''' </summary>
    Public Shared Function Campo_add_RESTRICCIONES_PROMOCION_VALE_AUTOMATICO() As Boolean
        Return Actualizar_BD_DAO.Campo_add_RESTRICCIONES_PROMOCION_VALE_AUTOMATICO()
    End Function
    Public Shared Function Campo_add_DIAS_VENCIMIENTO_compras_parametros() As Boolean
        Return Actualizar_BD_DAO.Campo_add_DIAS_VENCIMIENTO_compras_parametros
    End Function
    Public Shared Function Campo_add_IDKARDEX_ORIGEN_TRANSITO_CABECERA_KARDEX() As Boolean
        Return Actualizar_BD_DAO.Campo_add_IDKARDEX_ORIGEN_TRANSITO_CABECERA_KARDEX
    End Function
    Public Shared Function Campo_add_idsucursal_fiscal_empresas() As Boolean
        Return Actualizar_BD_DAO.Campo_add_idsucursal_fiscal_empresas()
    End Function

    Public Shared Function Campo_add_FLAG_PREDISTRIBUIDA_COMPRAS_ORDEN_CABECERA() As Boolean
        Return Actualizar_BD_DAO.Campo_add_FLAG_PREDISTRIBUIDA_COMPRAS_ORDEN_CABECERA()
    End Function

    Public Shared Function Campo_add_TIPO_NOTACREDITO_cabecera_documento() As Boolean
        Return Actualizar_BD_DAO.Campo_add_TIPO_NOTACREDITO_cabecera_documento()
    End Function
    ''' <summary>
    ''' Adding a new method means adding the matching Actualizar_BD_DAO function, since each wrapper
    ''' only returns its value.
    ''' </summary>
    Public Shared Function Campo_add_FOLIO_cabecera_kardex() As Boolean
        Return Actualizar_BD_DAO.Campo_add_FOLIO_cabecera_kardex()
    End Function

End Class
