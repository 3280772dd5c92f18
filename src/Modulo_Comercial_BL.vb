' Shared CRUD pass-through for Modulo_Comercial records. Each method forwards to the same-named
' Modulo_Comercial_DAO function and returns its result without checks.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Modulo_Comercial_BL
    Public Shared Function Listar_Todos(ByVal filtro As String) As DataTable
        Return Modulo_Comercial_DAO.Listar_Todos(filtro)
    End Function
    ''' <summary>
    ''' Takes no filter, unlike Listar_Todos, so it does not receive the filtro used for listing.
    ''' </summary>
    Public Shared Function Contar_Registro() As Integer
        Return Modulo_Comercial_DAO.Contar_Registro()
    End Function
    Public Shared Function Nuevo(ByVal BE As Modulo_Comercial_BE) As Boolean
        Return Modulo_Comercial_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener(ByVal idModulo As Integer) As Modulo_Comercial_BE
        Return Modulo_Comercial_DAO.Obtener(idModulo)
    End Function
    Public Shared Function Actualiza(ByVal BE As Modulo_Comercial_BE) As Boolean
        Return Modulo_Comercial_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' Declared As Object, so the deletion result is returned untyped and callers must cast it.
    ''' </summary>
    Public Shared Function Eliminar(ByVal idModulo As Integer) As Object
        Return Modulo_Comercial_DAO.Eliminar(idModulo)
    End Function

End Class
