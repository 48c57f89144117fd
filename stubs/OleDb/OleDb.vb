' STAND-IN for System.Data.OleDb and the Access (Jet) engine, which do not exist off Windows.
' Only the members the program calls, handing on to SQLite (Mono.Data.Sqlite). What Jet does and the
' program relies on is done here too: a database per .mdb name under the TMNET folder (else the program's
' own folder), made from Bases\<name>.sql when missing; parameters bound by position; a String converted
' with the current culture to the type of the column it fills; Access SQL such as "delete * from t".

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend Conexion As SqliteConnection
        Private ReadOnly ruta As String
        Private ReadOnly esquema As String

        Public Sub New(cadena As String)
            ' Only Data Source is read. The provider and the Database Password are ignored, so any
            ' password opens the file, whereas Jet refuses a wrong one.
            Dim origen As String = Regex.Match(cadena, "Data Source=([^;]+)", RegexOptions.IgnoreCase).Groups(1).Value
            Dim nombre As String = Path.GetFileNameWithoutExtension(origen.Replace("\", "/"))
            Dim raiz As String = Environment.GetEnvironmentVariable("TMNET")
            Dim programa As String = AppDomain.CurrentDomain.BaseDirectory
            If String.IsNullOrEmpty(raiz) Then raiz = programa
            ruta = Path.Combine(raiz, nombre & ".mdb")
            esquema = Path.Combine(programa, "Bases", nombre & ".sql")
        End Sub

        Public Sub Open()
            If Conexion IsNot Nothing Then Throw New InvalidOperationException("La conexión ya está abierta.")
            Dim nueva As Boolean = Not File.Exists(ruta)
            If nueva AndAlso Not File.Exists(esquema) Then Throw New FileNotFoundException("No se encuentra la base de datos.", ruta)
            Conexion = New SqliteConnection("Data Source=" & ruta)
            Conexion.Open()
            If nueva Then
                Using comando As New SqliteCommand(File.ReadAllText(esquema), Conexion)
                    comando.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            If Conexion IsNot Nothing Then Conexion.Dispose()
            Conexion = Nothing
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Valores As New List(Of Object)

        ''' <summary>
        ''' The name is ignored and nothing is returned, whereas the real AddWithValue returns the
        ''' OleDbParameter it adds.
        ''' </summary>
        Public Sub AddWithValue(nombre As String, valor As Object)
            Valores.Add(valor)
        End Sub
    End Class

    Public Class OleDbCommand
        Public ReadOnly Parameters As New OleDbParameterCollection
        Private ReadOnly sql As String
        Private ReadOnly conexion As OleDbConnection

        Public Sub New(sql As String, conexion As OleDbConnection)
            Me.sql = sql
            Me.conexion = conexion
        End Sub

        ''' <summary>
        ''' The SQLite command for this one: each @name in order becomes the next positional value,
        ''' converted to the declared type of the column it is compared with or inserted into.
        ''' </summary>
        Friend Function Preparar() As SqliteCommand
            If conexion.Conexion Is Nothing Then Throw New InvalidOperationException("La conexión está cerrada.")
            Dim texto As String = Regex.Replace(sql, "^\s*delete\s+\*\s+from", "DELETE FROM", RegexOptions.IgnoreCase)
            Dim columnas As New List(Of String)
            Dim insert As Match = Regex.Match(texto, "insert\s+into\s+\w+\s*\(([^)]*)\)", RegexOptions.IgnoreCase)
            Dim n As Integer = 0
            texto = Regex.Replace(texto, "@\w+",
                Function(m)
                    Dim antes As String = texto.Substring(0, m.Index)
                    If insert.Success Then
                        columnas.Add(insert.Groups(1).Value.Split(","c)(n).Trim())
                    Else
                        columnas.Add(Regex.Match(antes, "(\w+)\s*(=|<>|<=|>=|<|>|\blike\b)\s*$", RegexOptions.IgnoreCase).Groups(1).Value)
                    End If
                    n += 1
                    Return "@p" & (n - 1)
                End Function)
            Dim tipos As Dictionary(Of String, String) = TiposDeColumnas(Regex.Match(texto, "(?:into|update|from)\s+(\w+)", RegexOptions.IgnoreCase).Groups(1).Value)
            Dim comando As New SqliteCommand(texto, conexion.Conexion)
            For i As Integer = 0 To columnas.Count - 1
                ' A placeholder with no value added is bound as null here, whereas Jet fails with
                ' an error that no value was given for a required parameter.
                Dim valor As Object = If(i < Parameters.Valores.Count, Parameters.Valores(i), Nothing)
                Dim tipo As String = ""
                tipos.TryGetValue(columnas(i).ToLowerInvariant(), tipo)
                comando.Parameters.Add(New SqliteParameter("@p" & i, Convertir(valor, tipo)))
            Next
            Return comando
        End Function

        Private Function TiposDeColumnas(tabla As String) As Dictionary(Of String, String)
            Dim tipos As New Dictionary(Of String, String)
            Using comando As New SqliteCommand("PRAGMA table_info(" & tabla & ")", conexion.Conexion), lector = comando.ExecuteReader()
                While lector.Read()
                    tipos(lector.GetString(1).ToLowerInvariant()) = lector.GetString(2).ToUpperInvariant()
                End While
            End Using
            Return tipos
        End Function

        ''' <summary>
        ''' As Jet: text for a number or date column is read in the current culture ("1050,50",
        ''' "15/12/2026"), and text that is not one throws.
        ''' </summary>
        Private Shared Function Convertir(valor As Object, tipo As String) As Object
            If valor Is Nothing OrElse valor Is DBNull.Value Then Return DBNull.Value
            Dim texto As String = TryCast(valor, String)
            If texto Is Nothing Then Return valor
            If tipo.Contains("DOUBLE") Then Return Double.Parse(texto, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.CurrentCulture)
            If tipo.Contains("INT") Then Return Long.Parse(texto, NumberStyles.Integer Or NumberStyles.AllowThousands, CultureInfo.CurrentCulture)
            If tipo.Contains("DATE") Then Return DateTime.Parse(texto, CultureInfo.CurrentCulture)
            Return texto
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using comando As SqliteCommand = Preparar()
                Return comando.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using comando As SqliteCommand = Preparar()
                Return comando.ExecuteScalar()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Preparar())
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly comando As SqliteCommand
        Private ReadOnly lector As SqliteDataReader

        Friend Sub New(comando As SqliteCommand)
            Me.comando = comando
            lector = comando.ExecuteReader()
        End Sub

        Public Function Read() As Boolean
            Return lector.Read()
        End Function

        Default Public ReadOnly Property Item(indice As Integer) As Object
            Get
                Return lector(indice)
            End Get
        End Property

        Public Sub Close()
            lector.Close()
            comando.Dispose()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public ReadOnly Property SelectCommand As OleDbCommand

        Public Sub New(sql As String, conexion As OleDbConnection)
            SelectCommand = New OleDbCommand(sql, conexion)
        End Sub

        ''' <summary>
        ''' Needs the connection already open, since Preparar throws otherwise; the real
        ''' OleDbDataAdapter.Fill opens a closed connection itself and closes it again afterwards.
        ''' </summary>
        Public Function Fill(tabla As DataTable) As Integer
            Using comando As SqliteCommand = SelectCommand.Preparar(), adaptador As New SqliteDataAdapter(comando)
                Return adaptador.Fill(tabla)
            End Using
        End Function
    End Class

End Namespace
