' Stand-in for the data tier: Gift_Pos_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class Gift_Pos_DAO

    Public Shared Function Listar_Todos(Flag_Enviado As String, Fecha_Incio As Date, Fecha_Fin As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Flag_Enviado, Fecha_Incio, Fecha_Fin)
    End Function

    Public Shared Function Nuevo(BE As Gift_Pos_BE, idtransaccion As Integer, transaction As System.Data.Common.DbTransaction) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE, idtransaccion, transaction)
    End Function

    Public Shared Function Obtener(Codigo_Gift As String) As Gift_Pos_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), Codigo_Gift)
    End Function
End Class
