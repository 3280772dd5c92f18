' Forwards every Compra_Proforma operation to the same-named shared method of Compra_Proforma_DAO,
' passing the arguments in their declared order and returning the DAO's result unchanged. No
' method here validates input, catches exceptions or keeps state, so null values, out-of-range ids
' and DAO errors reach the caller exactly as the DAO produces them. Callers get lists as
' DataTables and single records as Compra_Proforma_BE or its nested ProveedorBE and
' CuadroComparatiuvoBE types. Write operations return Boolean or Int32.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Compra_Proforma_BL

#Region "Select"

    Public Shared Function Listar_Todos_Cabecera(ByVal Fecha_Inicio As DateTime, ByVal Fecha_Fin As DateTime) As DataTable
        Return Compra_Proforma_DAO.Listar_Todos_Cabecera(Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Todos_Detalles(ByVal IdProforma As Int32) As DataTable
        Return Compra_Proforma_DAO.Listar_Todos_Detalles(IdProforma)
    End Function

    Public Shared Function Listar_Todos_Proveedores(ByVal IdProforma As Int32) As DataTable
        Return Compra_Proforma_DAO.Listar_Todos_Proveedores(IdProforma)
    End Function

    ''' <summary>
    ''' When comparativo is omitted it defaults to False. It is forwarded as the third DAO argument
    ''' in every case.
    ''' </summary>
    Public Shared Function Listar_Todos_Proveedores_Detalles(ByVal IdProforma As Int32, ByVal IdPersona As Int32, Optional ByVal comparativo As Boolean = False) As DataTable
        Return Compra_Proforma_DAO.Listar_Todos_Proveedores_Detalles(IdProforma, IdPersona, comparativo)
    End Function

    ''' <summary>
    ''' The argument order here differs from Listar_Todos_Proveedores_Detalles, because
    ''' idComparativo comes before IdPersona. Integer and Int32 are the same type, so a call that
    ''' swaps them still compiles but sends the wrong ids.
    ''' </summary>
    Public Shared Function Listar_Todos_Proveedores_comparativo_Detalles(ByVal IdProforma As Int32, ByVal idComparativo As Integer, ByVal IdPersona As Int32) As DataTable
        Return Compra_Proforma_DAO.Listar_Todos_Proveedores_comparativo_Detalles(IdProforma, idComparativo, IdPersona)
    End Function

#End Region

#Region "Insert"

    ''' <summary>
    ''' Returns the Int32 from Compra_Proforma_DAO.Nuevo without checking it. Any meaning that
    ''' number carries is set by the DAO.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Compra_Proforma_BE) As Int32
        Return Compra_Proforma_DAO.Nuevo(BE)
    End Function

    Public Shared Function Obtener_Cabecera(ByVal IdProforma As Int32) As Compra_Proforma_BE
        Return Compra_Proforma_DAO.Obtener_Cabecera(IdProforma)
    End Function

    Public Shared Function Obtener_Proveedores(ByVal IdProforma As Int32, ByVal IdPersona As Int32) As Compra_Proforma_BE.ProveedorBE
        Return Compra_Proforma_DAO.Obtener_Proveedores(IdProforma, IdPersona)
    End Function

#End Region

#Region "Update"

    Public Shared Function Actualiza(ByVal BE As Compra_Proforma_BE) As Boolean
        Return Compra_Proforma_DAO.Actualiza(BE)
    End Function

    Public Shared Function Recepciona_Proveedores(ByVal BE As Compra_Proforma_BE, ByVal Proveedor As String) As Boolean
        Return Compra_Proforma_DAO.Recepciona_Proveedores(BE, Proveedor)
    End Function

    Public Shared Function Anula(ByVal IdProforma As Int32, ByVal IdAuditoria As Int32, ByVal Documento As String) As Boolean
        Return Compra_Proforma_DAO.Anula(IdProforma, IdAuditoria, Documento)
    End Function

    ''' <summary>
    ''' DataTable is a reference type, so the DAO receives the caller's own TB object rather than a
    ''' copy. Any change the DAO makes to it is visible to the caller.
    ''' </summary>
    Public Shared Function Concurso_Proveedores(ByVal IdProforma As Int32, ByVal IdAuditoria As Int32, ByVal TB As DataTable, ByVal idComparativo As Integer) As Boolean
        Return Compra_Proforma_DAO.Concurso_Proveedores(IdProforma, IdAuditoria, TB, idComparativo)
    End Function

    ''' <summary>
    ''' Forwards the two DataTables, TB and PF_SL, together with BE and the two ids in a single DAO
    ''' call, in declared order.
    ''' </summary>
    Public Shared Function nuevoComparativo(ByVal IdProforma As Int32, ByVal IdAuditoria As Int32, ByVal TB As DataTable, ByVal BE As Compra_Proforma_BE, ByVal PF_SL As DataTable) As Boolean
        Return Compra_Proforma_DAO.nuevoComparativo(IdProforma, IdAuditoria, TB, BE, PF_SL)
    End Function

    Public Shared Function listaComparativos(ByVal idProforma As Integer) As DataTable
        Return Compra_Proforma_DAO.listaComparativos(idProforma)
    End Function

    ''' <summary>
    ''' CBool converts the DAO's result to Boolean. If that result is numeric, 0 gives False and any
    ''' other value gives True. A value that CBool cannot convert raises InvalidCastException here
    ''' rather than inside the DAO.
    ''' </summary>
    Public Shared Function aprobarComparativo(ByVal idProforma As Integer, ByVal idComparativo As Integer, ByVal IdAuditoria As Int32, ByVal TB As DataTable) As Boolean
        Return CBool(Compra_Proforma_DAO.aprobarComparativo(idProforma, idComparativo, IdAuditoria, TB))
    End Function

    ''' <summary>
    ''' Takes no arguments, so the contents of the returned DataSet are decided entirely inside the
    ''' DAO.
    ''' </summary>
    Public Shared Function preparaProformaImpresion() As DataSet
        Return Compra_Proforma_DAO.preparaProformaImpresion()
    End Function

    Public Shared Function eliminaItemProforma(ByVal idproforma As Integer, ByVal codigo_producto As String, ByVal idauditoria As Integer) As Boolean
        Return Compra_Proforma_DAO.eliminaItemProforma(idproforma, codigo_producto, idauditoria)
    End Function

    Public Shared Function actualizaFechaEnvio(ByVal idproforma As Integer, ByVal fecha As Date, ByVal idauditoria As Integer) As Boolean
        Return Compra_Proforma_DAO.actualizaFechaEnvio(idproforma, fecha, idauditoria)
    End Function

    ''' <summary>
    ''' Returns the nested CuadroComparatiuvoBE type for idcomparativo exactly as the DAO builds it.
    ''' </summary>
    Public Shared Function traerComparativo(ByVal idcomparativo As Integer) As Compra_Proforma_BE.CuadroComparatiuvoBE
        Return Compra_Proforma_DAO.traerComparativo(idcomparativo)
    End Function

    Public Shared Function ListaCabeceraPorSC(ByVal idsolicitud As Integer, ByVal codigo_producto As String) As DataTable
        Return Compra_Proforma_DAO.ListaCabeceraPorSC(idsolicitud, codigo_producto)
    End Function

#End Region

End Class
