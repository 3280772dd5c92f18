' Stand-in for the data tier: Con_Contabilidad_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Con_Contabilidad_DAO

    Public Shared Function Listar_Analisis_Cuenta(Anio As Integer, Mes As Integer, Codigo_Moneda As String, Cuenta As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes, Codigo_Moneda, Cuenta)
    End Function

    Public Shared Function Listar_Analisis_Cuenta_Analitico(Anio As Integer, Mes_Inicio As Integer, Mes_Fin As Integer, Codigo_Moneda As String, Cuenta As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes_Inicio, Mes_Fin, Codigo_Moneda, Cuenta)
    End Function

    Public Shared Function Listar_Analisis_Cuenta_Analitico_Documento(Anio As Integer, Mes As Integer, Codigo_Moneda As String, Cuenta As String, Analitico As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes, Codigo_Moneda, Cuenta, Analitico)
    End Function

    Public Shared Function Listar_Analisis_Cuenta_Analitico_Documento_Movimiento(Anio As Integer, Mes As Integer, Codigo_Moneda As String, Cuenta As String, Analitico As String, Codigo_Documento As String, Documento As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes, Codigo_Moneda, Cuenta, Analitico, Codigo_Documento, Documento)
    End Function

    Public Shared Function Listar_Analisis_Cuenta_Centro_Costo(Anio As Integer, Mes_Inicio As Integer, Mes_Fin As Integer, Codigo_Moneda As String, Cuenta As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes_Inicio, Mes_Fin, Codigo_Moneda, Cuenta)
    End Function

    Public Shared Function Listar_Balance_Comprobacion_Anual(Anio As Integer, Codigo_Moneda As String, Nivel As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Codigo_Moneda, Nivel)
    End Function

    Public Shared Function Listar_Comprobantes(Anio As Integer, Mes_Inicio As Integer, Mes_Fin As Integer, Comprobante As Integer, Dia As Integer, Codigo_Libro As String, Codigo_Documento As String, Documento As String, Es_Auditoria As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes_Inicio, Mes_Fin, Comprobante, Dia, Codigo_Libro, Codigo_Documento, Documento, Es_Auditoria)
    End Function

    Public Shared Function Listar_Cuentas_Amarre(Anio As Integer, Mes_Inicio As Integer, Mes_Fin As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Anio, Mes_Inicio, Mes_Fin)
    End Function

    Public Shared Function Listar_Gasto_Proyecto(IdProyecto As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProyecto)
    End Function
End Class
