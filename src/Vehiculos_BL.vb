' Instance facade over a Vehiculos_DAO field for Vehiculos_BE records and their TipoBE, ModelosBE
' and MarcasBE catalogues. The vehicle and each catalogue have a create and an update method
' taking the matching BE, a cancel method taking an id and an audit id, a DataTable list and a
' lookup by id. Every call returns the DAO's result unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Vehiculos_BL

    ''' <summary>
    ''' One DAO per Vehiculos_BL, created with the object and used by all of its methods.
    ''' </summary>
    Private DAO As New Vehiculos_DAO

    Public Function nuevo(ByVal BE As Vehiculos_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function
    Public Function actualizar(ByVal BE As Vehiculos_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function
    ''' <summary>
    ''' Only the vehicle list takes a date range; the type, model and brand lists take no filter.
    ''' </summary>
    Public Function traerVehiculos(ByVal desde As Date, ByVal hasta As Date) As DataTable
        Return DAO.traerVehiculos(desde, hasta)
    End Function
    Public Function traerVehiculoPoriD(ByVal id As Integer) As Vehiculos_BE
        Return DAO.traerVehiculoPoriD(id)
    End Function
    ''' <summary>
    ''' This method and the three anula methods pass an audit id alongside the record id, and both
    ''' go to the DAO unchanged.
    ''' </summary>
    Public Function anular(ByVal id As Integer, ByVal idauditoria As Integer) As Boolean
        Return DAO.anular(id, idauditoria)
    End Function

    Public Function nuevoTipoVehiculo(ByVal BE As Vehiculos_BE.TipoBE) As Boolean
        Return DAO.nuevoTipoVehiculo(BE)
    End Function
    Public Function actualizaTipoVehiculo(ByVal BE As Vehiculos_BE.TipoBE) As Boolean
        Return DAO.actualizaTipoVehiculo(BE)
    End Function
    Public Function anulaTipoVehiculo(ByVal IDTIPO_VEHICULO As Integer, ByVal IDAUDITORIA As Integer) As Boolean
        Return DAO.anulaTipoVehiculo(IDTIPO_VEHICULO, IDAUDITORIA)
    End Function

    Public Function nuevoModeloVehiculo(ByVal BE As Vehiculos_BE.ModelosBE) As Boolean
        Return DAO.nuevoModeloVehiculo(BE)
    End Function
    Public Function actualizaModeloVehiculo(ByVal BE As Vehiculos_BE.ModelosBE) As Boolean
        Return DAO.actualizaModeloVehiculo(BE)
    End Function
    Public Function anulaModeloVehiculo(ByVal ID As Integer, ByVal IDAUDITORIA As Integer) As Boolean
        Return DAO.anulaModeloVehiculo(ID, IDAUDITORIA)
    End Function

    Public Function nuevoMarcaVehiculo(ByVal BE As Vehiculos_BE.MarcasBE) As Boolean
        Return DAO.nuevoMarcaVehiculo(BE)
    End Function
    Public Function actualizaMarcaVehiculo(ByVal BE As Vehiculos_BE.MarcasBE) As Boolean
        Return DAO.actualizaMarcaVehiculo(BE)
    End Function
    Public Function anulaMarcaVehiculo(ByVal ID As Integer, ByVal IDAUDITORIA As Integer) As Boolean
        Return DAO.anulaMarcaVehiculo(ID, IDAUDITORIA)
    End Function
    ''' <summary>
    ''' Lookups by id return the nested BE types, while the list methods return DataTables.
    ''' </summary>
    Public Function traerMarcaPoriD(ByVal id As Integer) As Vehiculos_BE.MarcasBE
        Return DAO.traerMarcaPoriD(id)
    End Function
    Public Function traerMarcas() As DataTable
        Return DAO.traerMarcas()
    End Function

    Public Function traerModelos() As DataTable
        Return DAO.traerModelos()
    End Function
    Public Function traerModeloPoriD(ByVal id As Integer) As Vehiculos_BE.ModelosBE
        Return DAO.traerModeloPoriD(id)
    End Function

    Public Function traerTipos() As DataTable
        Return DAO.traerTipos()
    End Function
    Public Function traerTipoPorID(ByVal id As Integer) As Vehiculos_BE.TipoBE
        Return DAO.traerTipoPorID(id)
    End Function

End Class
