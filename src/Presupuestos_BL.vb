' Presupuestos_BL forwards budget header listing, creation, reading, updating and Anular, plus the
' item listing, to Presupuestos_DAO. Headers are addressed by the pair Codigo_Presupuesto and
' Codigo_Proyecto, so callers need both values.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Presupuestos_BL

    Public Shared Function Listar_Cabecera() As DataTable

        Return Presupuestos_DAO.Listar_Cabecera()

    End Function

    ''' <summary>
    ''' This returns the Integer from Presupuestos_DAO.Nuevo rather than a Boolean, unlike Actualiza
    ''' and Anular.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Presupuesto_BE) As Integer

        Return Presupuestos_DAO.Nuevo(BE)

    End Function

    Public Shared Function Obtener_Cabecera(ByVal Codigo_Presupuesto As Integer, ByVal Codigo_Proyecto As Integer) As Presupuesto_BE

        Return Presupuestos_DAO.Obtener_Cabecera(Codigo_Presupuesto, Codigo_Proyecto)

    End Function

    ''' <summary>
    ''' The year, start month and duration are forwarded without any range check here. Whatever the
    ''' DAO does with an out-of-range month applies unchanged.
    ''' </summary>
    Public Shared Function Listar_Detalles_Partidas(ByVal Codigo_Presupuesto As Integer, ByVal Codigo_Proyecto As Integer, ByVal Anio_Inicio As Integer, ByVal Mes_Inicio As Integer, ByVal Mes_Duracion As Integer) As DataTable

        Return Presupuestos_DAO.Listar_Detalles_Partidas(Codigo_Presupuesto, Codigo_Proyecto, Anio_Inicio, Mes_Inicio, Mes_Duracion)

    End Function

    Public Shared Function Actualiza(ByVal BE As Presupuesto_BE) As Boolean

        Return Presupuestos_DAO.Actualiza(BE)

    End Function

    ''' <summary>
    ''' Anular uses the same code pair as Obtener_Cabecera and returns the DAO's Boolean.
    ''' </summary>
    Public Shared Function Anular(ByVal Codigo_Presupuesto As Integer, ByVal Codigo_Proyecto As Integer) As Boolean

        Return Presupuestos_DAO.Anular(Codigo_Presupuesto, Codigo_Proyecto)

    End Function

End Class
