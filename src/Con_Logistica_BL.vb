''' <summary>
''' Forwards a warehouse balance query to Con_Logistica_DAO, passing every filter through unchanged.
''' </summary>
Public Class Con_Logistica_BL

    ''' <summary>
    ''' Codigo_Linea and Codigo_Marca are arrays, so several codes go in one call, while
    ''' Codigo_Categoria is a single string and Flag_Stock_Cero_Consultas is text rather than a
    ''' Boolean.
    ''' </summary>
    Public Shared Function Listar_Almacen_Saldo(ByVal Filtro_Busqueda As String, ByVal Tipo_Busqueda As TelviZo.BusinessEntities.Definiciones.eTipoBusqueda,
                                                ByVal IdAlmacen As Integer, ByVal Codigo_Categoria As String, ByVal Codigo_Linea As String(),
                                                ByVal Codigo_Marca As String(), ByVal Flag_Stock_Cero_Consultas As String) As DataTable
        Return TelviZo.DataAccess.Con_Logistica_DAO.Listar_Almacen_Saldo(Filtro_Busqueda, Tipo_Busqueda, IdAlmacen, Codigo_Categoria, Codigo_Linea, Codigo_Marca, Flag_Stock_Cero_Consultas)
    End Function

End Class
