Imports TelviZo.DataAccess
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones

''' <summary>
''' Each search loads a Busqueda_BE through CargarBE, sets the caller's value and optional filter on
''' it, and passes it to Busqueda_DAO.
''' </summary>
Public Class Busqueda_BL

    Public Shared Function CargarBE(Tipo As eBusqueda) As Busqueda_BE
        Return Busqueda_DAO.CargarBE(Tipo)
    End Function

    ''' <summary>
    ''' Tries an exact code lookup before a general search. For integer-coded kinds, Val(Valor)
    ''' decides whether the code step runs: "125" gives 125 and goes to BuscarCodigo, while "abc"
    ''' gives 0 and goes straight to BuscarBE. For other kinds, BuscarCodigo is always tried first.
    ''' </summary>
    Public Shared Function Buscar(Busqueda As eBusqueda, Valor As String, Filtro As String, CargarTodo As Boolean) As Busqueda_BE
        Dim BE As New Busqueda_BE

        Dim Condicion As String

        BE = CargarBE(Busqueda)

        BE.Valor = Valor

        ' A non-empty Filtro is appended after " AND ", so the condition "Activo=1" with the
        ' filter "Tipo='C'" becomes "Activo=1 AND Tipo='C'". Nothing or "" leaves the condition as
        ' loaded.
        Condicion = BE.Condicion & IIf(String.IsNullOrEmpty(Filtro), "", " AND " & Filtro)

        BE.Condicion = Condicion

        If BE.TipoCodigoInteger Then

            If Val(Valor) <> 0 Then

                BE = Busqueda_DAO.BuscarCodigo(BE)

                If BE.Encontrado = False Then

                    ' Rebuilds the BE from CargarBE instead of reusing the object that
                    ' BuscarCodigo returned, so BuscarBE starts from the loaded configuration with
                    ' only Valor and the filter applied.
                    BE = CargarBE(Busqueda)
                    BE.Valor = Valor

                    Condicion = BE.Condicion & IIf(String.IsNullOrEmpty(Filtro), "", " AND " & Filtro)
                    BE.Condicion = Condicion


                    BE = Busqueda_DAO.BuscarBE(BE)

                End If
                Return BE
            Else
                BE = Busqueda_DAO.BuscarBE(BE)
                Return BE
            End If
        Else
            BE = Busqueda_DAO.BuscarCodigo(BE)

            If BE.Encontrado = False Then

                ' In VB, comparing a String with Nothing treats Nothing as empty, so this branch
                ' runs only when Filtro is non-empty.
                If Filtro <> Nothing Then
                    BE = CargarBE(Busqueda)
                    BE.Valor = Valor

                    Condicion = BE.Condicion & IIf(String.IsNullOrEmpty(Filtro), "", " AND " & Filtro)
                    BE.Condicion = Condicion

                    BE = Busqueda_DAO.BuscarBE(BE)
                ElseIf CargarTodo Then
                    BE = CargarBE(Busqueda)
                    BE.Valor = Valor

                    Condicion = BE.Condicion & IIf(String.IsNullOrEmpty(Filtro), "", " AND " & Filtro)
                    BE.Condicion = Condicion

                    Filtrar(Busqueda, Valor, eTipoBusqueda.Inicio, Filtro, CargarTodo)
                    BE.Encontrado = False
                Else

                    BE = CargarBE(Busqueda)
                    BE.Valor = Valor

                    Condicion = BE.Condicion & IIf(String.IsNullOrEmpty(Filtro), "", " AND " & Filtro)
                    BE.Condicion = Condicion

                    BE = Busqueda_DAO.BuscarBE(BE)
                End If
            End If
            Return BE
        End If
    End Function

    ''' <summary>
    ''' This overload adds no filter and makes no code-first attempt: BuscarBE runs on the loaded
    ''' configuration with Valor set.
    ''' </summary>
    Public Shared Function Buscar(Busqueda As eBusqueda, Valor As String) As Busqueda_BE
        Dim BE As New Busqueda_BE

        BE = CargarBE(Busqueda)

        BE.Valor = Valor

        BE = Busqueda_DAO.BuscarBE(BE)

        Return BE
    End Function

    ''' <summary>
    ''' Applies Valor and the filter the same way Buscar does, then returns a table of matches;
    ''' CargarTodo chooses Buscar_Todo over Buscar.
    ''' </summary>
    Public Shared Function Filtrar(Busqueda As eBusqueda, Valor As String, TipoBusqueda As eTipoBusqueda, Filtro As String, CargarTodo As Boolean) As DataTable

        Dim BE As New Busqueda_BE

        Dim Condicion As String = ""


        BE = CargarBE(Busqueda)

        BE.Valor = Valor

        Condicion = BE.Condicion & IIf(String.IsNullOrEmpty(Filtro), "", " AND " & Filtro)

        BE.Condicion = Condicion

        Dim TB As New DataTable
        If CargarTodo Then
            ' Every listed TipoBusqueda calls the same DAO method, and TipoBusqueda is never
            ' stored on the BE. Any other value leaves TB as the empty table created above.
            Select Case TipoBusqueda

                Case eTipoBusqueda.Inicio
                    TB = Busqueda_DAO.Buscar_Todo(BE)

                Case eTipoBusqueda.Contenido
                    TB = Busqueda_DAO.Buscar_Todo(BE)

                Case eTipoBusqueda.Fonetica
                    TB = Busqueda_DAO.Buscar_Todo(BE)
            End Select
        Else
            Select Case TipoBusqueda

                Case eTipoBusqueda.Inicio
                    TB = Busqueda_DAO.Buscar(BE)

                Case eTipoBusqueda.Contenido
                    TB = Busqueda_DAO.Buscar(BE)

                Case eTipoBusqueda.Fonetica
                    TB = Busqueda_DAO.Buscar(BE)
            End Select
        End If


        Return TB
    End Function

    ''' <summary>
    ''' Looks up by ID through ValorCodigo rather than Valor, and adds no filter.
    ''' </summary>
    Public Shared Function Ubicar(Busqueda As eBusqueda, ID As String) As Busqueda_BE
        Dim BE As New Busqueda_BE

        BE = CargarBE(Busqueda)

        BE.ValorCodigo = ID

        BE = Busqueda_DAO.Ubicar(BE)

        Return BE
    End Function

End Class
