' Shared pass-through to Incidencas_DAO for saving an Incidencias_BE, getting a screen capture as
' a byte array and listing incidents between two dates.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Data
Public Class Incidencia_BL
    Public Shared Function nuevo(ByVal BE As Incidencias_BE) As Boolean
        Return Incidencas_DAO.nuevo(BE)
    End Function
    Public Shared Function capturarPantalla() As Byte()
        Return Incidencas_DAO.capturarPantalla()
    End Function
    Public Shared Function traerIncidencias(ByVal desde As DateTime, ByVal hasta As DateTime) As DataTable
        Return Incidencas_DAO.traerIncidencias(desde, hasta)
    End Function
End Class
