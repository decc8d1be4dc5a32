Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite
Imports Palestra.dbPALESTRADataSetTableAdapters

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a database of the test's own, and the dialogs that a click opens.
''' </summary>
Module Registers

    ''' <summary>
    ''' Points |DataDirectory| at the tests' own folder and deletes the database there, so that the forms
    ''' made after this make a new one, and adds the given clients to it.
    ''' </summary>
    Sub NewDatabase(ParamArray clients() As String)
        Dim folder As String = Directory.CreateDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")).FullName
        File.Delete(Path.Combine(folder, "dbPALESTRA.mdb"))
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        For Each client As String In clients
            Dim fields() As String = client.Split(" "c)
            Call New TabClientiTableAdapter().Insert(fields(0), fields(1), fields(2), New Date(1980, 5, 17))
        Next
    End Sub

    ''' <summary>
    ''' Runs the SQL on the tests' database as another program would, and returns its connection
    ''' still open, so that a lock it takes holds until the connection is disposed.
    ''' </summary>
    Function Execute(ByVal sql As String) As IDisposable
        Dim connection As New SqliteConnection("Data Source=" & Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "dbPALESTRA.mdb"))
        connection.Open()
        Using command As New SqliteCommand(sql, connection)
            command.ExecuteNonQuery()
        End Using
        Return connection
    End Function

    ''' <summary>
    ''' The clients now in the database, each as "Nome Cognome ArchiviaCome".
    ''' </summary>
    Function Clients() As String()
        Dim dataSet As New dbPALESTRADataSet
        Call New TabClientiTableAdapter().Fill(dataSet.TabClienti)
        Return dataSet.TabClienti.Rows.Cast(Of DataRow).Select(Function(row) $"{row("Nome")} {row("Cognome")} {row("ArchiviaCome")}").ToArray()
    End Function

    ''' <summary>
    ''' Clicks the button and hands the modal dialogs that it opens, one after the other, to the
    ''' answers; returns the last dialog, or Nothing when none opened.
    ''' </summary>
    Function OnDialog(ByVal button As Control, ByVal ParamArray answers() As Action(Of Form)) As Form
        Dim dialog As Form = Nothing
        Dim answered As Integer = 0
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim shown As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso f IsNot dialog)
                                   If shown IsNot Nothing Then
                                       dialog = shown
                                       answered += 1
                                       If answered = answers.Length Then timer.Stop()
                                       answers(answered - 1)(dialog)
                                   End If
                               End Sub
        timer.Start()
        Try
            DirectCast(button, Button).PerformClick()
        Finally
            timer.Dispose()
        End Try
        Return dialog
    End Function

    ''' <summary>
    ''' Clicks the button and answers the message boxes it opens, in turn, with the buttons captioned
    ''' answers; returns the last one's message, or Nothing when none opened.
    ''' </summary>
    Function Reply(ByVal button As Control, ByVal ParamArray answers() As String) As String
        Dim box As Form = OnDialog(button, answers.Select(Function(answer) New Action(Of Form)(Sub(f) f.Controls.OfType(Of Button).First(Function(b) b.Text = answer).PerformClick())).ToArray())
        ' Mono's message box draws its text and keeps it in this field.
        Return If(box Is Nothing, Nothing, CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
    End Function

    ''' <summary>
    ''' Replies as Reply does, while another program holds the database locked against writes.
    ''' </summary>
    Function ReplyLocked(ByVal button As Control, ByVal ParamArray answers() As String) As String
        Using Execute("BEGIN IMMEDIATE")
            Return Reply(button, answers)
        End Using
    End Function
End Module
