''' <summary>
''' Returns Nothing for every person id without building a table, so callers of Listar_Todos receive
''' a null DataTable.
''' </summary>
Public Class Afiliado_Vehiculo_BL
    Public Shared Function Listar_Todos(ByVal IdPersona As Integer) As DataTable
        Return Nothing
    End Function

End Class
