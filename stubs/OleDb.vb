' Stand-in for the Jet OLE DB provider, which Mono does not implement ("OleDb is not implemented").
' It holds only the System.Data.OleDb members that Form2 and TabClientiTableAdapter call, and hands
' their SQL to SQLite through Mono.Data.Sqlite: the .mdb file it opens is an SQLite database, made
' from the schema beside the program (dbPALESTRA.sql for dbPALESTRA.mdb) when it is missing.
' Palestra.vbproj compiles it in off Windows only; there the real provider is used.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection

        ''' <summary>
        ''' Resolves |DataDirectory| as the framework does: the AppDomain's DataDirectory, else the
        ''' program's folder.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(dataDirectory) Then
                dataDirectory = AppDomain.CurrentDomain.BaseDirectory
            End If
            Dim source As String = Regex.Match(connectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value
            Dim database As String = source.Replace("|DataDirectory|", dataDirectory).Replace("\"c, Path.DirectorySeparatorChar)
            Dim missing As Boolean = Not IO.File.Exists(database)
            ' Like Jet, which retries a locked database only briefly, a command gives up after a second.
            Sqlite = New SqliteConnection("Data Source=" & database & ";Default Timeout=1")
            If missing Then
                Dim schema As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Path.ChangeExtension(Path.GetFileName(database), ".sql"))
                Sqlite.Open()
                Using create As New SqliteCommand(IO.File.ReadAllText(schema), Sqlite)
                    create.ExecuteNonQuery()
                End Using
                Sqlite.Close()
            End If
        End Sub

        ''' <summary>
        ''' Like the real provider's, a connection that is already open refuses to open again.
        ''' </summary>
        Public Sub Open()
            If Sqlite.State = ConnectionState.Open Then
                Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            End If
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Value As Object
    End Class

    ''' <summary>
    ''' Parameters are bound by position, in the order they were added, whatever their names.
    ''' </summary>
    Public Class OleDbParameterCollection
        Friend ReadOnly Items As New List(Of OleDbParameter)

        Public Function Add(ByVal name As String, ByVal type As OleDbType) As OleDbParameter
            Return AddWithValue(name, Nothing)
        End Function

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter With {.Value = value}
            Items.Add(parameter)
            Return parameter
        End Function
    End Class

    Public Class OleDbCommand
        Private ReadOnly text As String
        Private ReadOnly connection As OleDbConnection
        Public ReadOnly Parameters As New OleDbParameterCollection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            text = cmdText
            Me.connection = connection
        End Sub

        ''' <summary>
        ''' The same command for SQLite: each placeholder, named (@Nome) or not (?), becomes "?" and
        ''' takes the next parameter.
        ''' </summary>
        Friend Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(Regex.Replace(text, "@\w+", "?"), connection.Sqlite)
            For Each parameter As OleDbParameter In Parameters.Items
                command.Parameters.Add(New SqliteParameter With {.Value = parameter.Value})
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function
    End Class

    ''' <summary>
    ''' Fill opens and closes a closed connection, as a DataAdapter does.
    ''' </summary>
    Public Class OleDbDataAdapter
        Private ReadOnly adapter As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            adapter = New SqliteDataAdapter(New OleDbCommand(selectCommandText, selectConnection).ToSqlite())
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return adapter.Fill(dataSet, srcTable)
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
