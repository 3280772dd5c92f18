' Stand-in for the data tier: Compra_Proforma_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Compra_Proforma_DAO

    Public Shared Function Actualiza(BE As Compra_Proforma_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function actualizaFechaEnvio(idproforma As Integer, fecha As Date, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idproforma, fecha, idauditoria)
    End Function

    Public Shared Function Anula(IdProforma As Integer, IdAuditoria As Integer, Documento As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdProforma, IdAuditoria, Documento)
    End Function

    Public Shared Function aprobarComparativo(idProforma As Integer, idComparativo As Integer, IdAuditoria As Integer, TB As DataTable) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idProforma, idComparativo, IdAuditoria, TB)
    End Function

    Public Shared Function Concurso_Proveedores(IdProforma As Integer, IdAuditoria As Integer, TB As DataTable, idComparativo As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), IdProforma, IdAuditoria, TB, idComparativo)
    End Function

    Public Shared Function eliminaItemProforma(idproforma As Integer, codigo_producto As String, idauditoria As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idproforma, codigo_producto, idauditoria)
    End Function

    Public Shared Function ListaCabeceraPorSC(idsolicitud As Integer, codigo_producto As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idsolicitud, codigo_producto)
    End Function

    Public Shared Function listaComparativos(idProforma As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idProforma)
    End Function

    Public Shared Function Listar_Todos_Cabecera(Fecha_Inicio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Fecha_Inicio, Fecha_Fin)
    End Function

    Public Shared Function Listar_Todos_Detalles(IdProforma As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProforma)
    End Function

    Public Shared Function Listar_Todos_Proveedores(IdProforma As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProforma)
    End Function

    Public Shared Function Listar_Todos_Proveedores_comparativo_Detalles(IdProforma As Integer, idComparativo As Integer, IdPersona As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProforma, idComparativo, IdPersona)
    End Function

    Public Shared Function Listar_Todos_Proveedores_Detalles(IdProforma As Integer, IdPersona As Integer, comparativo As Boolean) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProforma, IdPersona, comparativo)
    End Function

    Public Shared Function Nuevo(BE As Compra_Proforma_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function nuevoComparativo(IdProforma As Integer, IdAuditoria As Integer, TB As DataTable, BE As Compra_Proforma_BE, PF_SL As DataTable) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), IdProforma, IdAuditoria, TB, BE, PF_SL)
    End Function

    Public Shared Function Obtener_Cabecera(IdProforma As Integer) As Compra_Proforma_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProforma)
    End Function

    Public Shared Function Obtener_Proveedores(IdProforma As Integer, IdPersona As Integer) As Compra_Proforma_BE.ProveedorBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), IdProforma, IdPersona)
    End Function

    Public Shared Function preparaProformaImpresion() As DataSet
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function Recepciona_Proveedores(BE As Compra_Proforma_BE, Proveedor As String) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE, Proveedor)
    End Function

    Public Shared Function traerComparativo(idcomparativo As Integer) As Compra_Proforma_BE.CuadroComparatiuvoBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idcomparativo)
    End Function
End Class
