' Forwards cross-promotion work, including creation for promotions and for clients, updates,
' deletion, cancellation, lookups and validity checks, to one PromocionesCruzadas_DAO object,
' returning its results unchanged. The private DAO field is the only state, and nothing is
' validated here.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class PromocionesCruzadas_BL
    Private DAO As New PromocionesCruzadas_DAO

    Public Function nuevo(ByVal BE As PromocionesCruzadas_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function
    Public Function nuevoCliente(ByVal BE As PromocionesCruzadas_BE) As Boolean
        Return DAO.nuevoCliente(BE)
    End Function
    Public Function actualizar(ByVal BE As PromocionesCruzadas_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function
    Public Function eliminar(ByVal id As Integer) As Boolean
        Return DAO.eliminar(id)
    End Function
    ''' <summary>
    ''' Unlike eliminar, cancellation also forwards idauditoria; both receive the same Integer id.
    ''' </summary>
    Public Function anula(ByVal id As Integer, ByVal idauditoria As Integer) As Boolean
        Return DAO.Anula(id, idauditoria)
    End Function
    Public Function traerPorID(ByVal id As Integer) As PromocionesCruzadas_BE
        Return DAO.traerPorID(id)
    End Function
    Public Function traerTodos(ByVal desde As Date, ByVal hasta As Date, ByVal filtro As String) As DataTable
        Return DAO.traerTodos(desde, hasta, filtro)
    End Function
    ''' <summary>
    ''' The id is a String here, unlike traerPorID; idPersona defaults to 0 and filtro to an empty
    ''' string, and those defaults are forwarded to the DAO, which decides their effect.
    ''' </summary>
    Public Function traerPorNumero(ByVal id As String, Optional idPersona As Integer = 0, Optional filtro As String = "") As PromocionesCruzadas_BE
        Return DAO.traerPorNumero(id, idPersona, filtro)
    End Function
    Public Function traerSucursales(ByVal id As Integer) As DataTable
        Return DAO.traerSucursales(id)
    End Function
    Public Function traerCategorias(ByVal id As Integer) As DataTable
        Return DAO.traerCategorias(id)
    End Function
    Public Function PromocionesCruzadasVigentes(ByVal idsucursal As Integer) As DataTable
        Return DAO.PromocionesCruzadasVigentes(idsucursal)
    End Function
    Public Function PromocionesCruzadasClientes(ByVal idpersona As Integer) As DataTable
        Return DAO.PromocionesCruzadasClientes(idpersona)
    End Function
    Public Function PromocionesCruzadasListarClientes() As DataTable
        Return DAO.PromocionesCruzadasListarClientes()
    End Function
    ''' <summary>
    ''' The Boolean comes from its own DAO method, not from counting rows of
    ''' PromocionesCruzadasVigentes for the same idsucursal.
    ''' </summary>
    Public Function FlagPromocionesCruzadasVigentes(ByVal idsucursal As Integer) As Boolean
        Return DAO.FlagPromocionesCruzadasVigentes(idsucursal)
    End Function

End Class
