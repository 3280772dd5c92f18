' Stateless Shared wrapper that passes listing, counting, creation, lookup, update and deletion of
' ModalidadBE records to Modalidad_DAO unchanged.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities.Mantenimiento_BE

Public Class Modalidad_BL
    Public Shared Function Listar_Todos(filtro As String) As DataTable
        Return Modalidad_DAO.Listar_Todos(filtro)
    End Function
    ''' <summary>
    ''' Takes no filter argument, so it counts independently of whatever filtro a listing used.
    ''' </summary>
    Public Shared Function Contar_Registro() As Integer
        Return Modalidad_DAO.Contar_Registro()
    End Function
    Public Shared Function Nuevo(ByVal BE As ModalidadBE) As Boolean
        Return Modalidad_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener(ByVal idmodalidad As Integer) As ModalidadBE
        Return Modalidad_DAO.Obtener(idmodalidad)
    End Function
    Public Shared Function Actualiza(ByVal BE As ModalidadBE) As Boolean
        Return Modalidad_DAO.Actualiza(BE)
    End Function
    ''' <summary>
    ''' The DAO's deletion result is passed on as Object, so callers must cast it before treating it
    ''' as success or failure.
    ''' </summary>
    Public Shared Function Eliminar(ByVal idmodalidad As Integer) As Object
        Return Modalidad_DAO.Eliminar(idmodalidad)
    End Function
End Class
