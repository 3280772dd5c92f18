' Stand-in for the data tier: the ERP's SQL Server database, held in memory by this process.
' One DataTable a DAO class (named after the class, without its DAO ending, underscores or case),
' columns named after the DAO members' parameters and created on first use, an auto-numbered Id
' in every row. Each DAO member of this folder is one call into the members below.
Public NotInheritable Class BaseDatos
    Private Shared ReadOnly Datos As New DataSet("TelviZo")
    Private Shared Sesion As Object

    ''' <summary>Adds a row to a named table, as a database script would: column names and values in pairs.</summary>
    Public Shared Function AgregarFila(nombre As String, ParamArray campos() As Object) As Integer
        Dim TB = Tabla(nombre)
        Dim fila = TB.NewRow()
        For i = 0 To campos.Length - 2 Step 2
            Asignar(fila, CStr(campos(i)), campos(i + 1))
        Next
        TB.Rows.Add(fila)
        Return CInt(fila("Id"))
    End Function

    Public Shared Function Insertar(metodo As MethodBase, ParamArray valores() As Object) As Object
        Dim TB = Tabla(metodo.DeclaringType.Name)
        Dim fila = TB.NewRow()
        For Each campo In Campos(metodo, valores)
            Asignar(fila, campo.Key, campo.Value)
        Next
        TB.Rows.Add(fila)
        Return Respuesta(metodo, TB, {fila}, CInt(fila("Id")), True)
    End Function

    Public Shared Function Actualizar(metodo As MethodBase, ParamArray valores() As Object) As Object
        Dim TB = Tabla(metodo.DeclaringType.Name)
        Dim filas As New List(Of DataRow)
        If valores.Length > 0 Then
            Dim primero = metodo.GetParameters()(0).Name
            filas = TB.Rows.Cast(Of DataRow).Where(Function(f) Coincide(f, primero, valores(0)).GetValueOrDefault()).ToList()
        End If
        ' When no row matches the first argument, or when there is no argument at all, a new row
        ' is added and filled in. The call therefore always changes the store and returns True for
        ' a Boolean member, whereas an SQL UPDATE whose WHERE clause matches no row changes
        ' nothing.
        If filas.Count = 0 Then
            filas.Add(TB.NewRow())
            TB.Rows.Add(filas(0))
        End If
        For Each fila In filas
            For Each campo In Campos(metodo, valores)
                Asignar(fila, campo.Key, campo.Value)
            Next
        Next
        Return Respuesta(metodo, TB, filas, filas.Count, True)
    End Function

    Public Shared Function Eliminar(metodo As MethodBase, ParamArray valores() As Object) As Object
        Dim TB = Tabla(metodo.DeclaringType.Name)
        Dim filas = Buscar(TB, metodo, valores, True)
        Dim resultado = Respuesta(metodo, TB, filas, filas.Count, filas.Count > 0)
        For Each fila In filas
            TB.Rows.Remove(fila)
        Next
        Return resultado
    End Function

    Public Shared Function Leer(metodo As MethodBase, ParamArray valores() As Object) As Object
        Dim TB = Tabla(metodo.DeclaringType.Name)
        Dim tipo = DirectCast(metodo, MethodInfo).ReturnType
        Dim filas = Buscar(TB, metodo, valores, valores.Length > 0 AndAlso (EsSimple(tipo) OrElse tipo.Namespace = "TelviZo.BusinessEntities"))
        Dim nombre = metodo.Name.ToLower()
        Dim conteo = If(nombre.Contains("contar") OrElse nombre.Contains("count"), filas.Count, Escalar(metodo, filas))
        Return Respuesta(metodo, TB, filas, conteo, filas.Count > 0)
    End Function

    ''' <summary>A schema step: True the first time it runs, False once it has been applied.</summary>
    Public Shared Function Aplicar(metodo As MethodBase) As Boolean
        Dim TB = Tabla(metodo.DeclaringType.Name)
        If TB.Rows.Cast(Of DataRow).Any(Function(f) Coincide(f, "Paso", metodo.Name).GetValueOrDefault()) Then Return False
        AgregarFila(TB.TableName, "Paso", metodo.Name)
        Return True
    End Function

    ''' <summary>Signs in the user whose row matches every argument; Nothing when none does.</summary>
    Public Shared Function IniciarSesion(metodo As MethodBase, ParamArray valores() As Object) As Object
        Dim TB = Tabla(metodo.DeclaringType.Name)
        Dim filas = Buscar(TB, metodo, valores, True)
        Sesion = If(filas.Count = 0, Nothing, filas(0)("Id"))
        Return If(filas.Count = 0, Nothing, Entidad(DirectCast(metodo, MethodInfo).ReturnType, filas(0)))
    End Function

    ''' <summary>True when the store grants the signed-in user the permission named after the member.</summary>
    Public Shared Function Permiso(metodo As MethodBase) As Boolean
        Dim TB = Tabla(metodo.DeclaringType.Name)
        Return TB.Rows.Cast(Of DataRow).Any(Function(f) Coincide(f, "Permiso", metodo.Name).GetValueOrDefault() AndAlso Coincide(f, "IdUsuario", Sesion).GetValueOrDefault())
    End Function

    Public Shared Function Tabla(nombre As String) As DataTable
        nombre = Regex.Replace(nombre, "_?dao$", "", RegexOptions.IgnoreCase).Replace("_", "").ToLower()
        If Not Datos.Tables.Contains(nombre) Then
            Dim TB = Datos.Tables.Add(nombre)
            With TB.Columns.Add("Id", GetType(Integer))
                .AutoIncrement = True
                .AutoIncrementSeed = 1
            End With
        End If
        Return Datos.Tables(nombre)
    End Function

    Private Shared Function Campos(metodo As MethodBase, valores() As Object) As List(Of KeyValuePair(Of String, Object))
        Dim lista As New List(Of KeyValuePair(Of String, Object))
        Dim parametros = metodo.GetParameters()
        For i = 0 To valores.Length - 1
            lista.Add(New KeyValuePair(Of String, Object)(parametros(i).Name, valores(i)))
            If EsEntidad(valores(i)) Then lista.AddRange(Propiedades(valores(i)))
        Next
        Return lista
    End Function

    Private Shared Function EsEntidad(valor As Object) As Boolean
        Return valor IsNot Nothing AndAlso valor.GetType().Namespace = "TelviZo.BusinessEntities"
    End Function

    Private Shared Function EsSimple(tipo As Type) As Boolean
        Return tipo.IsPrimitive OrElse tipo.IsEnum OrElse tipo Is GetType(String) OrElse tipo Is GetType(Decimal) OrElse tipo Is GetType(Date)
    End Function

    Private Shared Function Propiedades(entidad As Object) As IEnumerable(Of KeyValuePair(Of String, Object))
        Return From p In entidad.GetType().GetProperties()
               Where p.CanRead AndAlso p.GetIndexParameters().Length = 0 AndAlso Not p.Name.Equals("Id", StringComparison.OrdinalIgnoreCase)
               Select New KeyValuePair(Of String, Object)(p.Name, p.GetValue(entidad))
    End Function

    Private Shared Sub Asignar(fila As DataRow, nombre As String, valor As Object)
        If valor IsNot Nothing AndAlso valor.GetType().IsEnum Then valor = CInt(valor)
        If Not fila.Table.Columns.Contains(nombre) Then
            fila.Table.Columns.Add(nombre, If(valor IsNot Nothing AndAlso EsSimple(valor.GetType()), valor.GetType(), GetType(Object)))
        End If
        fila(nombre) = If(valor, DBNull.Value)
    End Sub

    ''' <summary>
    ''' Whether a row matches one argument. An Integer Id… or Codigo… argument matches the row's own Id where
    ''' its column is missing or empty; any other argument that names no column gives Nothing (it does not filter).
    ''' An entity matches on its key values (Id, Codigo, Fecha), or, holding none, the row that keeps it.
    ''' </summary>
    Private Shared Function Coincide(fila As DataRow, nombre As String, valor As Object) As Boolean?
        If valor Is Nothing OrElse TypeOf valor Is DBNull Then Return Nothing
        If valor.GetType().IsEnum Then valor = CInt(valor)
        Dim esId = Regex.IsMatch(nombre, "^(Id|Codigo)", RegexOptions.IgnoreCase) AndAlso (TypeOf valor Is Integer OrElse TypeOf valor Is Long)
        If EsEntidad(valor) Then
            Dim claves = Propiedades(valor).Where(Function(p) p.Value IsNot Nothing AndAlso EsSimple(p.Value.GetType()) AndAlso Regex.IsMatch(p.Key, "^(Id|Codigo|Fecha)", RegexOptions.IgnoreCase) AndAlso Not p.Value.Equals(If(TypeOf p.Value Is String, "", Activator.CreateInstance(p.Value.GetType())))).ToList()
            If claves.Count = 0 Then Return fila.Table.Columns.Contains(nombre) AndAlso fila(nombre) Is valor
            Return claves.All(Function(p) Coincide(fila, p.Key, p.Value).GetValueOrDefault())
        End If
        If fila.Table.Columns.Contains(nombre) AndAlso Not IsDBNull(fila(nombre)) Then
            Try
                Return CBool(fila(nombre) = valor)
            Catch ex As InvalidCastException
                Return False
            End Try
        End If
        If esId Then Return CInt(fila("Id")) = CInt(valor)
        If fila.Table.Columns.Contains(nombre) Then Return False
        Return Nothing
    End Function

    ''' <summary>Rows whose columns equal the arguments of the same name; a non-empty "filtro" argument is a row filter.</summary>
    Private Shared Function Buscar(TB As DataTable, metodo As MethodBase, valores() As Object, exigeCriterio As Boolean) As List(Of DataRow)
        Dim filas As IEnumerable(Of DataRow) = TB.Rows.Cast(Of DataRow)
        Dim parametros = metodo.GetParameters()
        Dim criterios = 0
        For i = 0 To valores.Length - 1
            Dim nombre = parametros(i).Name, valor = valores(i)
            If nombre.ToLower().Contains("filtro") AndAlso TypeOf valor Is String AndAlso CStr(valor) <> "" Then
                ' The filter text goes to DataTable.Select, so it must use DataColumn expression
                ' syntax rather than SQL Server's WHERE syntax. A filter that names a column the
                ' table does not have yet throws EvaluateException instead of filtering.
                filas = filas.Intersect(TB.Select(CStr(valor)))
                criterios += 1
            ElseIf filas.Any(Function(f) Coincide(f, nombre, valor).HasValue) Then
                filas = filas.Where(Function(f) Coincide(f, nombre, valor).GetValueOrDefault()).ToList()
                criterios += 1
            End If
        Next
        Return If(exigeCriterio AndAlso criterios = 0, New List(Of DataRow), filas.ToList())
    End Function

    ''' <summary>As ExecuteScalar: the first column of the first row that is neither an argument nor Id.</summary>
    Private Shared Function Escalar(metodo As MethodBase, filas As List(Of DataRow)) As Object
        If filas.Count = 0 Then Return Nothing
        Dim argumentos = metodo.GetParameters().Select(Function(p) p.Name.ToLower()).ToList()
        ' ExecuteScalar gives the first column of the first row as it stands, DBNull included.
        ' This query instead skips Id, any column named after a parameter, columns of a type that
        ' is not simple, and null values. It gives Nothing only when no column is left.
        Return (From c In filas(0).Table.Columns.Cast(Of DataColumn)
                Where c.ColumnName <> "Id" AndAlso Not argumentos.Contains(c.ColumnName.ToLower()) AndAlso EsSimple(c.DataType) AndAlso Not IsDBNull(filas(0)(c))
                Select filas(0)(c)).FirstOrDefault()
    End Function

    Private Shared Function Respuesta(metodo As MethodBase, TB As DataTable, filas As IList(Of DataRow), escalar As Object, logico As Boolean) As Object
        Dim tipo = DirectCast(metodo, MethodInfo).ReturnType
        If tipo Is GetType(Boolean) Then Return logico
        If tipo Is GetType(DataTable) Then Return Copia(TB, filas)
        If tipo Is GetType(DataSet) Then
            Dim DS As New DataSet
            DS.Tables.Add(Copia(TB, filas))
            Return DS
        End If
        If tipo Is GetType(Hashtable) Then
            Dim HT As New Hashtable
            If filas.Count > 0 Then TB.Columns.Cast(Of DataColumn).ToList().ForEach(Sub(c) HT(c.ColumnName) = filas(0)(c))
            Return HT
        End If
        If tipo.IsGenericType Then
            Dim lista = DirectCast(Activator.CreateInstance(tipo), IList)
            For Each fila In filas
                lista.Add(Entidad(tipo.GetGenericArguments()(0), fila))
            Next
            Return lista
        End If
        If tipo.Namespace = "TelviZo.BusinessEntities" AndAlso Not tipo.IsEnum Then Return If(filas.Count = 0, Activator.CreateInstance(tipo), Entidad(tipo, filas(0)))
        If tipo Is GetType(Void) OrElse escalar Is Nothing OrElse Not EsSimple(tipo) Then Return If(tipo.IsValueType AndAlso tipo IsNot GetType(Void), Activator.CreateInstance(tipo), Nothing)
        Return CTypeDynamic(escalar, tipo)
    End Function

    Friend Shared Function Copia(TB As DataTable, filas As IEnumerable(Of DataRow)) As DataTable
        Dim resultado = TB.Clone()
        For Each fila In filas
            resultado.ImportRow(fila)
        Next
        Return resultado
    End Function

    ''' <summary>The entity kept in the row, or one filled from its columns.</summary>
    Private Shared Function Entidad(tipo As Type, fila As DataRow) As Object
        For Each valor In fila.ItemArray
            If valor IsNot Nothing AndAlso tipo.IsInstanceOfType(valor) Then Return valor
        Next
        Dim BE = Activator.CreateInstance(tipo)
        For Each p In tipo.GetProperties().Where(Function(x) x.CanWrite AndAlso fila.Table.Columns.Contains(x.Name))
            If Not IsDBNull(fila(p.Name)) Then p.SetValue(BE, CTypeDynamic(fila(p.Name), p.PropertyType))
        Next
        Return BE
    End Function
End Class
