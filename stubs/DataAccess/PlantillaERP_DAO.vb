' Stand-in for the data tier: PlantillaERP_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class PlantillaERP_DAO

    Public Shared Function Agregar(BE As PlantillaERP_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function BorraPlantilla(IDPlantilla As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), IDPlantilla)
    End Function

    Public Shared Function Grabar(TBDatos As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), TBDatos)
    End Function

    Public Shared Function Lista(IDTipo As Definiciones.eTipoConsulta, Todos As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IDTipo, Todos)
    End Function

    Public Shared Function ObtenerArchivo(IDPlantilla As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IDPlantilla)
    End Function
End Class
