Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

''' <summary>
''' Each member forwards its arguments unchanged to Cambio_Dinero_Caja_DAO. Records are addressed by
''' bank code, account and an integer Codigo_Cambio.
''' </summary>
Public Class Cambio_Dinero_Caja_BL
    ''' <summary>
    ''' The date range goes to the DAO unchecked, so a start date after the end date is not rejected
    ''' here.
    ''' </summary>
    Public Shared Function Listar_Todos(Codigo_Banco As String, Cuenta_Banco As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Cambio_Dinero_Caja_DAO.Listar_Todos(Codigo_Banco, Cuenta_Banco, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Nuevo(BE As Cambio_Dinero_Caja_BE) As Boolean
        Return Cambio_Dinero_Caja_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(Codigo_Banco As String, Cuenta_Banco As String, Codigo_Cambio As Integer) As Cambio_Dinero_Caja_BE
        Return Cambio_Dinero_Caja_DAO.Obtener(Codigo_Banco, Cuenta_Banco, Codigo_Cambio)
    End Function

    Public Shared Function Actualiza(BE As Cambio_Dinero_Caja_BE) As Boolean
        Return Cambio_Dinero_Caja_DAO.Actualiza(BE)
    End Function

    ''' <summary>
    ''' Elimina takes the same three identifying values as Obtener.
    ''' </summary>
    Public Shared Function Elimina(Codigo_Banco As String, Cuenta_Banco As String, Codigo_Cambio As Integer) As Boolean
        Return Cambio_Dinero_Caja_DAO.Elimina(Codigo_Banco, Cuenta_Banco, Codigo_Cambio)
    End Function

End Class
