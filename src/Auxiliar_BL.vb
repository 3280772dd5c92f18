Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones

''' <summary>
''' Every member is a Shared pass-through to the Auxiliar_DAO method of the same name and returns
''' its result unchanged, so any rule on these arguments is enforced in the data layer.
''' </summary>
Public Class Auxiliar_BL

    ''' <summary>
    ''' All nine arguments reach the DAO in the same order and unchecked, so an empty Filtro or a
    ''' start date after the end date is handled however the DAO handles it.
    ''' </summary>
    Public Shared Function Listar_Todos(Filtro As String, Tipo_Busqueda As eTipoBusqueda, Cumpleanio_Dia_Inicio As String, Cumpleanio_Mes_Inicio As String, Cumpleanio_Dia_Fin As String, Cumpleanio_Mes_Fin As String, Fecha_Incio As Date, Fecha_Fin As Date, Tipo_Auxiliar As String) As DataTable
        Return Auxiliar_DAO.Listar_Todos(Filtro, Tipo_Busqueda, Cumpleanio_Dia_Inicio, Cumpleanio_Mes_Inicio, Cumpleanio_Dia_Fin, Cumpleanio_Mes_Fin, Fecha_Incio, Fecha_Fin, Tipo_Auxiliar)
    End Function

    Public Shared Function Nuevo(BE As Auxiliar_BE, Flag_SC As Boolean) As Integer
        Return Auxiliar_DAO.Nuevo(BE, Flag_SC)
    End Function

    ''' <summary>
    ''' flag_SC is optional and defaults to False, so a two-argument call passes False to the DAO.
    ''' </summary>
    Public Shared Function Obtener(Codigo_Auxiliar As Integer, Tipo_Auxiliar As String, Optional flag_SC As Boolean = False) As Auxiliar_BE
        Return Auxiliar_DAO.Obtener(Codigo_Auxiliar, Tipo_Auxiliar, flag_SC)
    End Function

    Public Shared Function Obtener_Codigo_Auxiliar(Tipo_Auxiliar As String, Auxiliar As String, Numero_Identidad As String, Flag_Multiple As String, Flag_SC As Boolean) As Integer
        Return Auxiliar_DAO.Obtener_Codigo_Auxiliar(Tipo_Auxiliar, Auxiliar, Numero_Identidad, Flag_Multiple, Flag_SC)
    End Function

    ''' <summary>
    ''' As in Obtener, Flag_SC defaults to False when it is omitted.
    ''' </summary>
    Public Shared Function Actualiza(BE As Auxiliar_BE, Optional Flag_SC As Boolean = False) As Boolean
        Return Auxiliar_DAO.Actualiza(BE, Flag_SC)
    End Function

    Public Shared Function Actualiza_Personal(Codigo_Auxiliar As Integer, Tipo_Auxiliar As String) As Boolean
        Return Auxiliar_DAO.Actualiza_Personal(Codigo_Auxiliar, Tipo_Auxiliar)
    End Function

    ''' <summary>
    ''' Takes no input, and the Boolean result is the DAO's own.
    ''' </summary>
    Public Shared Function Importar_Nuevos() As Boolean
        Return Auxiliar_DAO.Importar_Nuevos()
    End Function

    Public Shared Function Nuevo_Cliente_Varios() As Integer
        Return Auxiliar_DAO.Nuevo_Cliente_Varios()
    End Function

End Class
