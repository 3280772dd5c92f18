' Stand-in for the data tier: Clientes_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Clientes_DAO

    Public Shared Function datosComplementarios(idpersona As Integer, idauditoria As Integer, ventas As Clientes_BE.ReferenciaVentasBE, distribucion As Clientes_BE.DistribucionBE, credito As Clientes_BE.CreditosBE, zonificacion As Clientes_BE.ZonificacionBE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idpersona, idauditoria, ventas, distribucion, credito, zonificacion)
    End Function

    Public Shared Function traerCreditoPorCliente(idPersona As Integer) As Clientes_BE.CreditosBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idPersona)
    End Function

    Public Shared Function traerDistribucionesPorCliente(idPersona As Integer) As Clientes_BE.DistribucionBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idPersona)
    End Function

    Public Shared Function traerRepresentantesPorCliente(idPersona As Integer) As Clientes_BE.ReferenciaVentasBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idPersona)
    End Function

    Public Shared Function traerZonificacionPorCliente(idPersona As Integer) As Clientes_BE.ZonificacionBE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idPersona)
    End Function
End Class
