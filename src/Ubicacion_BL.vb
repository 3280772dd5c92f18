Imports TelviZo.BusinessEntities
''' <summary>
''' Logica de negocio de la tabla Ubicacion
''' </summary>
Public Class Ubicacion_BL
    ''' <summary>
    ''' Metodo que devuelve un DataTable de todas las ubicaciones
    ''' </summary>
    Public Shared Function Listar_Todos() As DataTable
        Return TelviZo.DataAccess.Ubicacion_DAO.Listar_Todos()
    End Function

    ''' <summary>
    ''' Metodo que Crea una nueva ubicacion
    ''' </summary>
    Public Shared Function Nuevo(BE As Ubicacion_BE) As Boolean
        ' Returns the data layer's Boolean; the entity is not validated here.
        Return TelviZo.DataAccess.Ubicacion_DAO.Nuevo(BE)
    End Function

    ''' <summary>
    ''' Metodo que devuelve una ubicacion
    ''' </summary>
    Public Shared Function Obtener(Codigo_Ubicacion As Integer) As Ubicacion_BE
        ' The location key is an Integer and is passed without validation.
        Return TelviZo.DataAccess.Ubicacion_DAO.Obtener(Codigo_Ubicacion)
    End Function

    ''' <summary>
    ''' Metodo que Actualiza una ubicacion
    ''' </summary>
    Public Shared Function Actualiza(BE As Ubicacion_BE) As Boolean
        Return TelviZo.DataAccess.Ubicacion_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Metodo que devuelve un Combo de ubicaciones
    ''' </summary>
    Public Shared Function Lista_CB()
        ' No return type is declared, so callers receive Object.
        Return TelviZo.DataAccess.Ubicacion_DAO.Lista_CB()
    End Function

End Class
