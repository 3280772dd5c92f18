' Shared business-layer entry points for machinery records and their consumption listing. Each one
' passes its arguments unchanged to the matching ConsumoMaquinaria_DAO shared method and returns
' that result. No state is kept and no call order is required. Nothing is checked or caught here,
' so any exception from the data layer reaches the caller.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities

Public Class ConsumoMaquinaria_BL

    Public Shared Function listaConsumoMaquinaria(desde As DateTime, hasta As DateTime) As DataTable
        Return ConsumoMaquinaria_DAO.listaConsumoMaquinaria(desde, hasta)
    End Function

    Public Shared Function cbMaquinarias() As DataTable
        Return ConsumoMaquinaria_DAO.cbMaquinarias
    End Function

    Public Shared Function traerMaquinariaPorID(idmaquinaria As Integer) As DataTable
        Return ConsumoMaquinaria_DAO.traerMaquinariaPorID(idmaquinaria)
    End Function

    ''' <summary>
    ''' Takes the same key as traerMaquinariaPorID, but the record comes back as a Maquinarias_BE
    ''' entity instead of a DataTable.
    ''' </summary>
    Public Shared Function traerMaquinariaPorID2(idmaquinaria As Integer) As Maquinarias_BE
        Return ConsumoMaquinaria_DAO.traerMaquinariaPorID2(idmaquinaria)
    End Function

    Public Shared Function traerMaquinarias() As DataTable
        Return ConsumoMaquinaria_DAO.traerMaquinarias
    End Function

    Public Shared Function nuevo(BE As Maquinarias_BE) As Boolean
        Return ConsumoMaquinaria_DAO.nuevo(BE)
    End Function

    Public Shared Function actualizar(BE As Maquinarias_BE) As Boolean
        Return ConsumoMaquinaria_DAO.actualizar(BE)
    End Function


    ''' <summary>
    ''' Passes the audit id along with the machinery id, so the DAO receives both for the annulment.
    ''' </summary>
    Public Shared Function anulado(idmaquinadira As Integer, idauditoria As Integer) As Boolean
        Return ConsumoMaquinaria_DAO.anulado(idmaquinadira, idauditoria)
    End Function

End Class
