' Stand-in for the data tier: ConsumoMaquinaria_DAO answers from the in-memory store (BaseDatos.vb) in place of SQL Server.
Public Class ConsumoMaquinaria_DAO

    Public Shared Function actualizar(BE As Maquinarias_BE) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function anulado(idmaquinadira As Integer, idauditoria As Integer) As Boolean
        Return BaseDatos.Actualizar(MethodBase.GetCurrentMethod(), idmaquinadira, idauditoria)
    End Function

    Public Shared Function cbMaquinarias() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function

    Public Shared Function listaConsumoMaquinaria(desde As Date, hasta As Date) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), desde, hasta)
    End Function

    Public Shared Function nuevo(BE As Maquinarias_BE) As Boolean
        Return BaseDatos.Insertar(MethodBase.GetCurrentMethod(), BE)
    End Function

    Public Shared Function traerMaquinariaPorID(idmaquinaria As Integer) As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idmaquinaria)
    End Function

    Public Shared Function traerMaquinariaPorID2(idmaquinaria As Integer) As Maquinarias_BE
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod(), idmaquinaria)
    End Function

    Public Shared Function traerMaquinarias() As DataTable
        Return BaseDatos.Leer(MethodBase.GetCurrentMethod())
    End Function
End Class
