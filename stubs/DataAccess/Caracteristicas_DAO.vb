' Stand-in for the data tier: Caracteristicas_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Caracteristicas_DAO

    Public Shared Function actualizarItem(BE As Caracteristicas_BE.ItemBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function buscarCaracteristicaEnItems(idcaracteristica As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcaracteristica)
    End Function

    Public Shared Function buscarItemEnProductos(iditem As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iditem)
    End Function

    Public Shared Function eliminarCaracteristica(idcaracteristica As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idcaracteristica)
    End Function

    Public Shared Function eliminarItem(iditem As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), iditem)
    End Function

    Public Shared Function nuevaCaracteristica(BE As Caracteristicas_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function nuevoItem(BE As Caracteristicas_BE.ItemBE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerCaracteristicaPorIdentificador(identificador As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), identificador)
    End Function

    Public Shared Function traerCaracteristicas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerCaracteristicasPorFiltro(idcaracteristica As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcaracteristica)
    End Function

    Public Shared Function traerItemPorCaracteristicaPorDescripcion(descripcion As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), descripcion)
    End Function

    Public Shared Function traerItemPorCaracteristicaPorItem(idcaracteristica As Integer, iditem As Integer) As Caracteristicas_BE.ItemBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcaracteristica, iditem)
    End Function

    Public Shared Function traerItemsPorCaracteristica(idcaracteristica As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcaracteristica)
    End Function

    Public Shared Function traerItemsPorCaracteristicaLight(idcaracteristica As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcaracteristica)
    End Function
End Class
