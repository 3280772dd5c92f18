' Offers static operations on warehouse movement types, each a direct call to the shared member of
' Almacen_Movimiento_DAO with the same name. Create, update and delete return the DAO's Boolean,
' Obtener returns one Almacen_Movimiento_BE, and the lookups return DataTables or an Integer id.
' Nothing is stored between calls.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Almacen_Movimiento_BL
    Public Shared Function Listar_Todos() As DataTable
        ' Called without parentheses, which VB accepts for a parameterless member; the DAO's table
        ' is returned unchanged.
        Return Almacen_Movimiento_DAO.Listar_Todos
    End Function

    Public Shared Function Nuevo(ByVal BE As Almacen_Movimiento_BE) As Boolean
        Return Almacen_Movimiento_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(ByVal IdMovimiento As Integer) As Almacen_Movimiento_BE
        Return Almacen_Movimiento_DAO.Obtener(IdMovimiento)
    End Function

    Public Shared Function Actualiza(ByVal BE As Almacen_Movimiento_BE) As Boolean
        Return Almacen_Movimiento_DAO.Actualiza(BE)
    End Function

    Public Shared Function Elimina(ByVal IdMovimiento As Integer) As Boolean
        Return Almacen_Movimiento_DAO.Elimina(IdMovimiento)
    End Function
    Public Shared Function Lista_CB(ByVal Entrada_Salida As String) As DataTable
        Return Almacen_Movimiento_DAO.Lista_CB(Entrada_Salida)
    End Function

    Public Shared Function buscarMovimentoCompra() As Integer
        Return Almacen_Movimiento_DAO.buscarMovimentoCompra()
    End Function
    ''' <summary>
    ''' The field name, value and entry/exit kind go through as given, and the Integer the DAO finds
    ''' is returned.
    ''' </summary>
    Public Shared Function buscaMovimento(ByVal campo As String, ByVal valor As String, ByVal entrada_salida As String) As Integer
        Return Almacen_Movimiento_DAO.buscaMovimento(campo, valor, entrada_salida)
    End Function

    Public Shared Function traerMovimientosPorAlmacenPorEmpresa(ByVal idalmacen As Integer) As DataTable
        Return Almacen_Movimiento_DAO.traerMovimientosPorAlmacenPorEmpresa(idalmacen)
    End Function
    ''' <summary>
    ''' tipoMovimiento narrows the listing beyond the warehouse id; which values it accepts is
    ''' decided by the DAO.
    ''' </summary>
    Public Shared Function traerMovimientosPorAlmacen(ByVal idalmacen As Integer, ByVal tipoMovimiento As String) As DataTable
        Return Almacen_Movimiento_DAO.traerMovimientosPorAlmacen(idalmacen, tipoMovimiento)
    End Function
    Public Shared Function traerAlmacenMovimientosCuenta(ByVal idmovimiento As Integer) As DataTable
        Return Almacen_Movimiento_DAO.traerAlmacenMovimientosCuenta(idmovimiento)
    End Function
    Public Shared Function Lista_TipoCola() As DataTable
        Return Almacen_Movimiento_DAO.Lista_TipoCola()
    End Function
End Class
