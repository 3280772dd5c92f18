' Forwards parameter listings, lookups and writes to ReposicionesParametros_DAO through Shared
' methods that keep no state. Most methods take one Filtro string; Listar_Lineas_PorCategoria also
' takes an idCategoria. Writes come in two forms: Nuevo and Actualiza send the entity alone, while
' ActualizaFamilia sends it with two caller-built DataTables in one call.
Imports System
Imports System.Data.Common
Imports TelviZo.DataAccess
Imports System.Data
Imports TelviZo.BusinessEntities
Public Class ReposicionesParametros_BL
    Public Shared Function Listar_Todos(Filtro As String) As DataTable
        Return ReposicionesParametros_DAO.Listar_Todos(Filtro)
    End Function
    Public Shared Function Listar_Todos_Auto(Filtro As String) As DataTable
        Return ReposicionesParametros_DAO.Listar_Todos_Auto(Filtro)
    End Function
    Public Shared Function Listar_Categorias(Filtro As String) As DataTable
        Return ReposicionesParametros_DAO.Listar_Categorias(Filtro)
    End Function
    Public Shared Function Listar_Parametro_Lineas(Filtro As String) As DataTable
        Return ReposicionesParametros_DAO.Listar_Parametro_Lineas(Filtro)
    End Function
    Public Shared Function Listar_Parametro_Categorias(Filtro As String) As DataTable
        Return ReposicionesParametros_DAO.Listar_Parametro_Categorias(Filtro)
    End Function

    Public Shared Function Listar_Parametro_Marcas(Filtro As String) As DataTable
        Return ReposicionesParametros_DAO.Listar_Parametro_Marcas(Filtro)
    End Function
    ''' <summary>
    ''' idCategoria narrows the line listing alongside the free-text Filtro, and both are passed on
    ''' as given.
    ''' </summary>
    Public Shared Function Listar_Lineas_PorCategoria(idCategoria As Integer, Filtro As String) As DataTable
        Return ReposicionesParametros_DAO.Listar_Lineas_PorCategoria(idCategoria, Filtro)
    End Function
    Public Shared Function Nuevo(BE As ReposicionesParametros_BE) As Boolean

        Return ReposicionesParametros_DAO.Nuevo(BE)

    End Function
    ''' <summary>
    ''' The entity and both tables reach the DAO in one call and come back as one Boolean; nothing
    ''' here checks the tables' columns or row counts, and an empty table is forwarded like any
    ''' other.
    ''' </summary>
    Public Shared Function ActualizaFamilia(BE As ReposicionesParametros_BE, TBListaBlanca As DataTable, TBRolPedido As DataTable) As Boolean

        Return ReposicionesParametros_DAO.ActualizaFamilia(BE, TBListaBlanca, TBRolPedido)

    End Function
    Public Shared Function Obtener(idparametro As Integer) As ReposicionesParametros_BE
        Return ReposicionesParametros_DAO.Obtener(idparametro)
    End Function
    ''' <summary>
    ''' Sends only the entity; the two tables handled by ActualizaFamilia are not touched here.
    ''' </summary>
    Public Shared Function Actualiza(BE As ReposicionesParametros_BE) As Boolean
        Return ReposicionesParametros_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' This listing and Listar_Parametro_Rol_Pedido below are the read-side counterparts of the two
    ''' tables ActualizaFamilia takes, each filtered by a text argument.
    ''' </summary>
    Public Shared Function Listar_Parametro_Lista_Blanca(Filtro As String) As DataTable
        Return ReposicionesParametros_DAO.Listar_Parametro_Lista_Blanca(Filtro)
    End Function
    Public Shared Function Listar_Parametro_Rol_Pedido(Filtro As String) As DataTable
        Return ReposicionesParametros_DAO.Listar_Parametro_Rol_Pedido(Filtro)
    End Function
End Class
