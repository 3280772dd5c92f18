' Manages characteristics and their items through a private Caracteristicas_DAO instance, so
' callers need an object of this class. Each method forwards its arguments and returns the DAO's
' result: DataTables for listings, an ItemBE for a single item, Booleans for writes, and a String
' from the two buscar lookups. Those String lookups can be run before eliminarItem or
' eliminarCaracteristica, but this class never calls them itself or enforces that order.
Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Caracteristicas_BL
    ''' <summary>
    ''' Named BL but holds the data-access object; one per instance, used by every method.
    ''' </summary>
    Private BL As New Caracteristicas_DAO
    Function traerItemsPorCaracteristica(ByVal idcaracteristica As Integer) As DataTable
        Return BL.traerItemsPorCaracteristica(idcaracteristica)
    End Function
    Function traerItemsPorCaracteristicaLight(ByVal idcaracteristica As Integer) As DataTable
        Return BL.traerItemsPorCaracteristicaLight(idcaracteristica)
    End Function
    Function nuevoItem(ByVal BE As Caracteristicas_BE.ItemBE) As Boolean
        Return BL.nuevoItem(BE)
    End Function
    Function eliminarItem(ByVal iditem As Integer) As Boolean
        Return BL.eliminarItem(iditem)
    End Function
    ''' <summary>
    ''' Returns the DAO's String as is; this class neither inspects it nor blocks eliminarItem on
    ''' it.
    ''' </summary>
    Function buscarItemEnProductos(ByVal iditem As Integer) As String
        Return BL.buscarItemEnProductos(iditem)
    End Function
    Function nuevaCaracteristica(ByVal BE As Caracteristicas_BE) As Boolean
        Return BL.nuevaCaracteristica(BE)
    End Function

    Function traerCaracteristicas() As DataTable
        Return BL.traerCaracteristicas()
    End Function

    ''' <summary>
    ''' The id arrives here as a String, whereas the other characteristic methods take an Integer.
    ''' </summary>
    Function traerCaracteristicasPorFiltro(ByVal idcaracteristica As String) As DataTable
        Return BL.traerCaracteristicasPorFiltro(idcaracteristica)
    End Function
    Function traerCaracteristicaPorIdentificador(ByVal identificador As String) As DataTable
        Return BL.traerCaracteristicaPorIdentificador(identificador)
    End Function
    Function buscarCaracteristicaEnItems(ByVal idcaracteristica As Integer) As String
        Return BL.buscarCaracteristicaEnItems(idcaracteristica)
    End Function
    Function eliminarCaracteristica(ByVal idcaracteristica As Integer) As Boolean
        Return BL.eliminarCaracteristica(idcaracteristica)
    End Function
    Function traerItemPorCaracteristicaPorItem(ByVal idcaracteristica As Integer, ByVal iditem As Integer) As Caracteristicas_BE.ItemBE
        Return BL.traerItemPorCaracteristicaPorItem(idcaracteristica, iditem)
    End Function
    Function actualizarItem(ByVal BE As Caracteristicas_BE.ItemBE) As Boolean
        Return BL.actualizarItem(BE)
    End Function

    Public Function traerItemPorCaracteristicaPorDescripcion(Optional ByVal descripcion As String = "") As DataTable
        Return BL.traerItemPorCaracteristicaPorDescripcion(descripcion)
    End Function
End Class
