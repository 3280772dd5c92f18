' Shared functions with no instance state pass calls to two data classes and return results
' unchanged. Listing, creating, retrieving and updating cubicaje records go to
' ReposicionesCubicajeLocal_DAO, while counting, detail lookup, detail update and combo listing go
' to Cuenta_Banco_DAO and use Cuenta_Banco_BE.DetalleBE for detail rows.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class ReposicionesCubicajeLocal_BL
    ''' <summary>
    ''' Flag_Validar is forwarded unchanged to Cuenta_Banco_DAO, so its effect on the count is
    ''' decided there.
    ''' </summary>
    Public Shared Function Contar_Registro_Detalles(Anio As Integer, Cuenta As String, Flag_Validar As Boolean) As Integer
        Return Cuenta_Banco_DAO.Contar_Registro_Detalles(Anio, Cuenta, Flag_Validar)
    End Function
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        Return ReposicionesCubicajeLocal_DAO.Listar_Todos(Filtro)
    End Function
    ''' <summary>
    ''' Takes a plan-account id and year alongside the filter, unlike Listar_Todos, which takes only
    ''' the filter.
    ''' </summary>
    Public Shared Function Listar_Todos_Detalles(ByVal Filtro As String, ByVal IdPlanContable As Integer, ByVal Anio As Integer) As DataTable
        Return Cuenta_Banco_DAO.Listar_Todos_Detalles(Filtro, IdPlanContable, Anio)
    End Function
    Public Shared Function Nuevo(ByVal BE As ReposicionesCubicajeLocal_BE) As Boolean
        Return ReposicionesCubicajeLocal_DAO.Nuevo(BE)
    End Function
    Public Shared Function Obtener(ByVal idcubicaje_local As Integer) As ReposicionesCubicajeLocal_BE
        Return ReposicionesCubicajeLocal_DAO.Obtener(idcubicaje_local)
    End Function
    Public Shared Function Obtener_Detalles(ByVal Codigo_Banco As String, ByVal Cuenta_Banco As String, ByVal IdPlancontable As Integer) As Cuenta_Banco_BE.DetalleBE
        Return Cuenta_Banco_DAO.Obtener_Detalles(Codigo_Banco, Cuenta_Banco, IdPlancontable)
    End Function
    ''' <summary>
    ''' Overload of Obtener_Detalles with the extra Cuenta string; Visual Basic picks between them
    ''' by argument count, three or four.
    ''' </summary>
    Public Shared Function Obtener_Detalles(ByVal Codigo_Banco As String, ByVal Cuenta_Banco As String, ByVal Cuenta As String, ByVal IdPlancontable As Integer) As Cuenta_Banco_BE.DetalleBE
        Return Cuenta_Banco_DAO.Obtener_Detalles(Codigo_Banco, Cuenta_Banco, Cuenta, IdPlancontable)
    End Function
    Public Shared Function Actualiza(ByVal BE As ReposicionesCubicajeLocal_BE) As Boolean
        Return ReposicionesCubicajeLocal_DAO.Actualiza(BE)
    End Function
    Public Shared Function Actualiza_Detalles(ByVal BE As Cuenta_Banco_BE.DetalleBE) As Boolean
        Return Cuenta_Banco_DAO.Actualiza_Detalles(BE)
    End Function
    Public Shared Function Lista_CB(ByVal Filtro As String) As DataTable
        Return Cuenta_Banco_DAO.Lista_CB(Filtro)
    End Function
   
End Class
