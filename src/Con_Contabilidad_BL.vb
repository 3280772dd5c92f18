''' <summary>
''' Relays accounting report queries to TelviZo.DataAccess.Con_Contabilidad_DAO and hands back its
''' DataTables unchanged, naming the DAO by full namespace instead of an Imports line. Most queries
''' are bounded by a year plus either one month or a Mes_Inicio to Mes_Fin range, with currency,
''' account and document codes narrowing them further; no range or code is checked here.
''' </summary>
Public Class Con_Contabilidad_BL

    Public Shared Function Listar_Analisis_Cuenta(ByVal Anio As Integer, ByVal Mes As Integer,
                                                  ByVal Codigo_Moneda As String, ByVal Cuenta As String) As DataTable
        Return TelviZo.DataAccess.Con_Contabilidad_DAO.Listar_Analisis_Cuenta(Anio, Mes, Codigo_Moneda, Cuenta)
    End Function
    ''' <summary>
    ''' Mes_Inicio and Mes_Fin go through as given, so a range such as 6 to 3 reaches the DAO
    ''' unaltered and its handling is decided there.
    ''' </summary>
    Public Shared Function Listar_Analisis_Cuenta_Analitico(ByVal Anio As Integer, ByVal Mes_Inicio As Integer, ByVal Mes_Fin As Integer,
                                                            ByVal Codigo_Moneda As String, ByVal Cuenta As String) As DataTable
        Return TelviZo.DataAccess.Con_Contabilidad_DAO.Listar_Analisis_Cuenta_Analitico(Anio, Mes_Inicio, Mes_Fin, Codigo_Moneda, Cuenta)
    End Function
    Public Shared Function Listar_Analisis_Cuenta_Centro_Costo(ByVal Anio As Integer, ByVal Mes_Inicio As Integer, ByVal Mes_Fin As Integer,
                                                               ByVal Codigo_Moneda As String, ByVal Cuenta As String) As DataTable
        Return TelviZo.DataAccess.Con_Contabilidad_DAO.Listar_Analisis_Cuenta_Centro_Costo(Anio, Mes_Inicio, Mes_Fin, Codigo_Moneda, Cuenta)
    End Function
    ''' <summary>
    ''' Es_Auditoria is a String, not a Boolean, so its accepted values are whatever the DAO
    ''' compares it against; Dia and Comprobante travel as integers alongside the month range.
    ''' </summary>
    Public Shared Function Listar_Comprobantes(ByVal Anio As Integer, ByVal Mes_Inicio As Integer, ByVal Mes_Fin As Integer, ByVal Comprobante As Integer, ByVal Dia As Integer,
                                               ByVal Codigo_Libro As String, ByVal Codigo_Documento As String, ByVal Documento As String, ByVal Es_Auditoria As String) As DataTable
        Return TelviZo.DataAccess.Con_Contabilidad_DAO.Listar_Comprobantes(Anio, Mes_Inicio, Mes_Fin, Comprobante, Dia, Codigo_Libro, Codigo_Documento, Documento, Es_Auditoria)
    End Function
    Public Shared Function Listar_Cuentas_Amarre(ByVal Anio As Integer, ByVal Mes_Inicio As Integer, ByVal Mes_Fin As Integer) As DataTable
        Return TelviZo.DataAccess.Con_Contabilidad_DAO.Listar_Cuentas_Amarre(Anio, Mes_Inicio, Mes_Fin)
    End Function
    ''' <summary>
    ''' The only query here keyed by a project id alone, with no year or month.
    ''' </summary>
    Public Shared Function Listar_Gasto_Proyecto(ByVal IdProyecto As Integer) As DataTable
        Return TelviZo.DataAccess.Con_Contabilidad_DAO.Listar_Gasto_Proyecto(IdProyecto)
    End Function
    ''' <summary>
    ''' Takes Nivel in place of any month argument, so the result spans the whole year.
    ''' </summary>
    Public Shared Function Listar_Balance_Comprobacion_Anual(ByVal Anio As Integer, ByVal Codigo_Moneda As String, ByVal Nivel As Integer) As DataTable
        Return TelviZo.DataAccess.Con_Contabilidad_DAO.Listar_Balance_Comprobacion_Anual(Anio, Codigo_Moneda, Nivel)
    End Function
    Public Shared Function Listar_Analisis_Cuenta_Analitico_Documento(ByVal Anio As Integer, ByVal Mes As Integer, ByVal Codigo_Moneda As String, ByVal Cuenta As String,
                                                                      ByVal Analitico As String) As DataTable
        Return TelviZo.DataAccess.Con_Contabilidad_DAO.Listar_Analisis_Cuenta_Analitico_Documento(Anio, Mes, Codigo_Moneda, Cuenta, Analitico)
    End Function
    ''' <summary>
    ''' Takes every argument of Listar_Analisis_Cuenta_Analitico_Documento in the same order and
    ''' adds Codigo_Documento and Documento, so values from the first call can be passed straight
    ''' on.
    ''' </summary>
    Public Shared Function Listar_Analisis_Cuenta_Analitico_Documento_Movimiento(ByVal Anio As Integer, ByVal Mes As Integer, ByVal Codigo_Moneda As String, ByVal Cuenta As String,
                                                                                 ByVal Analitico As String, ByVal Codigo_Documento As String, ByVal Documento As String) As DataTable
        Return TelviZo.DataAccess.Con_Contabilidad_DAO.Listar_Analisis_Cuenta_Analitico_Documento_Movimiento(Anio, Mes, Codigo_Moneda, Cuenta, Analitico, Codigo_Documento, Documento)
    End Function

End Class
