' An instance-held TarjetaTipo_DAO receives every insert, update, list, lookup and void call, and
' each result is returned unchanged.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Imports System.Data.Common
Imports System.Data
Public Class TipoTarjeta_BL
    ''' <summary>
    ''' The BL is named TipoTarjeta while the DAO and entity types are named TarjetaTipo; methods
    ''' below have no access modifier, so Visual Basic makes them Public.
    ''' </summary>
    Dim DAO As New TarjetaTipo_DAO

    Function nuevo(BE As TarjetaTipo_BE) As Boolean
        Return DAO.nuevo(BE)
    End Function

    Function actualizar(BE As TarjetaTipo_BE) As Boolean
        Return DAO.actualizar(BE)
    End Function
    Function traerTarejtas() As DataTable
        Return DAO.traerTarejtas
    End Function
    Function traerTarjetaPoriD(id As Integer) As TarjetaTipo_BE
        Return DAO.traerTarjetaPoriD(id)
    End Function
    ''' <summary>
    ''' Like the other void methods in these classes, it passes an idauditoria along with the id.
    ''' </summary>
    Function anular(id As Integer, idauditoria As Integer) As Boolean
        Return DAO.anular(id, idauditoria)
    End Function
End Class
