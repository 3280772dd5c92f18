' Stand-in for the data tier: TipoPromocion_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class TipoPromocion_DAO

    Public Shared Function actualizar(BE As TipoPromocion_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function Anula(id As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), id, idauditoria)
    End Function

    Public Shared Function eliminar(id As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function nuevo(BE As TipoPromocion_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function TipoPromocion(idTipo_Promocion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idTipo_Promocion)
    End Function

    Public Shared Function traerPorID(id As Integer) As TipoPromocion_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), id)
    End Function

    Public Shared Function traerTodos(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function
End Class
