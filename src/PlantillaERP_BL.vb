' Instance facade over one PlantillaERP_DAO, held in a field named BL. It lists templates by query
' type, fetches the string stored for a template id, deletes and adds templates, and saves a
' DataTable of rows, always returning the DAO's result.
Imports System.Data
Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class PlantillaERP_BL
    Private BL As New PlantillaERP_DAO
    Public Function Lista(ByVal IDTipo As Definiciones.eTipoConsulta, ByVal Todos As Boolean) As DataTable
        Return BL.Lista(IDTipo, Todos)
    End Function
    Public Function ObtenerArchivo(ByVal IDPlantilla As Integer) As String
        Return BL.ObtenerArchivo(IDPlantilla)
    End Function
    Public Function BorraPlantilla(ByVal IDPlantilla As Integer) As Boolean
        Return BL.BorraPlantilla(IDPlantilla)
    End Function
    Public Function Agregar(ByVal BE As PlantillaERP_BE) As Boolean
        Return BL.Agregar(BE)
    End Function
    Public Function Grabar(ByVal TBDatos As DataTable) As Boolean
        Return BL.Grabar(TBDatos)
    End Function
End Class
