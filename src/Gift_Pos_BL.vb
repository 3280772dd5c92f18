' Passes POS gift-card listing, lookup and insert calls to Gift_Pos_DAO unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess

Public Class Gift_Pos_BL

    Public Shared Function Listar_Todos(Flag_Enviado As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return Gift_Pos_DAO.Listar_Todos(Flag_Enviado, Fecha_Incio, Fecha_Fin)
    End Function
    Public Shared Function Obtener(Codigo_Gift As String) As Gift_Pos_BE
        Return Gift_Pos_DAO.Obtener(Codigo_Gift)
    End Function
    ''' <summary>
    ''' transaction defaults to Nothing and is forwarded as given, so a caller can run this insert
    ''' inside its own DbTransaction or leave it out.
    ''' </summary>
    Public Shared Function Nuevo(ByVal BE As Gift_Pos_BE, idtransaccion As Integer, Optional ByVal transaction As System.Data.Common.DbTransaction = Nothing) As Boolean
        Return Gift_Pos_DAO.Nuevo(BE, idtransaccion, transaction)
    End Function
End Class
