' Gives static access to Libro_Contable_DAO for accounting books and their concept details, plus
' nine numbered automatic operations. Each method forwards its arguments unchanged and returns the
' DAO result. No state is kept, and no call depends on another having run first at this layer.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports System.Transactions

Public Class Libro_Contable_BL
    Public Shared Function Listar_Todos() As DataTable
        Listar_Todos = Libro_Contable_DAO.Listar_Todos()
    End Function

    Public Shared Function Listar_Todos_Detalles() As DataTable
        Listar_Todos_Detalles = Libro_Contable_DAO.Listar_Todos_Detalles()
    End Function

    Public Shared Function Nuevo(ByVal BE As Libro_Contable_BE) As Boolean
        Nuevo = Libro_Contable_DAO.Nuevo(BE)
    End Function

    ''' <summary>
    ''' Obtener returns the whole entity for a code, while Obtener_Libro returns a single String for
    ''' the same code.
    ''' </summary>
    Public Shared Function Obtener(ByVal Codigo_Libro As String) As Libro_Contable_BE
        Obtener = Libro_Contable_DAO.Obtener(Codigo_Libro)
    End Function

    Public Shared Function Obtener_Libro(ByVal Codigo_Libro As String) As String
        Obtener_Libro = Libro_Contable_DAO.Obtener_Libro(Codigo_Libro)
    End Function

    ''' <summary>
    ''' Details are keyed by Concepto alone, with no plan or year argument, unlike the detail
    ''' lookups in the other forwarder classes.
    ''' </summary>
    Public Shared Function Obtener_Detalles(ByVal Concepto As String) As Libro_Contable_BE.DetalleBE
        Obtener_Detalles = Libro_Contable_DAO.Obtener_Detalles(Concepto)
    End Function

    Public Shared Function Actualiza(ByVal BE As Libro_Contable_BE) As Boolean
        Actualiza = Libro_Contable_DAO.Actualiza(BE)
    End Function

    Public Shared Function Actualiza_Detalles(ByVal BE As Libro_Contable_BE.DetalleBE) As Boolean
        Actualiza_Detalles = Libro_Contable_DAO.Actualiza_Detalles(BE)
    End Function

    ''' <summary>
    ''' No return type is declared, so the result is typed Object. Flag_Todos is passed through as
    ''' given.
    ''' </summary>
    Public Shared Function Lista_CB(ByVal Flag_Todos As Boolean)
        Lista_CB = Libro_Contable_DAO.Lista_CB(Flag_Todos)
    End Function

    ''' <summary>
    ''' The automatic operations are numbered 002 to 007, 009, 012 and 020, with gaps between them.
    ''' A number missing from that list has no forwarder. Each takes no arguments and returns the
    ''' DAO's Boolean.
    ''' </summary>
    Public Shared Function Libro_Contable_Automatico_002() As Boolean
        Libro_Contable_Automatico_002 = Libro_Contable_DAO.Libro_Contable_Automatico_002()
    End Function

    Public Shared Function Libro_Contable_Automatico_003() As Boolean
        Libro_Contable_Automatico_003 = Libro_Contable_DAO.Libro_Contable_Automatico_003()
    End Function
    Public Shared Function Libro_Contable_Automatico_004() As Boolean
        Libro_Contable_Automatico_004 = Libro_Contable_DAO.Libro_Contable_Automatico_004()
    End Function
    Public Shared Function Libro_Contable_Automatico_005() As Boolean
        Libro_Contable_Automatico_005 = Libro_Contable_DAO.Libro_Contable_Automatico_005()
    End Function
    Public Shared Function Libro_Contable_Automatico_006() As Boolean
        Libro_Contable_Automatico_006 = Libro_Contable_DAO.Libro_Contable_Automatico_006()
    End Function
    Public Shared Function Libro_Contable_Automatico_007() As Boolean
        Libro_Contable_Automatico_007 = Libro_Contable_DAO.Libro_Contable_Automatico_007()
    End Function
    Public Shared Function Libro_Contable_Automatico_009() As Boolean
        Libro_Contable_Automatico_009 = Libro_Contable_DAO.Libro_Contable_Automatico_009()
    End Function

    Public Shared Function Libro_Contable_Automatico_012() As Boolean
        Libro_Contable_Automatico_012 = Libro_Contable_DAO.Libro_Contable_Automatico_012()
    End Function

    Public Shared Function Libro_Contable_Automatico_020() As Boolean
        Libro_Contable_Automatico_020 = Libro_Contable_DAO.Libro_Contable_Automatico_020()
    End Function
End Class
