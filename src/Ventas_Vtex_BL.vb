Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess.Purchase_Ware_DAO
''' <summary>
''' Declares no members, so it has no shared methods, fields or state to call.
''' </summary>
Public Class Ventas_Vtex_BL

End Class
