' Stand-in for the data tier: Auxiliar_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Auxiliar_DAO

    Public Shared Function Actualiza(BE As Auxiliar_BE, Flag_SC As Boolean) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, Flag_SC)
    End Function

    Public Shared Function Actualiza_Personal(Codigo_Auxiliar As Integer, Tipo_Auxiliar As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), Codigo_Auxiliar, Tipo_Auxiliar)
    End Function

    Public Shared Function Importar_Nuevos() As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Listar_Todos(Filtro As String, Tipo_Busqueda As Definiciones.eTipoBusqueda, Cumpleanio_Dia_Inicio As String, Cumpleanio_Mes_Inicio As String, Cumpleanio_Dia_Fin As String, Cumpleanio_Mes_Fin As String, Fecha_Incio As Date, Fecha_Fin As Date, Tipo_Auxiliar As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Filtro, Tipo_Busqueda, Cumpleanio_Dia_Inicio, Cumpleanio_Mes_Inicio, Cumpleanio_Dia_Fin, Cumpleanio_Mes_Fin, Fecha_Incio, Fecha_Fin, Tipo_Auxiliar)
    End Function

    Public Shared Function Nuevo(BE As Auxiliar_BE, Flag_SC As Boolean) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, Flag_SC)
    End Function

    Public Shared Function Nuevo_Cliente_Varios() As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Obtener(Codigo_Auxiliar As Integer, Tipo_Auxiliar As String, flag_SC As Boolean) As Auxiliar_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Auxiliar, Tipo_Auxiliar, flag_SC)
    End Function

    Public Shared Function Obtener_Codigo_Auxiliar(Tipo_Auxiliar As String, Auxiliar As String, Numero_Identidad As String, Flag_Multiple As String, Flag_SC As Boolean) As Integer
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Tipo_Auxiliar, Auxiliar, Numero_Identidad, Flag_Multiple, Flag_SC)
    End Function
End Class
