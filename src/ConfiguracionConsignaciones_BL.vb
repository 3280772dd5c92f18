' Lists, creates and updates consignment settings by passing filter and id strings unchanged to
' ConfiguracionConsignaciones_DAO.
Imports System.Data.SqlClient
Imports TelviZo.DataAccess
Public Class ConfiguracionConsignaciones_BL
    Public Shared Function Listar_Todos(ByVal Filtro As String) As DataTable
        Return ConfiguracionConsignaciones_DAO.Listar_Todos(Filtro)
    End Function
    ''' <summary>
    ''' Client, identity number and warehouse id all travel as strings, so no numeric check happens
    ''' here.
    ''' </summary>
    Public Shared Function Nuevo(ByVal IDCLIENTE As String, ByVal NUMERO_IDENTIDAD As String, ByVal IDALMACEN As String) As Boolean
        Return ConfiguracionConsignaciones_DAO.Nuevo(IDCLIENTE, NUMERO_IDENTIDAD, IDALMACEN)
    End Function
    ''' <summary>
    ''' Takes IDSECUENCIA before the same three string values that Nuevo takes.
    ''' </summary>
    Public Shared Function Actualizar(ByVal IDSECUENCIA As String, ByVal IDCLIENTE As String, ByVal NUMERO_IDENTIDAD As String, ByVal IDALMACEN As String) As Boolean
        Return ConfiguracionConsignaciones_DAO.Actualizar(IDSECUENCIA, IDCLIENTE, NUMERO_IDENTIDAD, IDALMACEN)
    End Function
End Class
