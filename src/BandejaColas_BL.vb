' Shared pass-through over BandejaColas_DAO for listing queue entries, checking for existing ones
' and updating an entry's state; each method hands its arguments unchanged to the DAO and returns
' its result. Filter and ordering text is not validated or altered here, so its form must already
' suit the data layer.
Imports System.Data
Imports System.Data.OleDb
Imports TelviZo.DataAccess
Public Class BandejaColas_BL


    Public Shared Function Listar_Todos_NUEVO(ByVal Filtro As String) As DataTable

        Return BandejaColas_DAO.Listar_Todos_NUEVO(Filtro)

    End Function

    Public Shared Function Listar_Todos(ByVal TOP As String, ByVal tipo As Integer, ByVal Filtro As String, ByVal Orden As String) As DataTable

        Return BandejaColas_DAO.Listar_Todos(TOP, tipo, Filtro, Orden)

    End Function

    Public Shared Function Listar_Nombres_Colas_Activas() As DataTable

        Return BandejaColas_DAO.Listar_Nombres_Colas_Activas()

    End Function

    Public Shared Function Existe(ByVal filtro As String) As DataTable

        ' Assigning to the function name sets the return value, and the Return of that same name
        ' then returns it, so the result is just the DAO's table; the three methods below work the
        ' same way.
        Existe = BandejaColas_DAO.Existe(filtro)

        Return Existe
    End Function

    Public Shared Function ExisteVtex(ByVal filtro As String) As DataTable

        ExisteVtex = BandejaColas_DAO.ExisteVtex(filtro)

        Return ExisteVtex
    End Function

    Public Shared Function ExisteMQ(ByVal filtro As String) As DataTable

        ExisteMQ = BandejaColas_DAO.ExisteMQ(filtro)

        Return ExisteMQ
    End Function
    Public Shared Function ExisteIDHASH(ByVal filtro As String) As DataTable

        ExisteIDHASH = BandejaColas_DAO.ExisteIDHASH(filtro)

        Return ExisteIDHASH
    End Function
    Public Shared Function Actualizar(ByVal secuencial As String, ByVal estado As String, ByVal tipo As String) As Boolean
        Return BandejaColas_DAO.Actualizar(secuencial, estado, tipo)
    End Function
End Class
