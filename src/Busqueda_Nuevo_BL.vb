' Static pass-through to Busqueda_Nuevo_DAO: Obtener returns the Busqueda_Nuevo_BE for a
' General.eBusqueda_Nuevo kind, and Listar returns matching rows as a DataTable, with no checks or
' changes added here.
Imports System.Data
Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Busqueda_Nuevo_BL
    Public Shared Function Obtener(ByVal Tipo As General.eBusqueda_Nuevo) As Busqueda_Nuevo_BE
        Return Busqueda_Nuevo_DAO.Obtener(Tipo)
    End Function
    Public Shared Function Listar(ByVal Valor As String, ByVal Filtro As String, ByVal Tipo As General.eBusqueda_Nuevo, ByVal Flag_SC As Boolean, ByVal Flag_Masivo As Boolean) As DataTable
        Return Busqueda_Nuevo_DAO.Listar(Valor, Filtro, Tipo, Flag_SC, Flag_Masivo)
    End Function
End Class
