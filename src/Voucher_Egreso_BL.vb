' Forwards each call to the same-named shared method of Voucher_Egreso_DAO and returns the result
' unchanged, with no state or checks of its own. Nuevo and Actualiza pass a Voucher_Egreso_BE with
' a DataTable in one call. Anula takes Codigo_Voucher_Egreso and IdAuditoria.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Voucher_Egreso_BL

#Region "Select"

    ''' <summary>
    ''' Anio is the only value passed to the DAO for this list.
    ''' </summary>
    Public Shared Function Listar_Todos(ByVal Anio As Int32) As DataTable
        Return Voucher_Egreso_DAO.Listar_Todos(Anio)
    End Function

#End Region

#Region "Insert"

    Public Shared Function Nuevo(ByVal BE As Voucher_Egreso_BE, ByVal TB As DataTable) As Int32
        Return Voucher_Egreso_DAO.Nuevo(BE, TB)
    End Function

    Public Shared Function Obtener(ByVal Codigo_Voucher_Egreso As Int32) As Voucher_Egreso_BE
        Return Voucher_Egreso_DAO.Obtener(Codigo_Voucher_Egreso)
    End Function

#End Region

#Region "Update"

    Public Shared Function Actualiza(ByVal BE As Voucher_Egreso_BE, ByVal TB As DataTable) As Boolean
        Return Voucher_Egreso_DAO.Actualiza(BE, TB)
    End Function

    Public Shared Function Anula(ByVal Codigo_Voucher_Egreso As Int32, ByVal IdAuditoria As Int32) As Boolean
        Return Voucher_Egreso_DAO.Anula(Codigo_Voucher_Egreso, IdAuditoria)
    End Function

#End Region

End Class
