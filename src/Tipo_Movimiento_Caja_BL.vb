Imports TelviZo.BusinessEntities
''' <summary>
''' Logica de negocio de la tabla Tipo_Movimiento_Caja
''' </summary>
Public Class Tipo_Movimiento_Caja_BL
    ''' <summary>
    ''' Metodo que devuelve un DataTable de todos los tipos_movimiento_caja
    ''' </summary>
    Public Shared Function Listar_Todos() As DataTable
        Return TelviZo.DataAccess.Tipo_Movimiento_Caja_DAO.Listar_Todos()
    End Function

    ''' <summary>
    ''' Metodo que Crea un nuevo tipo_movimiento_caja
    ''' </summary>
    Public Shared Function Nuevo(BE As Tipo_Movimiento_Caja_BE) As Boolean
        ' Returns the data layer's Boolean; the entity is not validated in this layer.
        Return TelviZo.DataAccess.Tipo_Movimiento_Caja_DAO.Nuevo(BE)
    End Function

    ''' <summary>
    ''' Metodo que devuelve un tipo_movimiento_caja
    ''' </summary>
    Public Shared Function Obtener(Codigo_Tipo_MovimientoCaja As String) As Tipo_Movimiento_Caja_BE
        ' The code is passed unchanged; what comes back for an unknown code depends on the data
        ' layer.
        Return TelviZo.DataAccess.Tipo_Movimiento_Caja_DAO.Obtener(Codigo_Tipo_MovimientoCaja)
    End Function

    ''' <summary>
    ''' Metodo que Actualiza un tipo_movimiento_caja
    ''' </summary>
    Public Shared Function Actualiza(BE As Tipo_Movimiento_Caja_BE) As Boolean
        Return TelviZo.DataAccess.Tipo_Movimiento_Caja_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Metodo que devuelve un Combo de tipo_movimiento_cajas
    ''' </summary>
    Public Shared Function Lista_CB(Ingreso_Egreso As String)
        ' No return type is declared, so the result is Object; Ingreso_Egreso is forwarded as
        ' given.
        Return TelviZo.DataAccess.Tipo_Movimiento_Caja_DAO.Lista_CB(Ingreso_Egreso)
    End Function

End Class
