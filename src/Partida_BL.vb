' Static pass-through to Partida_DAO for partidas and their per-plan detail rows, with each method
' returning the DAO result unchanged.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Transactions

Public Class Partida_BL
    Public Shared Function Listar_Todos() As DataTable
        Listar_Todos = Partida_DAO.Listar_Todos()
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal IdPlanContable As Integer, ByVal Anio As Integer) As DataTable
        Listar_Todos_Detalles = Partida_DAO.Listar_Todos_Detalles(IdPlanContable, Anio)
    End Function

    ''' <summary>
    ''' Counts rows matching partida, parent, name and level together. Nothing here checks for
    ''' duplicates, so a caller can test for a non-zero count before calling Nuevo.
    ''' </summary>
    Public Shared Function Contar_Registro(ByVal Partida As String, ByVal Partida_Padre As String, ByVal Partida_Nombre As String, ByVal Nivel As Integer) As Integer
        Contar_Registro = Partida_DAO.Contar_Registro(Partida, Partida_Padre, Partida_Nombre, Nivel)
    End Function

    ''' <summary>
    ''' Unlike the other Nuevo methods in these classes, this one returns a String from the DAO
    ''' rather than a Boolean, so success must be judged from that string.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Partida_BE) As String
        Nuevo = Partida_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener(ByVal Partida As String) As Partida_BE
        Obtener = Partida_DAO.Obtener(Partida)
    End Function

    Public Shared Function Obtener_Detalles(ByVal Partida As String, ByVal Cuenta As String, ByVal IdPlancontable As Integer) As Partida_BE.DetalleBE
        Obtener_Detalles = Partida_DAO.Obtener_Detalles(Partida, Cuenta, IdPlancontable)
    End Function

    ''' <summary>
    ''' Resolves a partida to a single account String for the given year, with no plan id argument.
    ''' </summary>
    Public Shared Function Obtener_Cuenta(ByVal Partida As String, ByVal Anio As Integer) As String
        Obtener_Cuenta = Partida_DAO.Obtener_Cuenta(Partida, Anio)
    End Function

    Public Shared Function Actualiza(ByVal BE As Partida_BE) As Boolean
        Actualiza = Partida_DAO.Actualiza(BE)
    End Function

    Public Shared Function Actualiza_Detalles(ByVal BE As Partida_BE.DetalleBE) As Boolean
        Actualiza_Detalles = Partida_DAO.Actualiza_Detalles(BE)
    End Function

    Public Shared Function Elimina(ByVal Partida As String) As Boolean
        Elimina = Partida_DAO.Elimina(Partida)
    End Function
    ''' <summary>
    ''' Returns Object, since no type is declared. Ingreso_Egreso is forwarded as given.
    ''' </summary>
    Public Shared Function Lista_CB(ByVal Ingreso_Egreso As String)
        Lista_CB = Partida_DAO.Lista_CB(Ingreso_Egreso)
    End Function
End Class
