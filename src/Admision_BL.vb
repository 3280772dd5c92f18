' Admision_BL passes admission listing, creation, reading, updating, deletion and combo-box
' requests straight to Admision_DAO. It adds no checks of its own, so every result and every
' exception comes from the data-access layer.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess


Public Class Admision_BL

    Public Shared Function Listar_Todos(ByVal Filtro As String, ByVal Tipo_Busqueda As Definiciones.eTipoBusqueda) As DataTable

        Return Admision_DAO.Listar_Todos(Filtro, Tipo_Busqueda)

    End Function

    ''' <summary>
    ''' This returns the Integer that Admision_DAO.Nuevo gives back. Most other Nuevo methods in
    ''' this layer return a Boolean, so callers must not treat this result as a success flag.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Admision_BE) As Integer

        Return Admision_DAO.Nuevo(BE)

    End Function

    Public Shared Function Obtener(ByVal Codigo_Admision As Integer) As Admision_BE

        Return Admision_DAO.Obtener(Codigo_Admision)

    End Function

    Public Shared Function Actualiza(ByVal BE As Admision_BE) As Boolean

        Return Admision_DAO.Actualiza(BE)

    End Function

    Public Shared Function Elimina(ByVal Codigo_Admision As Integer) As Boolean

        Return Admision_DAO.Elimina(Codigo_Admision)

    End Function

    Public Shared Function Lista_CB() As Object

        Return Admision_DAO.Lista_CB()

    End Function

End Class
