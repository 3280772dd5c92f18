' Shared pass-throughs to Zonificacion_DAO for three flat lists, zonas, rutas and modulos. Each
' list has its own list, create, rename by id and delete by id calls. Creates take only a name
' string, renames take an id plus the new name, and each write returns the DAO's Boolean.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Imports System.Data.Common
Imports System.Data
Public Class Zonificacion_BL

    Public Shared Function traerZonas() As DataTable
        Return Zonificacion_DAO.traerZonas
    End Function
    Public Shared Function nuevaZona(zona As String) As Boolean
        Return Zonificacion_DAO.nuevaZona(zona)
    End Function
    ''' <summary>
    ''' The parameter is named zona but is passed to the DAO's nuevaRuta as the ruta's name.
    ''' </summary>
    Public Shared Function nuevaRuta(zona As String) As Boolean
        Return Zonificacion_DAO.nuevaRuta(zona)
    End Function
    ''' <summary>
    ''' Forwards to the DAO method spelled nuevoModulo; the parameter named zona is the modulo's
    ''' name.
    ''' </summary>
    Public Shared Function nuevaModulo(zona As String) As Boolean
        Return Zonificacion_DAO.nuevoModulo(zona)
    End Function
    Public Shared Function traerRutas() As DataTable
        Return Zonificacion_DAO.traerRutas()
    End Function
    Public Shared Function traerModulos() As DataTable
        Return Zonificacion_DAO.traerModulos()
    End Function
    ''' <summary>
    ''' Renames in place by id; editarRuta and editarModulo below follow the same id-plus-name
    ''' pattern.
    ''' </summary>
    Public Shared Function editarZona(idzona As Integer, zona As String) As Boolean
        Return Zonificacion_DAO.editarZona(idzona, zona)
    End Function
    Public Shared Function editarRuta(idruta As Integer, ruta As String) As Boolean
        Return Zonificacion_DAO.editarRuta(idruta, ruta)
    End Function
    Public Shared Function editarModulo(idmodulo As Integer, modulo As String) As Boolean
        Return Zonificacion_DAO.editarModulo(idmodulo, modulo)
    End Function
    ''' <summary>
    ''' Deletes by id only; the Boolean is the DAO's result, and the matching calls for rutas and
    ''' modulos work the same way.
    ''' </summary>
    Public Shared Function EliminarZona(idzona As Integer) As Boolean
        Return Zonificacion_DAO.EliminarZona(idzona)
    End Function
    Public Shared Function EliminarRuta(idruta As Integer) As Boolean
        Return Zonificacion_DAO.EliminarRuta(idruta)
    End Function
    Public Shared Function EliminarModulo(idmodulo As Integer) As Boolean
        Return Zonificacion_DAO.EliminarModulo(idmodulo)
    End Function

End Class
