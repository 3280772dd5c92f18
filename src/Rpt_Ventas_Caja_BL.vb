' Rpt_Ventas_Caja_BL forwards Listar_Todos_Factura to Rpt_Ventas_Caja_DAO, passing
' Flag_Vista_Diseno unchanged and returning its DataTable.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Rpt_Ventas_Caja_BL

    Public Shared Function Listar_Todos_Factura(ByVal Flag_Vista_Diseno As Boolean) As DataTable

        Return Rpt_Ventas_Caja_DAO.Listar_Todos_Factura(Flag_Vista_Diseno)

    End Function

End Class
