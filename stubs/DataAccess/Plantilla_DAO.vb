' Stand-in for the data tier: Plantilla_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Plantilla_DAO

    Public Shared Function Actualiza(BE As Plantilla_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Listar_Todos(IdTipo As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdTipo)
    End Function

    Public Shared Function Lista_CB(IdTipo As Integer, predeterminado As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdTipo, predeterminado)
    End Function

    Public Shared Function Nuevo(BE As Plantilla_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Obtener(IdPlantilla As Integer) As Plantilla_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdPlantilla)
    End Function

    Public Shared Function traerPlantilla(IdTipo As Integer, predeterminado As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdTipo, predeterminado)
    End Function
End Class
