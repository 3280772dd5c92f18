' Instance wrapper around one Reposiciones_Repo_DAO that serves a drill-down of repo settings. The
' levels run from temporadas, to marca per temporada, to local per temporada and marca, then to
' categorías and líneas narrowed by those keys. Each read takes the keys chosen at the previous
' levels. Actualizar and ClonarTienda send edited DataTables back in a single call, and every
' method returns the DAO's result as is.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Reposiciones_Repo_BL
    ''' <summary>
    ''' Created along with each Reposiciones_Repo_BL instance and shared by all its methods. Despite
    ''' its name, this field holds the data-access object.
    ''' </summary>
    Dim BL As New Reposiciones_Repo_DAO
    ''' <summary>
    ''' All five tables are passed together in a single DAO call, so what is saved at each level is
    ''' decided by BL.Actualizar.
    ''' </summary>
    Public Function Actualizar(TBTemporadas As DataTable, TBMarca As DataTable, TBTienda As DataTable, TBCategorias As DataTable, TBLineas As DataTable) As Boolean
        Return BL.Actualizar(TBTemporadas, TBMarca, TBTienda, TBCategorias, TBLineas)
    End Function

    Public Function TraerRepoTemporadas() As DataTable
        Return BL.TraerRepoTemporadas()
    End Function

    ''' <summary>
    ''' Marca rows are requested for a single temporada id, and that id becomes the first key of
    ''' every deeper read.
    ''' </summary>
    Public Function TraerRepoMarcaProducto(iditem_temporada As Integer) As DataTable
        Return BL.TraerRepoMarcaProducto(iditem_temporada)
    End Function

    ''' <summary>
    ''' Local rows need both the temporada and the marca code, and that pair is repeated in every
    ''' later read.
    ''' </summary>
    Public Function TraerRepoLocal(iditem_temporada As Integer, codigo_marca_producto As String) As DataTable
        Return BL.TraerRepoLocal(iditem_temporada, codigo_marca_producto)
    End Function


    ''' <summary>
    ''' Adds idLocal to the temporada and marca keys, and TraerRepoLineas then adds idcategoria on
    ''' top of these.
    ''' </summary>
    Public Function TraerRepoCategorias(iditem_temporada As Integer, codigo_marca_producto As String, idLocal As Integer) As DataTable
        Return BL.TraerRepoCategorias(iditem_temporada, codigo_marca_producto, idLocal)
    End Function

    Public Function TraerRepoLineas(iditem_temporada As Integer, codigo_marca_producto As String, idLocal As Integer, idcategoria As Integer) As DataTable
        Return BL.TraerRepoLineas(iditem_temporada, codigo_marca_producto, idLocal, idcategoria)
    End Function

    ''' <summary>
    ''' Takes the temporada, marca and local keys without a category id, as
    ''' TraerRepoCategoriasParaClonar also does.
    ''' </summary>
    Public Function TraerRepoLineasParaClonar(iditem_temporada As Integer, codigo_marca_producto As String, idLocal As Integer) As DataTable
        Return BL.TraerRepoLineasParaClonar(iditem_temporada, codigo_marca_producto, idLocal)
    End Function

    ''' <summary>
    ''' Here codigo_marca_producto is an Integer, while the read methods take it as a String; it is
    ''' handed to BL.ClonarTienda as typed, together with the three tables.
    ''' </summary>
    Public Function ClonarTienda(TBTienda As DataTable, TBCategorias As DataTable, TBLineas As DataTable, iditem_temporada As Integer, codigo_marca_producto As Integer) As Boolean
        Return BL.ClonarTienda(TBTienda, TBCategorias, TBLineas, iditem_temporada, codigo_marca_producto)
    End Function


    Public Function TraerRepoCategoriasParaClonar(iditem_temporada As Integer, codigo_marca_producto As String, idLocal As Integer) As DataTable
        Return BL.TraerRepoCategoriasParaClonar(iditem_temporada, codigo_marca_producto, idLocal)
    End Function

    ''' <summary>
    ''' Takes no arguments, so what LimpiarRepo clears is decided entirely by the DAO, which also
    ''' supplies the success flag.
    ''' </summary>
    Public Function LimpiarRepo() As Boolean
        Return BL.LimpiarRepo()
    End Function
    Public Function ListarRepoLineas() As DataTable
        Return BL.ListarRepoLineas()
    End Function
End Class
