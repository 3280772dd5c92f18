' Forwards a permission check for a company, warehouse, movement and filter to
' AlmacenesPermisosQueue_DAO, returning its string result untouched.
Imports TelviZo.DataAccess

Public Class AlmacenesPermisosQueue_BL

    Public Shared Function VerificarPermisoCola(idempresa As Integer, idalmacen As Integer, idmovimiento As Integer,
                                                filtro As String) As String
        Return AlmacenesPermisosQueue_DAO.VerificarPermisoCola(idempresa, idalmacen, idmovimiento, filtro)
    End Function


End Class
