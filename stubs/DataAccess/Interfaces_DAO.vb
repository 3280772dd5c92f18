' Stand-in for the data tier: Interfaces_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Interfaces_DAO

    Public Shared Function actualizar(BE As Interfaces_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function eliminar(id As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function nuevo(BE As Interfaces_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerInterfaces() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerInterfaces2() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerInterfaces3() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerInterfacesDetallado(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function traerInterfacesPorId(id As Integer) As Interfaces_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function
End Class
