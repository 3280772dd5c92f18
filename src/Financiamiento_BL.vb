' Forwards Financiamiento operations to the same-named shared methods of Financiamiento_DAO
' without changing the arguments or the results. Nuevo and Actualiza each pass one
' Financiamiento_BE, a Voucher_BE, and three lists holding Provision_BE.MovimientoBE, Provision_BE
' and Documento_Transaccion_BE.MovimientoBE items, all in a single DAO call.
' System.Collections.Generic is imported for those List types.
Imports System.Collections.Generic
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Financiamiento_BL

#Region "Select"

    Public Shared Function Listar_Todos_Cabecera(ByVal Anio As Int32, ByVal Mes As Int32) As DataTable
        Return Financiamiento_DAO.Listar_Todos_Cabecera(Anio, Mes)
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal IdFinanciamiento As Int32) As DataTable
        Return Financiamiento_DAO.Listar_Todos_Detalles(IdFinanciamiento)
    End Function

    Public Shared Function Listar_Todos_Cuotas(ByVal IdFinanciamiento As Int32) As DataTable
        Return Financiamiento_DAO.Listar_Todos_Cuotas(IdFinanciamiento)
    End Function

#End Region

#Region "Insert"

    ''' <summary>
    ''' The three lists are passed as references to the caller's own List objects, so any change the
    ''' DAO makes to them is visible to the caller afterwards.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Financiamiento_BE, ByVal BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), ByVal Be_Vou As Voucher_BE, ByVal BE_Prov As List(Of Provision_BE), ByVal BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Int32
        Return Financiamiento_DAO.Nuevo(BE, BE_Prov_Mov, Be_Vou, BE_Prov, BE_Doc_Mov)
    End Function

    Public Shared Function Obtener_Cabecera(ByVal IdFinanciamiento As Int32) As Financiamiento_BE
        Return Financiamiento_DAO.Obtener_Cabecera(IdFinanciamiento)
    End Function

#End Region

#Region "Update"

    Public Shared Function Actualiza(ByVal BE As Financiamiento_BE, ByVal BE_Prov_Mov As List(Of Provision_BE.MovimientoBE), ByVal Be_Vou As Voucher_BE, ByVal BE_Prov As List(Of Provision_BE), ByVal BE_Doc_Mov As List(Of Documento_Transaccion_BE.MovimientoBE)) As Boolean
        Return Financiamiento_DAO.Actualiza(BE, BE_Prov_Mov, Be_Vou, BE_Prov, BE_Doc_Mov)
    End Function

    ''' <summary>
    ''' Forwards all four Int32 ids in declared order, including the separate IdAuditoria and
    ''' IdAuditoria_Vou. Because all four share a type, a misordered call still compiles.
    ''' </summary>
    Public Shared Function Anula(ByVal IdFinanciamiento As Int32, ByVal IdAuditoria As Int32, ByVal IdVoucher As Int32, ByVal IdAuditoria_Vou As Int32) As Boolean
        Return Financiamiento_DAO.Anula(IdFinanciamiento, IdAuditoria, IdVoucher, IdAuditoria_Vou)
    End Function

#End Region

End Class
