' Forwards cost-centre work to Centro_Costo_DAO across several levels: headers identified by IdCC,
' company rows under a header, detail rows addressed by IdCC plus a Centro_Costo code, and
' accounting-destination rows beneath a detail. No validation or state lives here, so any ordering
' between levels is left to callers and the DAO, and each result or exception comes back
' unchanged.
Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Centro_Costo_BE
Imports TelviZo.BusinessEntities.Centro_Costo_BE.DetalleBE

Public Class Centro_Costo_BL
    Public Shared Function Listar_Todos_Cabecera() As DataTable
        Return Centro_Costo_DAO.Listar_Todos_Cabecera()
    End Function
    Public Shared Function Listar_Todos_Empresa() As DataTable
        Return Centro_Costo_DAO.Listar_Todos_Empresa()
    End Function
    Public Shared Function Listar_Todos_Detalles(ByVal IdCC As Integer) As DataTable
        Return Centro_Costo_DAO.Listar_Todos_Detalles(IdCC)
    End Function
    ''' <summary>
    ''' Takes only IdCC, while the detail count below also needs a Centro_Costo code; the spelling
    ''' Enpresa must match the DAO member exactly for this to compile.
    ''' </summary>
    Public Shared Function Contar_Registro_Enpresa(ByVal IdCC As Integer) As Integer
        Return Centro_Costo_DAO.Contar_Registro_Enpresa(IdCC)
    End Function
    Public Shared Function Contar_Registro_Detalles(ByVal Centro_Costo As String, ByVal IdCC As Integer) As Integer
        ' Argument order here is Centro_Costo first, then IdCC, which is the reverse of
        ' Obtener_Detalles and Elimina_Detalles, so swapping them by habit will not compile.
        Return Centro_Costo_DAO.Contar_Registro_Detalles(Centro_Costo, IdCC)
    End Function
    Public Shared Function Nuevo_Cabecera(ByVal BE As Centro_Costo_BE) As Boolean
        Return Centro_Costo_DAO.Nuevo_Cabecera(BE)
    End Function
    Public Shared Function Nuevo_Empresa(ByVal BE As EmpresaBE) As Boolean
        Return Centro_Costo_DAO.Nuevo_Empresa(BE)
    End Function
    Public Shared Function Nuevo_Detalles(ByVal BE As DetalleBE) As Boolean
        Return Centro_Costo_DAO.Nuevo_Detalles(BE)
    End Function
    Public Shared Function Nuevo_Detalles_Destino_Contable(ByVal BE As DetalleDestinoContableBE) As Boolean
        Return Centro_Costo_DAO.Nuevo_Detalles_Destino_Contable(BE)
    End Function
    Public Shared Function Obtener_Cabecera(ByVal IdCC As Integer) As Centro_Costo_BE
        Return Centro_Costo_DAO.Obtener_Cabecera(IdCC)
    End Function
    ''' <summary>
    ''' A detail is addressed by the pair IdCC and Centro_Costo, given in that order.
    ''' </summary>
    Public Shared Function Obtener_Detalles(ByVal IdCC As Integer, ByVal Centro_Costo As String) As DetalleBE
        Return Centro_Costo_DAO.Obtener_Detalles(IdCC, Centro_Costo)
    End Function
    ''' <summary>
    ''' Takes IdPlancontable as a third selector after the same IdCC and Centro_Costo pair that
    ''' Obtener_Detalles uses.
    ''' </summary>
    Public Shared Function Obtener_Detalles_Destino_Contable(ByVal IdCC As Integer, ByVal Centro_Costo As String, ByVal IdPlancontable As Integer) As DetalleDestinoContableBE
        Return Centro_Costo_DAO.Obtener_Detalles_Destino_Contable(IdCC, Centro_Costo, IdPlancontable)
    End Function
    ''' <summary>
    ''' Takes no arguments and returns the DAO's Integer as is; it is not scoped to any IdCC.
    ''' </summary>
    Public Shared Function Obtener_Top_Detalles() As Integer
        Return Centro_Costo_DAO.Obtener_Top_Detalles()
    End Function
    Public Shared Function Actualiza_Cabecera(ByVal BE As Centro_Costo_BE) As Boolean
        Return Centro_Costo_DAO.Actualiza_Cabecera(BE)
    End Function
    Public Shared Function Actualiza_Detalles(ByVal BE As DetalleBE) As Boolean
        Return Centro_Costo_DAO.Actualiza_Detalles(BE)
    End Function
    Public Shared Function Actualiza_Detalles_Destino_Contable(ByVal BE As DetalleDestinoContableBE) As Boolean
        Return Centro_Costo_DAO.Actualiza_Detalles_Destino_Contable(BE)
    End Function
    ''' <summary>
    ''' Takes only IdCC, so the DAO alone decides which company rows under that header are removed.
    ''' </summary>
    Public Shared Function Elimina_Empresa(ByVal IdCC As Integer) As Boolean
        Return Centro_Costo_DAO.Elimina_Empresa(IdCC)
    End Function
    ''' <summary>
    ''' Needs both IdCC and Centro_Costo in the same order as Obtener_Detalles.
    ''' </summary>
    Public Shared Function Elimina_Detalles(ByVal IdCC As Integer, ByVal Centro_Costo As String) As Boolean
        Return Centro_Costo_DAO.Elimina_Detalles(IdCC, Centro_Costo)
    End Function
    ''' <summary>
    ''' The Lista_CB members return Object, so callers must cast to whatever the DAO supplies; only
    ''' the detail and Peso variants take an argument, IdCC and Filtro respectively.
    ''' </summary>
    Public Shared Function Lista_CB_Cabecera() As Object
        Return Centro_Costo_DAO.Lista_CB_Cabecera()
    End Function
    Public Shared Function Lista_CB_Empresa() As Object
        Return Centro_Costo_DAO.Lista_CB_Empresa()
    End Function
    Public Shared Function Lista_CB_Detalles(ByVal IdCC As Integer) As Object
        Return Centro_Costo_DAO.Lista_CB_Detalles(IdCC)
    End Function
    Public Shared Function Lista_CB_Factor() As Object
        Return Centro_Costo_DAO.Lista_CB_Factor()
    End Function
    Public Shared Function Lista_CB_Peso(ByVal Filtro As String) As Object
        Return Centro_Costo_DAO.Lista_CB_Peso(Filtro)
    End Function
End Class
