' Reads and writes a client's complementary data as four parts: sales representatives,
' distribution, credit and zoning. Each part is a nested type of Clientes_BE and is fetched
' separately by person id. The save takes all four at once, so a caller changing one part still
' has to supply the other three.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Public Class Clientes_BL
    Public Shared Function traerDistribucionesPorCliente(idPersona As Integer) As Clientes_BE.DistribucionBE
        Dim baseDistribucion As Clientes_BE.DistribucionBE = Clientes_DAO.traerDistribucionesPorCliente(idPersona)
        Return baseDistribucion
    End Function

    Public Shared Function traerRepresentantesPorCliente(idPersona As Integer) As Clientes_BE.ReferenciaVentasBE
        Dim ventas As Clientes_BE.ReferenciaVentasBE = Clientes_DAO.traerRepresentantesPorCliente(idPersona)
        Return ventas
    End Function

    Public Shared Function traerCreditoPorCliente(idPersona As Integer) As Clientes_BE.CreditosBE
        Dim credito As Clientes_BE.CreditosBE = Clientes_DAO.traerCreditoPorCliente(idPersona)
        Return credito
    End Function
    Public Shared Function traerZonificacionPorCliente(idPersona As Integer) As Clientes_BE.ZonificacionBE
        Dim zonificacion As Clientes_BE.ZonificacionBE = Clientes_DAO.traerZonificacionPorCliente(idPersona)
        Return zonificacion
    End Function

    ''' <summary>
    ''' Forwards the person id, the audit id and the four parts unchanged; the Boolean comes from
    ''' the DAO.
    ''' </summary>
    Public Shared Function datosComplementarios(idpersona As Integer, idauditoria As Integer, ventas As Clientes_BE.ReferenciaVentasBE, distribucion As Clientes_BE.DistribucionBE, credito As Clientes_BE.CreditosBE, zonificacion As Clientes_BE.ZonificacionBE) As Boolean
        Return Clientes_DAO.datosComplementarios(idpersona, idauditoria, ventas, distribucion, credito, zonificacion)
    End Function
End Class
