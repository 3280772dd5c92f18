' Static facade over Imagen_DAO: Obtener fetches image rows by Definiciones.eTipoImagen and index,
' and Actualiza stores a byte array under an image id.
Imports System.Data
Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Imagen_BL
    Public Shared Function Obtener(ByVal Tipo As Definiciones.eTipoImagen, ByVal IDIndice As Integer) As DataTable
        Return Imagen_DAO.Obtener(Tipo, IDIndice)
    End Function
    Public Shared Function Actualiza(ByVal IDImagen As Integer, ByVal Imagen() As Byte) As Boolean
        Return Imagen_DAO.Actualiza(IDImagen, Imagen)
    End Function
End Class
