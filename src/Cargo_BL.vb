' Shared pass-through from callers to Cargo_DAO for listing, counting, creating, reading, updating
' and deleting records, with no logic or state of its own.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities.Mantenimiento_BE

Public Class Cargo_BL
    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return Cargo_DAO.Listar_Todos(filtro)
    End Function
    Public Shared Function Contar_Registro() As Integer
        Return Cargo_DAO.Contar_Registro()
    End Function
    Public Shared Function Nuevo(ByVal BE As CargoBE) As Boolean
        Return Cargo_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener(ByVal idCargo As Integer) As CargoBE
        Return Cargo_DAO.Obtener(idCargo)
    End Function
    Public Shared Function Actualiza(ByVal BE As CargoBE) As Boolean
        Return Cargo_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' Returns the DAO's deletion result as Object, so any success test has to be done by the
    ''' caller after casting.
    ''' </summary>
    Public Shared Function Eliminar(ByVal idCargo As Integer) As Object
        Return Cargo_DAO.Eliminar(idCargo)
    End Function
End Class
