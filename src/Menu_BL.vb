' Declares an empty business-layer class that imports Menu_DAO but exposes no members.
Imports TelviZo.DataAccess.Menu_DAO
Imports TelviZo.BusinessEntities

Public Class Menu_BL

End Class
