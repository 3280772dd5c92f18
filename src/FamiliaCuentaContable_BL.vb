Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
''' <summary>
''' Declares no members, so its instances hold no state.
''' </summary>
Public Class FamiliaCuentaContable_BL

End Class

''' <summary>
''' Also empty; only members inherited from Object are available.
''' </summary>
Public Class FamiliaCuentaContable_DAO

End Class
