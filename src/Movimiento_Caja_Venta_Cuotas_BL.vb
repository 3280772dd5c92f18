' Movimiento_Caja_Venta_Cuotas_BL declares no members, so no operation can be reached through it.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Movimiento_Caja_Venta_Cuotas_BL
End Class
