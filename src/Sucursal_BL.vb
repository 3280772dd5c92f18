' Relays branch operations to Sucursal_DAO in two ways. Shared methods call the DAO's Shared
' members directly, while instance methods go through the DAO object each Sucursal_BL creates.
' Callers need an instance for insert, update, delete, cancel, traerPorID, location, full list,
' operator list and brand table. Combo lists and the other id-based queries need no instance.
' Results come back unchanged.
Imports System.Data
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Sucursal_BL
    ''' <summary>
    ''' Created once per Sucursal_BL instance and used only by the instance methods, so separate BL
    ''' instances never share one DAO object.
    ''' </summary>
    Private DAO As New Sucursal_DAO
    'Lista_CB
    Public Shared Function Lista_CB(ByVal Flag_Todos As Boolean) As DataTable
        Return Sucursal_DAO.Lista_CB(Flag_Todos)
    End Function
    Public Shared Function Lista_CBCorp() As DataTable
        Return Sucursal_DAO.Lista_CBCorp()
    End Function
    Public Shared Function Lista_CBCorp2() As DataTable
        Return Sucursal_DAO.Lista_CBCorp2()
    End Function
    Public Shared Function Lista_CBCorp3() As DataTable
        Return Sucursal_DAO.Lista_CBCorp3()
    End Function
    Public Shared Function traerTodos2() As DataTable
        Return Sucursal_DAO.traerTodos2()
    End Function
    Public Function traerTodos_Operador() As DataTable
        Return DAO.traerTodos_Operador
    End Function
    ''' <summary>
    ''' traerSucursalPorID (Shared) and traerPorID (instance) both return a Sucursal_BE for an id,
    ''' but they reach different DAO members.
    ''' </summary>
    Public Shared Function traerSucursalPorID(ByVal idsucursal As Integer) As Sucursal_BE
        Return Sucursal_DAO.traerSucursalPorID(idsucursal)
    End Function
    Public Shared Function traerIDSucursalPorIDAlmacen(ByVal idalmacen As Integer) As Integer
        Return Sucursal_DAO.traerIDSucursalPorIDAlmacen(idalmacen)
    End Function
    ''' <summary>
    ''' Sends the header entity, its location entity and three detail tables (brands, bank accounts,
    ''' users) in one DAO call. The caller builds all five beforehand, and actualizar takes the same
    ''' set.
    ''' </summary>
    Public Function nuevo(ByVal BE As Sucursal_BE, ByVal TBMarcas As DataTable, beUbicacion As Sucursal_BE.Sucursales_Ubicacion_BE, ByVal TBCuentaBanco As DataTable, ByVal TBUsuario As DataTable) As Boolean
        Return DAO.nuevo(BE, TBMarcas, beUbicacion, TBCuentaBanco, TBUsuario)
    End Function
    Public Function actualizar(ByVal BE As Sucursal_BE, ByVal TBMarcas As DataTable, beUbicacion As Sucursal_BE.Sucursales_Ubicacion_BE, ByVal TBCuentaBanco As DataTable, ByVal TBUsuario As DataTable) As Boolean
        Return DAO.actualizar(BE, TBMarcas, beUbicacion, TBCuentaBanco, TBUsuario)
    End Function
    Public Function eliminar(ByVal id As Integer) As Boolean
        Return DAO.eliminar(id)
    End Function
    ''' <summary>
    ''' Unlike eliminar, this passes an audit id along with the branch id.
    ''' </summary>
    Public Function anula(ByVal id As Integer, ByVal idauditoria As Integer) As Boolean
        Return DAO.anula(id, idauditoria)
    End Function
    Public Function traerPorID(ByVal id As Integer) As Sucursal_BE
        Return DAO.TraerPorid(id)
    End Function
    Public Function TraerUbicacion(ByVal IdSucursal As Integer) As Sucursal_BE.Sucursales_Ubicacion_BE
        Return DAO.TraerUbicacion(IdSucursal)
    End Function
    Public Function traerTodos() As DataTable
        Return DAO.TraerTodos()
    End Function

    Public Function TraerMarcas(ByVal idsucursal As Integer) As DataTable
        Return DAO.TraerMarcas(idsucursal)
    End Function
    ''' <summary>
    ''' Returns a single Integer for a branch, unlike TraerMarcas, which returns a table.
    ''' </summary>
    Public Shared Function traerMarcaPorSucursal(ByVal idsucursal As Integer) As Integer
        Return Sucursal_DAO.traerMarcaPorSucursal(idsucursal)
    End Function
    Public Shared Function traerAlmacenesPorSucursalMarca(ByVal codigo_marca As String) As DataTable
        Return Sucursal_DAO.traerAlmacenesPorSucursalMarca(codigo_marca)
    End Function
    Public Shared Function TraerCuentaBancoPorSucursal(ByVal idSucursal As Integer) As DataTable
        Return Sucursal_DAO.TraerCuentaBancoPorSucursal(idSucursal)
    End Function
    Public Shared Function TraerUsuarioTiendaPorSucursal(ByVal idSucursal As Integer) As DataTable
        Return Sucursal_DAO.TraerUsuarioTiendaPorSucursal(idSucursal)
    End Function
    Public Shared Function TraerTipoSucursal(ByVal id As Integer) As DataTable
        Return Sucursal_DAO.TraerTipoSucursal(id)
    End Function
End Class
