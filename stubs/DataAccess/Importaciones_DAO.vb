' Stand-in for the data tier: Importaciones_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Importaciones_DAO

    Public Shared Function actualizar(BE As Importaciones_BE, TBCompras As DataTable, TBDet As DataTable, TBGastos As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, TBCompras, TBDet, TBGastos)
    End Function

    Public Shared Function cambiarEstado(id As Integer, idauditoria As Integer, codigo_estado As String, glosa As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria, codigo_estado, glosa)
    End Function

    Public Shared Function nuevo(BE As Importaciones_BE, TBCompras As DataTable, TBDet As DataTable, TBGastos As DataTable, TBResultado As DataTable) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, TBCompras, TBDet, TBGastos, TBResultado)
    End Function

    Public Shared Function traerCompras(idimportacion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idimportacion)
    End Function

    Public Shared Function traerConceptos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerDetalleGastos(idimportacion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idimportacion)
    End Function

    Public Shared Function traerDetalleImportaciones() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerDetalles(idimportacion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idimportacion)
    End Function

    Public Shared Function traerImportaciones(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function traerImportacionesCerradas(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function traerImportacionesSegunFiltro(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function traerImportacionPoriD(id As Integer) As Importaciones_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerResultados(id As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function
End Class
