' Reads the size-and-colour data for a development order and saves it again through shared calls
' to TallasyColores_DAO. Every read is keyed by IdOd alone.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class TallasyColores_BL
    Public Shared Function Lista_Todos_Talla_Color(ByVal IdOd As Integer) As DataTable
        Return TallasyColores_DAO.Lista_Todos_Talla_Color(IdOd)
    End Function

    Public Shared Function Lista_Todos_Colores(ByVal IdOd As Integer) As DataTable
        Return TallasyColores_DAO.Lista_Todos_Colores(IdOd)
    End Function

    Public Shared Function Lista_Todos_Tallas(ByVal IdOd As Integer) As DataTable
        Return TallasyColores_DAO.Lista_Todos_Tallas(IdOd)
    End Function

    ''' <summary>
    ''' Sends the entity list, the order id and two DataRow arrays to the DAO in a single call. The
    ''' size rows and colour rows are kept apart, and the DAO decides how they combine with the
    ''' list.
    ''' </summary>
    Public Shared Function Actualizar(ByVal BE As List(Of TallasyColores_BE), ByVal idod As Integer, ByVal Filas_Tallas As DataRow(), ByVal Filas_Colores As DataRow()) As Boolean
        Return TallasyColores_DAO.Actualizar(BE, idod, Filas_Tallas, Filas_Colores)
    End Function
End Class
