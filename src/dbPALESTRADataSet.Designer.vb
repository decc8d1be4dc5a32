Imports System.Data.OleDb

''' <summary>
''' The typed DataSet of dbPALESTRA that Form1 binds to: the table TabClienti.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class dbPALESTRADataSet
    Inherits Global.System.Data.DataSet

    Public ReadOnly Property TabClienti As New TabClientiDataTable

    Public Sub New()
        Me.Tables.Add(Me.TabClienti)
    End Sub

    ''' <summary>
    ''' TabClienti's columns, in the order that Form1's grid and its RowEnter read them.
    ''' </summary>
    Partial Public Class TabClientiDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("TabClienti")
            Me.Columns.Add("idAzienda", GetType(Integer))
            Me.Columns.Add("Nome", GetType(String))
            Me.Columns.Add("Cognome", GetType(String))
            Me.Columns.Add("ArchiviaCome", GetType(String))
            Me.Columns.Add("DataDiNascita", GetType(Date))
        End Sub
    End Class
End Class

Namespace dbPALESTRADataSetTableAdapters

    ''' <summary>
    ''' Reads and writes TabClienti on My.Settings.dbPALESTRAConnectionString. Each query opens
    ''' and closes the connection.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TabClientiTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly connection As New OleDbConnection(My.Settings.dbPALESTRAConnectionString)

        Public Property ClearBeforeFill As Boolean = True

        Public Function Fill(ByVal dataTable As dbPALESTRADataSet.TabClientiDataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim adapter As New OleDbDataAdapter("SELECT idAzienda, Nome, Cognome, ArchiviaCome, DataDiNascita FROM TabClienti", Me.connection)
            Return adapter.Fill(dataTable)
        End Function

        Public Function Insert(ByVal Nome As String, ByVal Cognome As String, ByVal ArchiviaCome As String, ByVal DataDiNascita As Date) As Integer
            Return Me.Execute("INSERT INTO TabClienti (Nome, Cognome, ArchiviaCome, DataDiNascita) VALUES (?, ?, ?, ?)", Nome, Cognome, ArchiviaCome, DataDiNascita)
        End Function

        Public Function UpdateQuery(ByVal Nome As String, ByVal Cognome As String, ByVal ArchiviaCome As String, ByVal DataDiNascita As Date, ByVal idAzienda As Integer) As Integer
            Return Me.Execute("UPDATE TabClienti SET Nome = ?, Cognome = ?, ArchiviaCome = ?, DataDiNascita = ? WHERE (idAzienda = ?)", Nome, Cognome, ArchiviaCome, DataDiNascita, idAzienda)
        End Function

        Public Function DeleteQuery(ByVal idAzienda As Integer) As Integer
            Return Me.Execute("DELETE FROM TabClienti WHERE (idAzienda = ?)", idAzienda)
        End Function

        ''' <summary>
        ''' Runs sql with values bound by position, in the order of its placeholders.
        ''' </summary>
        Private Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            Dim command As New OleDbCommand(sql, Me.connection)
            For Each value As Object In values
                command.Parameters.AddWithValue("?", value)
            Next
            Me.connection.Open()
            Try
                Return command.ExecuteNonQuery()
            Finally
                Me.connection.Close()
            End Try
        End Function
    End Class
End Namespace
