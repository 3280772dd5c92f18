' Stand-in for the data tier: Estado_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Estado_DAO

    Public Shared Function Actualiza(BE As Estado_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Estados_27() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Estados_28() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Estados_29() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Estados_30() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Estados_31() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Estados_32() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Estados_33() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Estados_35() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Estados_36() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Estados_37() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Estados_38() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Estados_40() As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Activo_E_Inactivo() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function Obtener(Codigo_Estado As String) As Estado_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Estado)
    End Function
End Class
