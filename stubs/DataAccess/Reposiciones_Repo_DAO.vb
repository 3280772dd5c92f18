' Stand-in for the data tier: Reposiciones_Repo_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Reposiciones_Repo_DAO

    Public Shared Function Actualizar(TBTemporadas As DataTable, TBMarca As DataTable, TBTienda As DataTable, TBCategorias As DataTable, TBLineas As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), TBTemporadas, TBMarca, TBTienda, TBCategorias, TBLineas)
    End Function

    Public Shared Function ClonarTienda(TBTienda As DataTable, TBCategorias As DataTable, TBLineas As DataTable, iditem_temporada As Integer, codigo_marca_producto As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), TBTienda, TBCategorias, TBLineas, iditem_temporada, codigo_marca_producto)
    End Function

    Public Shared Function LimpiarRepo() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function ListarRepoLineas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function TraerRepoCategorias(iditem_temporada As Integer, codigo_marca_producto As String, idLocal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iditem_temporada, codigo_marca_producto, idLocal)
    End Function

    Public Shared Function TraerRepoCategoriasParaClonar(iditem_temporada As Integer, codigo_marca_producto As String, idLocal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iditem_temporada, codigo_marca_producto, idLocal)
    End Function

    Public Shared Function TraerRepoLineas(iditem_temporada As Integer, codigo_marca_producto As String, idLocal As Integer, idcategoria As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iditem_temporada, codigo_marca_producto, idLocal, idcategoria)
    End Function

    Public Shared Function TraerRepoLineasParaClonar(iditem_temporada As Integer, codigo_marca_producto As String, idLocal As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iditem_temporada, codigo_marca_producto, idLocal)
    End Function

    Public Shared Function TraerRepoLocal(iditem_temporada As Integer, codigo_marca_producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iditem_temporada, codigo_marca_producto)
    End Function

    Public Shared Function TraerRepoMarcaProducto(iditem_temporada As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), iditem_temporada)
    End Function

    Public Shared Function TraerRepoTemporadas() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
