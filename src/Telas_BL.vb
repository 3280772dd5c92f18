''' <summary>
''' Instance wrapper whose BL field holds a DataAccess.Telas_DAO; nuevo returns the DAO's integer
''' and actualizarComposicion returns its success flag.
''' </summary>
Public Class Telas_BL
    Dim BL As New DataAccess.Telas_DAO
    Public Function nuevo(BE As BusinessEntities.Telas_BE) As Integer
        Return BL.nuevo(BE)
    End Function
    Public Function actualizarComposicion(BE As BusinessEntities.Telas_BE) As Boolean
        Return BL.actualizarComposicion(BE)
    End Function
End Class
