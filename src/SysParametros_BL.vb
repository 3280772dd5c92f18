Imports TelviZo.DataAccess.SysParametros_DAO
Imports TelviZo.BusinessEntities.SysParametros_BE
''' <summary>
''' Business wrapper over the SysParametros table. Each instance creates its own DAO through the
''' field below, and every method forwards to it unchanged.
''' </summary>
Public Class SysParametros_BL
    Private DAO As New TelviZo.DataAccess.SysParametros_DAO
    ''' <summary>
    ''' Grabar  Tabla : SysParametros 
    ''' </summary>
    Public Function nuevo(BE As TelviZo.BusinessEntities.SysParametros_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function
    ''' <summary>
    ''' Actualizar  Tabla : SysParametros 
    ''' </summary>
    Public Function actualizar(BE As TelviZo.BusinessEntities.SysParametros_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function
    ''' <summary>
    ''' Eliminar item  : SysParametros 
    ''' </summary>
    Public Function eliminar(anio As Integer, mes As Integer) As Boolean
        Return DAO.eliminar(anio, mes)
    End Function
    ''' <summary>
    ''' Anular auditoria  : SysParametros 
    ''' </summary>
    Public Function anula(id As Integer, idauditoria As Integer) As Boolean
        Return DAO.Anula(id, idauditoria)
    End Function
    ''' <summary>
    ''' Consulta por ID  Tabla : SysParametros 
    ''' </summary>
    Public Function traerPorID(anio As Integer, mes As Integer) As TelviZo.BusinessEntities.SysParametros_BE
        Return DAO.traerPorID(anio, mes)
    End Function
    ''' <summary>
    ''' Trae todos los registros   Tabla : SysParametros 
    ''' </summary>
    Public Function traerTodos(anio As Integer) As DataTable
        Return DAO.traerTodos(anio)
    End Function
    ''' <summary>
    ''' Trae la retencion por periodo y mes   Tabla : SysParametros
    ''' </summary>
    Public Function traerRetencionPorPeriodoPorMes(anio As Integer, mes As Integer) As DataTable
        Return DAO.traerRetencionPorPeriodoPorMes(anio, mes)
    End Function
End Class
