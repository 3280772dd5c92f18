' Stand-in for the data tier: Aprobaciones_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Aprobaciones_DAO

    Public Shared Function actualizaGrupoAprobador(be As Aprobaciones_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function actualizar(be As Aprobaciones_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function actualizarTipoAprobador(be As Aprobaciones_BE.AprobacionesTipo_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function anulaGrupoAprobacion(idgrupo_aprobacion As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idgrupo_aprobacion)
    End Function

    Public Shared Function anular(idaprobacion As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idaprobacion)
    End Function

    Public Shared Function aprobacionTipos() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function buscarCuentaContable(cuenta As String) As Aprobaciones_BE.AprobacionCuentaContable_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), cuenta)
    End Function

    Public Shared Function buscarGrupoenAprobacion(idgrupo_aprobacion As Integer) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idgrupo_aprobacion)
    End Function

    Public Shared Function consultarAprobadorRequerido(idaprobacion As Integer, codigo_usuario As String) As String
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idaprobacion, codigo_usuario)
    End Function

    Public Shared Function eliminarGrupoAprobador(idgrupo_aprobacion As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idgrupo_aprobacion)
    End Function

    Public Shared Function eliminarTipoAprobador(idtipo_aprobador As Integer) As Boolean
        Return BaseDatos.Eliminar(MethodBase.GetCurrentMethod(), idtipo_aprobador)
    End Function

    Public Shared Function nuevo(be As Aprobaciones_BE) As Integer
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function nuevoGrupoAprobador(be As Aprobaciones_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function nuevoTipoAprobador(be As Aprobaciones_BE.AprobacionesTipo_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), be)
    End Function

    Public Shared Function traeAprobacionPoriD(idaprobacion As Integer) As Aprobaciones_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idaprobacion)
    End Function

    Public Shared Function traerAprobaciones() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerAprobadores(importe As Decimal, codigo_moneda As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), importe, codigo_moneda)
    End Function

    Public Shared Function traerAprobadoresGrupoNivel(idorden As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idorden)
    End Function

    Public Shared Function traerAprobadoresServicios(idgrupo As Integer, nivel As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idgrupo, nivel)
    End Function

    Public Shared Function traerCabecerasGrupoAprobaciones() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerCuentasContablesPorGrupo(idgrupo_aprobacion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idgrupo_aprobacion)
    End Function

    Public Shared Function traerDetalleAprobaciones(idaprobacion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idaprobacion)
    End Function

    Public Shared Function traerDetalleGrupoAprobacion(idgrupo_aprobacion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idgrupo_aprobacion)
    End Function

    Public Shared Function traerDisenadores(filtro As String) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), filtro)
    End Function

    Public Shared Function traerGrupoAprobacionPorID(idgrupo_aprobacion As Integer) As Aprobaciones_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idgrupo_aprobacion)
    End Function

    Public Shared Function traerGrupoAprobadores() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerTipoAprobador(idtipo_aprobador As Integer) As Aprobaciones_BE.AprobacionesTipo_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idtipo_aprobador)
    End Function

    Public Shared Function traerTipoAprobadores() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function traerUsuariosPPTO(idgrupo_aprobacion As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idgrupo_aprobacion)
    End Function

    Public Shared Function traerUsuariosSolicitudes() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
