' Business-layer facade for templates grouped by an integer type. Each method passes its arguments
' unchanged to Plantilla_DAO and returns the result.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class Plantilla_BL

#Region " Buscar "
    Public Shared Function Listar_Todos(ByVal IdTipo As Integer) As DataTable
        Return Plantilla_DAO.Listar_Todos(IdTipo)
    End Function
#End Region


    Public Shared Function Nuevo(ByVal BE As Plantilla_BE) As Boolean
        Return Plantilla_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(ByVal IdPlantilla As Integer) As Plantilla_BE
        Return Plantilla_DAO.Obtener(IdPlantilla)
    End Function

    Public Shared Function Actualiza(ByVal BE As Plantilla_BE) As Boolean
        Return Plantilla_DAO.Actualiza(BE)
    End Function


    ''' <summary>
    ''' The predeterminado string is forwarded as is alongside the type id; its format is not
    ''' checked here.
    ''' </summary>
    Public Shared Function Lista_CB(ByVal IdTipo As Integer, ByVal predeterminado As String) As DataTable
        Return Plantilla_DAO.Lista_CB(IdTipo, predeterminado)
    End Function


    ''' <summary>
    ''' Takes the same type id and predeterminado pair as Lista_CB but yields a single String from
    ''' the DAO instead of a table.
    ''' </summary>
    Public Shared Function traerPlantilla(ByVal IdTipo As Integer, ByVal predeterminado As String) As String
        Return Plantilla_DAO.traerPlantilla(IdTipo, predeterminado)
    End Function
End Class
