Public Class Form1

    ''' <summary>
    ''' Id of the grid row last entered; stays 0 until a row is entered, which update treats as no
    ''' selection.
    ''' </summary>
    Private idAzienda As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill replaces all rows, and the refilled grid raises RowEnter, which reloads
        ' the text boxes.
        Me.TabClientiTableAdapter.Fill(Me.DbPALESTRADataSet.TabClienti)

    End Sub
    '  PULSANTE NUOVO   FUNZIONE DEL TASTO NUOVO'
    '##########################################################################################
    Private Sub btnNEW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNEW.Click
        ' The caption doubles as the mode flag, so renaming "Nuovo" breaks the toggle.
        If btnNEW.Text = "Nuovo" Then ' cambio idendità al tasto (nuovo/annulla)
            btnSAVE.Enabled = True
            btnUPDATE.Enabled = False
            ' Disabled so that RowEnter cannot refill the cleared fields or change idAzienda
            ' during entry.
            TabClientiDataGridView.Enabled = False
            txtNome.Text = ""
            txtCognome.Text = ""
            txtArchiviaCome.Text = ""
            dtpDataDiNascita.Value = Now
            btnNEW.Text = "Annulla"
        Else 'fase annulla riabilitazione pulsanti e DataGrid
            ' Clears the cyan mark left by a failed save.
            txtNome.BackColor = Color.White
            txtCognome.BackColor = Color.White
            txtArchiviaCome.BackColor = Color.White
            btnSAVE.Enabled = False
            btnUPDATE.Enabled = True
            TabClientiDataGridView.Enabled = True
            TabClientiDataGridView.Refresh()
            If TabClientiDataGridView.RowCount > 0 Then
                ' Column 1 because column 0 is hidden. Leaving the current row first makes the grid
                ' enter row 0 even when it was already current, so RowEnter refills the fields.
                TabClientiDataGridView.CurrentCell = Nothing
                TabClientiDataGridView.CurrentCell = TabClientiDataGridView(1, 0) ' Cursore in prima riga
            End If
            btnNEW.Text = "Nuovo"
        End If

    End Sub

    Private Sub btnSAVE_Click(sender As System.Object, e As System.EventArgs) Handles btnSAVE.Click
        Dim nomeCampo As Control

        ' Only direct children of the form are visited, in Controls order, so ArchiviaCome is
        ' checked before Cognome and Nome; the date picker is never checked.
        For Each nomeCampo In Controls ' Questo codice consente di visitare tutti i controlli TextBox del form
            'Scoprire se il controllo in esame è un TextBox
            If TypeOf nomeCampo Is TextBox Then
                If nomeCampo.Text = "" Then
                    MsgBox("Attenzione! Campi insufficenti")
                    nomeCampo.BackColor = Color.Cyan
                    nomeCampo.Focus()
                    Exit Sub
                Else
                    nomeCampo.BackColor = Color.White
                End If
            End If
        Next
        ' se la condizione è verificata vuol dire che ho inserito almeno un valore nelle TextBox procediamo nell'inserimento
        Try
            ' INSERIMENTO
            Me.TabClientiTableAdapter.Insert(txtNome.Text, txtCognome.Text, txtArchiviaCome.Text, dtpDataDiNascita.Value)
            Me.TabClientiTableAdapter.Fill(Me.DbPALESTRADataSet.TabClienti)
            MsgBox("Inserito")
        Catch ex As Exception
            MsgBox("Errore non Previsto" & ex.Message, MsgBoxStyle.Critical)
            ' Entry goes on, so the input can be saved again.
            Exit Sub
        End Try

        btnSAVE.Enabled = False
        btnUPDATE.Enabled = True
        TabClientiDataGridView.Enabled = True
        TabClientiDataGridView.CurrentCell = TabClientiDataGridView(1, TabClientiDataGridView.RowCount - 1)
        btnNEW.Text = "Nuovo"
    End Sub
    ' PULSANTE AGGIORNARE
    Private Sub btnUPDATE_Click(sender As System.Object, e As System.EventArgs) Handles btnUPDATE.Click
        If idAzienda > 0 Then
            Try
                ' AGGIORNAMIENTO DATI TRAMITE QUERY SELEZIONANDO L'ID VEDI TABADAPTER
                ' (TABCLENTI_QUERYUPDATE(@NOME, @COGNOME, @ARCHIVIACOME, @DATADINASCITA, @ID))
                Me.TabClientiTableAdapter.UpdateQuery(txtNome.Text, txtCognome.Text, txtArchiviaCome.Text, dtpDataDiNascita.Value, idAzienda)
                ' RINFRESCO DEL DATAGRID
                Me.TabClientiTableAdapter.Fill(Me.DbPALESTRADataSet.TabClienti)
            Catch ex As Exception
                MsgBox("Errore non Previsto" & ex.Message, MsgBoxStyle.Critical)
            End Try
        Else
            MsgBox("Nessun record da aggiornare selezionato!", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub TabClientiDataGridView_RowEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TabClientiDataGridView.RowEnter
        ' Reads cells by index, so it depends on the designer column order: 0 idAzienda (hidden),
        ' 1 Nome, 2 Cognome, 3 ArchiviaCome, 4 DataDiNascita.
        idAzienda = CInt(TabClientiDataGridView(0, e.RowIndex).Value)
        ToolStripStatusLabel1.Text = "Azienda: " & idAzienda

        txtNome.Text = CStr(TabClientiDataGridView(1, e.RowIndex).Value)
        txtCognome.Text = CStr(TabClientiDataGridView(2, e.RowIndex).Value)
        txtArchiviaCome.Text = CStr(TabClientiDataGridView(3, e.RowIndex).Value)
        ' A row without a birth date shows today's, as Nuovo does.
        dtpDataDiNascita.Value = If(IsDBNull(TabClientiDataGridView(4, e.RowIndex).Value), Now, CDate(TabClientiDataGridView(4, e.RowIndex).Value))

    End Sub

    Private Sub btnDEL_Click(sender As System.Object, e As System.EventArgs) Handles btnDEL.Click
        Dim mess As String = "Sicuro di voler eliminare il record selezionato?"
        Dim titolo As String = "Elimina"
        Dim messa As MessageBoxButtons = MessageBoxButtons.YesNo
        Dim risposta As DialogResult = MessageBox.Show(mess, titolo, messa)
        If risposta = DialogResult.Yes Then
            ' Deletes the row last entered in the grid.
            Try
                Me.TabClientiTableAdapter.DeleteQuery(idAzienda)
                Me.TabClientiTableAdapter.Fill(Me.DbPALESTRADataSet.TabClienti)
            Catch ex As Exception
                MsgBox("Errore non Previsto" & ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub
End Class
