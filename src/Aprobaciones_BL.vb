' Exposes approval operations as Shared pass-throughs to Aprobaciones_DAO: approval records,
' approver lookups, approver types, approval groups, their accounting accounts and a designer
' search. Each method forwards its arguments unchanged and returns the DAO's result as is. Nothing
' here validates, caches or keeps state, so every rule about what is saved or found lives in the
' data layer. Two members differ: traerUsuariosPPTO and traerUsuariosSolicitudes are instance
' methods that build a fresh DAO object on each call, so callers must create an Aprobaciones_BL
' before using them.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Aprobaciones_BL

    ''' <summary>
    ''' The Integer returned is whatever Aprobaciones_DAO.nuevo yields, unchanged; be is not checked
    ''' for Nothing before it is handed on.
    ''' </summary>
    Public Shared Function nuevo(ByVal be As Aprobaciones_BE) As Integer
        Return Aprobaciones_DAO.nuevo(be)
    End Function

    ''' <summary>
    ''' The public name actualiza maps to the DAO's actualizar, and the Boolean comes back
    ''' untouched, so callers read success from the DAO's answer.
    ''' </summary>
    Public Shared Function actualiza(ByVal be As Aprobaciones_BE) As Boolean
        Return Aprobaciones_DAO.actualizar(be)
    End Function

    Public Shared Function traerAprobaciones() As DataTable
        Return Aprobaciones_DAO.traerAprobaciones()
    End Function

    Public Shared Function traerDetalleAprobaciones(ByVal idaprobacion As Integer) As DataTable
        Return Aprobaciones_DAO.traerDetalleAprobaciones(idaprobacion)
    End Function

    Public Shared Function traeAprobacionPoriD(ByVal idaprobacion As Integer) As Aprobaciones_BE
        Return Aprobaciones_DAO.traeAprobacionPoriD(idaprobacion)
    End Function

    Public Shared Function anular(ByVal idaprobacion As Integer) As Boolean
        Return Aprobaciones_DAO.anular(idaprobacion)
    End Function

    ''' <summary>
    ''' importe and codigo_moneda reach the DAO in this order; the choice of approvers for that
    ''' amount and currency is made there, not here.
    ''' </summary>
    Public Shared Function traerAprobadores(ByVal importe As Decimal, ByVal codigo_moneda As String) As DataTable
        Return Aprobaciones_DAO.traerAprobadores(importe, codigo_moneda)
    End Function

    ''' <summary>
    ''' Unlike traerAprobadores, this lookup keys on an approval group and a level instead of an
    ''' amount and currency.
    ''' </summary>
    Public Shared Function traerAprobadoresServicios(ByVal idgrupo As Integer, nivel As Integer) As DataTable
        Return Aprobaciones_DAO.traerAprobadoresServicios(idgrupo, nivel)
    End Function

    Public Shared Function traerAprobadoresGrupoNivel(ByVal idorden As Integer) As DataTable
        Return Aprobaciones_DAO.traerAprobadoresGrupoNivel(idorden)
    End Function

    ''' <summary>
    ''' Returns the String the DAO computes for this approval and user code unchanged; its possible
    ''' values are defined in the DAO.
    ''' </summary>
    Public Shared Function consultarAprobadorRequerido(ByVal idaprobacion As Integer, codigo_usuario As String) As String
        Return Aprobaciones_DAO.consultarAprobadorRequerido(idaprobacion, codigo_usuario)
    End Function

    Public Shared Function aprobacionTipos() As DataTable
        Return Aprobaciones_DAO.aprobacionTipos()
    End Function

    ''' <summary>
    ''' Approver types travel as the nested Aprobaciones_BE.AprobacionesTipo_BE, while the group
    ''' methods below reuse the outer Aprobaciones_BE.
    ''' </summary>
    Public Shared Function nuevoTipoAprobador(ByVal be As Aprobaciones_BE.AprobacionesTipo_BE) As Boolean
        Return Aprobaciones_DAO.nuevoTipoAprobador(be)
    End Function

    Public Shared Function actualizarTipoAprobador(ByVal be As Aprobaciones_BE.AprobacionesTipo_BE) As Boolean
        Return Aprobaciones_DAO.actualizarTipoAprobador(be)
    End Function

    Public Shared Function eliminarTipoAprobador(ByVal idtipo_aprobador As Integer) As Boolean
        Return Aprobaciones_DAO.eliminarTipoAprobador(idtipo_aprobador)
    End Function

    Public Shared Function traerTipoAprobadores() As DataTable
        Return Aprobaciones_DAO.traerTipoAprobadores()
    End Function

    Public Shared Function traerTipoAprobador(ByVal idtipo_aprobador As Integer) As Aprobaciones_BE.AprobacionesTipo_BE
        Return Aprobaciones_DAO.traerTipoAprobador(idtipo_aprobador)
    End Function

    Public Shared Function traerGrupoAprobadores() As DataTable
        Return Aprobaciones_DAO.traerGrupoAprobadores()
    End Function

    Public Shared Function nuevoGrupoAprobador(ByVal be As Aprobaciones_BE) As Boolean
        Return Aprobaciones_DAO.nuevoGrupoAprobador(be)
    End Function

    Public Shared Function actualizaGrupoAprobador(ByVal be As Aprobaciones_BE) As Boolean
        Return Aprobaciones_DAO.actualizaGrupoAprobador(be)
    End Function

    Public Shared Function eliminarGrupoAprobador(ByVal idgrupo_aprobacion As Integer) As Boolean
        Return Aprobaciones_DAO.eliminarGrupoAprobador(idgrupo_aprobacion)
    End Function

    Public Shared Function traerGrupoAprobacionPorID(ByVal idgrupo_aprobacion As Integer) As Aprobaciones_BE
        Return Aprobaciones_DAO.traerGrupoAprobacionPorID(idgrupo_aprobacion)
    End Function

    ''' <summary>
    ''' Instance method: a new Aprobaciones_DAO is created on every call and dropped afterwards, so
    ''' no DAO object carries over between calls, and callers need an Aprobaciones_BL object rather
    ''' than the class name.
    ''' </summary>
    Public Function traerUsuariosPPTO(ByVal idgrupo_aprobacion As Integer) As DataTable
        Dim DAO As New Aprobaciones_DAO
        Return DAO.traerUsuariosPPTO(idgrupo_aprobacion)
    End Function

    ''' <summary>
    ''' Same per-call DAO pattern as traerUsuariosPPTO, with no filter argument.
    ''' </summary>
    Public Function traerUsuariosSolicitudes() As DataTable
        Dim DAO As New Aprobaciones_DAO
        Return DAO.traerUsuariosSolicitudes()
    End Function


    Public Shared Function traerDetalleGrupoAprobacion(ByVal idgrupo_aprobacion As Integer) As DataTable
        Return Aprobaciones_DAO.traerDetalleGrupoAprobacion(idgrupo_aprobacion)
    End Function

    Public Shared Function traerCabecerasGrupoAprobaciones() As DataTable
        Return Aprobaciones_DAO.traerCabecerasGrupoAprobaciones()
    End Function

    ''' <summary>
    ''' anulaGrupoAprobacion and eliminarGrupoAprobador take the same key but reach different DAO
    ''' routines, so the method a caller picks decides which one runs.
    ''' </summary>
    Public Shared Function anulaGrupoAprobacion(ByVal idgrupo_aprobacion As Integer) As Boolean
        Return Aprobaciones_DAO.anulaGrupoAprobacion(idgrupo_aprobacion)
    End Function

    ''' <summary>
    ''' The result is a String rather than a Boolean; callers interpret it against whatever the DAO
    ''' returns.
    ''' </summary>
    Public Shared Function buscarGrupoenAprobacion(ByVal idgrupo_aprobacion As Integer) As String
        Return Aprobaciones_DAO.buscarGrupoenAprobacion(idgrupo_aprobacion)
    End Function

    Public Shared Function traerCuentasContablesPorGrupo(ByVal idgrupo_aprobacion As Integer) As DataTable
        Return Aprobaciones_DAO.traerCuentasContablesPorGrupo(idgrupo_aprobacion)
    End Function

    ''' <summary>
    ''' The cuenta text is passed unchanged, so any trimming or formatting must happen before the
    ''' call.
    ''' </summary>
    Public Shared Function buscarCuentaContable(ByVal cuenta As String) As Aprobaciones_BE.AprobacionCuentaContable_BE
        Return Aprobaciones_DAO.buscarCuentaContable(cuenta)
    End Function

    ''' <summary>
    ''' filtro goes straight to the DAO; an empty or Nothing filter is not replaced here.
    ''' </summary>
    Public Shared Function traerDisenadores(filtro As String) As DataTable
        Return Aprobaciones_DAO.traerDisenadores(filtro)
    End Function

End Class
