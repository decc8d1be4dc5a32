' Maintains client records in the TabClienti table of an Access database, shown in a grid with
' edit fields beside it. Loading fills the grid, and entering a row copies its values into the
' fields and stores its key in idAzienda, which update and delete then use as their target.
' Insert, update and delete each open the one shared connection, run a parameterized command,
' close it and reload the grid. The New button toggles between entry mode, with the grid locked
' and the fields cleared, and cancel, which returns to the grid.
Imports System
Imports System.Data
Imports System.Data.OleDb

Public Class Form2
    ''' <summary>
    ''' Every operation opens and closes this one connection rather than keeping it open between
    ''' calls.
    ''' </summary>
    Dim dbConn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Password=;User ID=Admin;Data Source=|DataDirectory|\dbPALESTRA.mdb")
    Dim cmd As OleDbCommand
    ''' <summary>
    ''' Key of the row last entered in the grid; it stays zero until a row is entered, and update is
    ''' skipped while it is zero.
    ''' </summary>
    Dim idAzienda As Integer

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call loadTABLE()
    End Sub

    Private Sub loadTABLE()
        ' RowEnter reads the cells by index 0 to 4, so this column order must not change.
        Dim sql As String = "SELECT idAzienda, Nome, Cognome, ArchiviaCome, DataDiNascita FROM TabClienti"
        Dim da As New OleDbDataAdapter(sql, dbConn)
        Dim mydataset As New DataSet
        ' The adapter opens the connection itself when it is closed, which is why callers close it
        ' before reloading.
        da.Fill(mydataset, "Clienti")
        Me.TabClientiDataGridView.DataSource = mydataset.Tables("Clienti").DefaultView
        ' Hides the key column by index; the next line hides a column by name instead.
        TabClientiDataGridView.Columns(0).Visible() = False
        TabClientiDataGridView.Columns("DataDiNascita").Visible = False 'Oppure così
    End Sub

    Private Sub TabClientiDataGridView_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TabClientiDataGridView.RowEnter
        idAzienda = TabClientiDataGridView.Item(0, e.RowIndex).Value
        ToolStripStatusLabel1.Text = "Azienda: " & idAzienda
        txtNome.Text = TabClientiDataGridView.Item(1, e.RowIndex).Value    'Nome
        txtCognome.Text = TabClientiDataGridView.Item(2, e.RowIndex).Value 'Cognome
        txtArchiviaCome.Text = TabClientiDataGridView.Item(3, e.RowIndex).Value 'ArchiviaCome
        ' A missing birth date shows today, so saving the row afterwards writes today's date into
        ' it.
        dtpDataDiNascita.Value = If(IsDBNull(TabClientiDataGridView.Item(4, e.RowIndex).Value), Now, TabClientiDataGridView.Item(4, e.RowIndex).Value) 'Data Di Nascita, oggi se manca
        btnUPDATE.Enabled() = True
    End Sub

#Region "Save Record"
    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' A refused or failed save stays in entry, so the input can be saved again.
        If Not insertRECORD() Then Exit Sub
        ' After a successful insert the form returns to browsing, as the cancel branch of btnNEW
        ' does, but the field colours are not reset here.
        btnSAVE.Enabled() = False
        btnUPDATE.Enabled() = True
        TabClientiDataGridView.Enabled() = True
        btnNEW.Text = "Nuovo"
    End Sub

    ''' <summary>
    ''' Returns whether the record was saved.
    ''' </summary>
    Public Function insertRECORD() As Boolean
        Dim c As Control 'Uso un componente generico chiamato c
        ' Only TextBoxes placed directly on the form are checked; the first empty one is
        ' highlighted and focused, and the check stops there, while earlier filled boxes are
        ' turned back to white.
        For Each c In Me.Controls 'Per ogni Controllo nella Form corrente
            If TypeOf c Is TextBox Then
                If c.Text = "" Then
                    MsgBox("Attenzione! Campi insufficenti") 'Messaggio da visualizzare
                    c.BackColor = Color.Cyan 'Cambio sfondo
                    c.Focus() 'Mette il focus sul campo da modificare
                    Return False 'Interrompe la procedura
                Else
                    c.BackColor = Color.White 'Cambio sfondo
                End If
            End If
        Next

        Try
            dbConn.Open()
            ' OleDb binds parameters by position, not by name, so the Add calls must follow the
            ' placeholder order in the SQL.
            cmd = New OleDbCommand("INSERT INTO TabClienti (Nome, Cognome, ArchiviaCome, DataDiNascita) VALUES (@Nome, @Cognome, @ArchiviaCome, @DataDiNascita)", dbConn)
            cmd.Parameters.Add("@Nome", OleDbType.Char).Value = txtNome.Text
            cmd.Parameters.Add("@Cognome", OleDbType.Char).Value = txtCognome.Text
            cmd.Parameters.Add("@ArchiviaCome", OleDbType.Char).Value = txtArchiviaCome.Text
            cmd.Parameters.Add("@DataDiNascita", OleDbType.Date).Value = dtpDataDiNascita.Value
            cmd.ExecuteNonQuery()
            ' Closed before loadTABLE so the adapter finds it closed; closing it again in Finally
            ' has no effect on a closed connection.
            dbConn.Close()
            MsgBox("Record inserito")
            Call loadTABLE()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            dbConn.Close()
        End Try
    End Function
#End Region

#Region "Delete Record"
    ''' <summary>
    ''' There is no Try here: btnDEL_Click catches the failures and closes the connection.
    ''' </summary>
    Private Sub deleteRECORD()
        dbConn.Open()
        cmd = New OleDbCommand("DELETE FROM TabClienti WHERE (idAzienda = @idAzienda)", dbConn) 'Inserire qui idAzienda
        ' Deletes the row last entered in the grid, whatever is now typed in the fields.
        cmd.Parameters.Add("@idAzienda", OleDbType.Integer).Value = idAzienda
        cmd.ExecuteNonQuery()
        dbConn.Close()
    End Sub

    Private Sub btnDEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDEL.Click
        Dim msg As String = "Sicuro di voler eliminare il record selezionato?"
        Dim tit As String = "Elimina"
        Dim btn As MessageBoxButtons = MessageBoxButtons.YesNo
        Dim action As DialogResult = MessageBox.Show(msg, tit, btn)
        ' Only an explicit Yes deletes; No leaves the record and the grid untouched.
        If action = DialogResult.Yes Then
            Try
                deleteRECORD()
                Call loadTABLE()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                dbConn.Close()
            End Try
        End If
    End Sub
#End Region

#Region "Update Record"
    Private Sub btnUPDATE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUPDATE.Click
        ' Zero means no row has been entered yet, so there is no record to update.
        If idAzienda > 0 Then
            updateRECORD()
        End If
    End Sub

    Private Sub updateRECORD()
        Try
            dbConn.Open()
            cmd = New OleDbCommand("UPDATE TabClienti SET Nome = @Nome, Cognome = @Cognome, ArchiviaCome = @ArchiviaCome, DataDiNascita = @DataDiNascita WHERE (idAzienda = @idAzienda)", dbConn)
            cmd.Parameters.Add("@Nome", OleDbType.Char).Value = txtNome.Text
            cmd.Parameters.Add("@Cognome", OleDbType.Char).Value = txtCognome.Text
            cmd.Parameters.Add("@ArchiviaCome", OleDbType.Char).Value = txtArchiviaCome.Text
            cmd.Parameters.Add("@DataDiNascita", OleDbType.Date).Value = dtpDataDiNascita.Value
            ' Added last because the key placeholder comes last in the SQL, after the SET values.
            cmd.Parameters.Add("@idAzienda", OleDbType.Integer).Value = idAzienda
            cmd.ExecuteNonQuery()
            dbConn.Close()
            Call loadTABLE()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            dbConn.Close()
        End Try
    End Sub
#End Region

#Region "Nuovo..."
    Private Sub btnNEW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNEW.Click
        ' The button text serves as the mode flag: "Nuovo" means browsing, "Annulla" means a new
        ' record is being typed.
        If btnNEW.Text = "Nuovo" Then
            btnSAVE.Enabled = True
            btnUPDATE.Enabled = False
            ' Locking the grid keeps RowEnter from overwriting the fields while a new record is
            ' typed.
            TabClientiDataGridView.Enabled() = False

            txtNome.Text = ""
            txtCognome.Text = ""
            txtArchiviaCome.Text = ""
            dtpDataDiNascita.Value = Now

            btnNEW.Text = "Annulla"
        Else
            ' Clears any highlight left by a failed insert.
            txtNome.BackColor = Color.White
            txtCognome.BackColor = Color.White
            txtArchiviaCome.BackColor = Color.White

            btnSAVE.Enabled = False
            TabClientiDataGridView.Enabled() = True
            TabClientiDataGridView.Refresh()
            ' With an empty grid the fields stay blank from the entry mode.
            If TabClientiDataGridView.Rows.Count > 0 Then
                ' Leaving the current row first makes the grid enter row 0 even when it was already
                ' current, so RowEnter refills the fields.
                TabClientiDataGridView.CurrentCell = Nothing
                TabClientiDataGridView.CurrentCell = TabClientiDataGridView.Rows(0).Cells(1)
            End If

            btnNEW.Text = "Nuovo"
        End If
    End Sub
#End Region

End Class
