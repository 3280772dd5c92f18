' Instance pass-through for Interfaces_BE records. The field named BL holds an Interfaces_DAO,
' which is created with the object and used by every method.
Imports TelviZo.BusinessEntities
Imports TelviZo.DataAccess
Public Class Interfaces_BL
    Private BL As New Interfaces_DAO

    ''' <summary>
    ''' Returns the DAO's Integer from the insert, unlike actualizar and eliminar, which return
    ''' Boolean.
    ''' </summary>
    Public Function nuevo(BE As Interfaces_BE) As Integer
        Return BL.nuevo(BE)
    End Function

    Public Function actualizar(BE As Interfaces_BE) As Boolean
        Return BL.actualizar(BE)
    End Function


    Public Function traerInterfaces() As DataTable
        Return BL.traerInterfaces()
    End Function

    Public Function traerInterfaces2() As DataTable
        Return BL.traerInterfaces2()
    End Function

    Public Function traerInterfaces3() As DataTable
        Return BL.traerInterfaces3()
    End Function

    Public Function traerInterfacesPorId(id As Integer) As Interfaces_BE
        Return BL.traerInterfacesPorId(id)
    End Function


    Public Function eliminar(id As Integer) As Boolean
        Return BL.eliminar(id)
    End Function

    ''' <summary>
    ''' If filtro is omitted, the DAO still receives the declared default value.
    ''' </summary>
    Public Function traerInterfacesDetallado(Optional filtro As String = "") As DataTable
        Return BL.traerInterfacesDetallado(filtro)
    End Function
End Class
