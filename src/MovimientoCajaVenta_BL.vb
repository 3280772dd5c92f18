' Forwards cash-movement calls to the data layer through two DAO classes. The list, create, read,
' update and delete methods use MovimientoCajaVenta_DAO with MovimientoCajaVenta_BE and the key
' Codigo_Banco, Cuenta_Banco and Secuencia_MovimientoCaja, while NuevoSalida and
' ListarTodos_EnviarCentral go to Movimiento_Caja_Venta_DAO, the first taking a
' Movimiento_Caja_Venta_BE.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class MovimientoCajaVenta_BL

    Public Shared Function Listar_Todos(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return MovimientoCajaVenta_DAO.Listar_Todos(Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Nuevo(BE As MovimientoCajaVenta_BE) As Boolean
        Return MovimientoCajaVenta_DAO.Nuevo(BE)
    End Function

    ''' <summary>
    ''' One movement is identified by bank code, account and sequence number together; Elimina uses
    ''' the same three values.
    ''' </summary>
    Public Shared Function Obtener(Codigo_Banco As String, Cuenta_Banco As String, Secuencia_MovimientoCaja As Integer) As MovimientoCajaVenta_BE
        Return MovimientoCajaVenta_DAO.Obtener(Codigo_Banco, Cuenta_Banco, Secuencia_MovimientoCaja)
    End Function

    Public Shared Function Actualiza(BE As MovimientoCajaVenta_BE) As Boolean
        Return MovimientoCajaVenta_DAO.Actualiza(BE)
    End Function

    Public Shared Function Elimina(Codigo_Banco As String, Cuenta_Banco As String, Secuencia_MovimientoCaja As Integer) As Boolean
        Return MovimientoCajaVenta_DAO.Elimina(Codigo_Banco, Cuenta_Banco, Secuencia_MovimientoCaja)
    End Function

    ''' <summary>
    ''' Takes Movimiento_Caja_Venta_BE, a different entity type from Nuevo, so the two create paths
    ''' cannot share an object.
    ''' </summary>
    Public Shared Function NuevoSalida(BE As Movimiento_Caja_Venta_BE) As Boolean
        Return Movimiento_Caja_Venta_DAO.NuevoSalida(BE)
    End Function

    Public Shared Function ListarTodos_EnviarCentral(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Movimiento_Caja_Venta_DAO.ListarTodos_EnviarCentral(Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin)
    End Function

End Class
