''' <summary>
''' The jobs of the two registers, Form1 (Automatico) and Form2 (Manuale), each shown on a
''' database of the test's own and driven through its own buttons and grid.
''' </summary>
Public Class RegisterTests

    ''' <summary>
    ''' Shows the register on a new database that holds the given clients.
    ''' </summary>
    Private Shared Function Show(ByVal register As Type, ByVal ParamArray clients() As String) As Form
        ' The database is deleted and DataDirectory is set before the form is made, so the form's
        ' connection builds a fresh one from the schema. The clients are added with the fixed
        ' birth date that the listing test checks.
        NewDatabase(clients)
        ' Activator.CreateInstance calls the form type's parameterless constructor, so one theory
        ' runs over both Form1 and Form2.
        Dim form As Form = DirectCast(Activator.CreateInstance(register), Form)
        form.Show()
        Return form
    End Function

    Private Shared Function Grid(ByVal form As Form) As DataGridView
        Return DirectCast(form.Controls("TabClientiDataGridView"), DataGridView)
    End Function

    ''' <summary>
    ''' Joins the three text boxes with single spaces, in the same shape that Clients returns. A
    ''' cleared form therefore reads as two spaces.
    ''' </summary>
    Private Shared Function Fields(ByVal form As Form) As String
        Return $"{form.Controls("txtNome").Text} {form.Controls("txtCognome").Text} {form.Controls("txtArchiviaCome").Text}"
    End Function

    Private Shared Sub SetFields(ByVal form As Form, ByVal client As String)
        ' Splitting on single spaces turns "Luigi  VERDI" into "Luigi", "" and "VERDI", which
        ' leaves Cognome empty. A value with fewer than three words makes values(2) go out of
        ' range.
        Dim values() As String = client.Split(" "c)
        form.Controls("txtNome").Text = values(0)
        form.Controls("txtCognome").Text = values(1)
        form.Controls("txtArchiviaCome").Text = values(2)
    End Sub

    Private Shared Sub Click(ByVal form As Form, ByVal button As String)
        ' No timer answers dialogs here, so this is only used for clicks that the test expects to
        ' open none.
        DirectCast(form.Controls(button), Button).PerformClick()
    End Sub

    <Theory, InlineData(GetType(Form1)), InlineData(GetType(Form2))>
    Public Sub ListsTheClientsAndEnteringARowShowsIt(ByVal register As Type)
        Using form As Form = Show(register, "Mario Rossi ROSSI", "Anna Bianchi BIANCHI")
            ' Of the grid's five columns, only the middle three are expected to be visible.
            Assert.Equal({False, True, True, True, False}, Grid(form).Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Visible))
            Assert.Equal("Mario Rossi ROSSI", Fields(form))
            ' The indexer takes column then row, so (1, 1) is a cell in the second client's row.
            ' Entering it must refill the fields from that row.
            Grid(form).CurrentCell = Grid(form)(1, 1)
            Assert.Equal("Anna Bianchi BIANCHI", Fields(form))
            Assert.Equal(New Date(1980, 5, 17), DirectCast(form.Controls("dtpDataDiNascita"), DateTimePicker).Value)
            Assert.Equal("Azienda: 2", DirectCast(form.Controls("StatusStrip1"), StatusStrip).Items(0).Text)
        End Using
    End Sub

    <Theory, InlineData(GetType(Form1), "Inserito"), InlineData(GetType(Form2), "Record inserito")>
    Public Sub NuovoThenSalvaInsertsTheClient(ByVal register As Type, ByVal said As String)
        Using form As Form = Show(register, "Mario Rossi ROSSI")
            Click(form, "btnNEW")
            Assert.Equal("Annulla", form.Controls("btnNEW").Text)
            Assert.Equal("  ", Fields(form))
            Assert.False(Grid(form).Enabled)
            SetFields(form, "Luigi Verdi VERDI")
            ' While another connection holds BEGIN IMMEDIATE, the one-second timeout makes the
            ' insert fail with a message naming the lock. The form must stay in insert mode so
            ' that the next Salva can succeed.
            Assert.Contains("locked", ReplyLocked(form.Controls("btnSAVE"), "OK"))
            Assert.Equal("Annulla", form.Controls("btnNEW").Text)
            Assert.False(Grid(form).Enabled)
            Assert.Equal(said, Reply(form.Controls("btnSAVE"), "OK"))
            Assert.Equal({"Mario Rossi ROSSI", "Luigi Verdi VERDI"}, Clients())
            ' Column 2 of the second row holds the new Cognome, so the grid must have been
            ' refilled after the insert.
            Assert.Equal("Verdi", Grid(form)(2, 1).Value)
            Assert.Equal("Nuovo", form.Controls("btnNEW").Text)
            ' Every selected cell must lie in the current row, so the selection follows the row
            ' that was entered.
            Assert.All(Grid(form).SelectedCells.Cast(Of DataGridViewCell), Sub(cell) Assert.Equal(Grid(form).CurrentRow.Index, cell.RowIndex))
        End Using
    End Sub

    <Theory, InlineData(GetType(Form1)), InlineData(GetType(Form2))>
    Public Sub SalvaRefusesAnEmptyFieldAndAnnullaCancels(ByVal register As Type)
        Using form As Form = Show(register, "Mario Rossi ROSSI")
            Click(form, "btnNEW")
            SetFields(form, "Luigi  VERDI")
            ' The empty Cognome is refused with a warning and shown in cyan. Nothing is inserted
            ' and Salva stays enabled for another try.
            Assert.Equal("Attenzione! Campi insufficenti", Reply(form.Controls("btnSAVE"), "OK"))
            Assert.Equal(Color.Cyan, form.Controls("txtCognome").BackColor)
            Assert.Equal({"Mario Rossi ROSSI"}, Clients())
            Assert.True(form.Controls("btnSAVE").Enabled)
            ' The same button now reads Annulla, and clicking it restores the entered client and
            ' the view mode.
            Click(form, "btnNEW")
            Assert.Equal("Nuovo", form.Controls("btnNEW").Text)
            Assert.Equal("Mario Rossi ROSSI", Fields(form))
            Assert.Equal(Color.White, form.Controls("txtCognome").BackColor)
            Assert.True(Grid(form).Enabled)
            Assert.False(form.Controls("btnSAVE").Enabled)
        End Using
    End Sub

    <Theory, InlineData(GetType(Form1)), InlineData(GetType(Form2))>
    Public Sub AggiornaUpdatesTheEnteredClient(ByVal register As Type)
        Using form As Form = Show(register, "Mario Rossi ROSSI", "Anna Bianchi BIANCHI")
            Grid(form).CurrentCell = Grid(form)(1, 1)
            SetFields(form, "Anna Verdi VERDI")
            Assert.Contains("locked", ReplyLocked(form.Controls("btnUPDATE"), "OK"))
            ' Without the lock the update goes through; its message is not checked.
            Reply(form.Controls("btnUPDATE"), "OK")
            Assert.Equal({"Mario Rossi ROSSI", "Anna Verdi VERDI"}, Clients())
            Assert.Equal("Verdi", Grid(form)(2, 1).Value)
        End Using
    End Sub

    <Theory, InlineData(GetType(Form1)), InlineData(GetType(Form2))>
    Public Sub AClientWithNoBirthDateIsListed(ByVal register As Type)
        NewDatabase("Mario Rossi ROSSI", "Anna Bianchi BIANCHI")
        ' The subquery picks the row with the highest idAzienda, which this test expects to be
        ' Anna's. No lock is needed, so the connection is disposed at once.
        Execute("UPDATE TabClienti SET DataDiNascita = NULL WHERE idAzienda = (SELECT MAX(idAzienda) FROM TabClienti)").Dispose()
        ' The form is made directly instead of through Show, which would make a new database and
        ' lose the NULL.
        Using form As Form = DirectCast(Activator.CreateInstance(register), Form)
            form.Show()
            Grid(form).CurrentCell = Grid(form)(1, 1)
            Assert.Equal("Anna Bianchi BIANCHI", Fields(form))
        End Using
    End Sub

    ''' <summary>
    ''' For Form2 no message box is expected to open, so Reply returns Nothing.
    ''' </summary>
    <Theory, InlineData(GetType(Form1), "Nessun record da aggiornare selezionato!"), InlineData(GetType(Form2), Nothing)>
    Public Sub AggiornaWithNoClientEnteredUpdatesNothing(ByVal register As Type, ByVal said As String)
        Using form As Form = Show(register)
            SetFields(form, "Anna Verdi VERDI")
            Assert.Equal(said, Reply(form.Controls("btnUPDATE"), "OK"))
            Assert.Empty(Clients())
        End Using
    End Sub

    <Theory, InlineData(GetType(Form1)), InlineData(GetType(Form2))>
    Public Sub EliminaDeletesTheEnteredClientOnYesOnly(ByVal register As Type)
        Using form As Form = Show(register, "Mario Rossi ROSSI", "Anna Bianchi BIANCHI")
            Grid(form).CurrentCell = Grid(form)(1, 1)
            ' Answering No must leave both clients in place.
            Assert.Equal("Sicuro di voler eliminare il record selezionato?", Reply(form.Controls("btnDEL"), "No"))
            Assert.Equal(2, Clients().Length)
            ' Yes under the lock lets the delete fail, and the second box reports it.
            Assert.Contains("locked", ReplyLocked(form.Controls("btnDEL"), "Yes", "OK"))
            Assert.Equal(2, Clients().Length)
            ' Two boxes follow in turn: the confirmation, then the result.
            Reply(form.Controls("btnDEL"), "Yes", "OK")
            Assert.Equal({"Mario Rossi ROSSI"}, Clients())
            Assert.Equal(1, Grid(form).RowCount)
        End Using
    End Sub
End Class
