<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NomeLabel As System.Windows.Forms.Label
        Dim CognomeLabel As System.Windows.Forms.Label
        Dim ArchiviaComeLabel As System.Windows.Forms.Label
        Dim DataDiNascitaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabClientiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbPALESTRADataSet = New Palestra.dbPALESTRADataSet()
        Me.TabClientiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnNEW = New System.Windows.Forms.Button()
        Me.btnSAVE = New System.Windows.Forms.Button()
        Me.btnUPDATE = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnDEL = New System.Windows.Forms.Button()
        Me.TabClientiTableAdapter = New Palestra.dbPALESTRADataSetTableAdapters.TabClientiTableAdapter()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.TabClientiBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TabClientiBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.txtNome = New System.Windows.Forms.TextBox()
        Me.txtCognome = New System.Windows.Forms.TextBox()
        Me.txtArchiviaCome = New System.Windows.Forms.TextBox()
        Me.dtpDataDiNascita = New System.Windows.Forms.DateTimePicker()
        NomeLabel = New System.Windows.Forms.Label()
        CognomeLabel = New System.Windows.Forms.Label()
        ArchiviaComeLabel = New System.Windows.Forms.Label()
        DataDiNascitaLabel = New System.Windows.Forms.Label()
        CType(Me.TabClientiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbPALESTRADataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabClientiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.TabClientiBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabClientiBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'NomeLabel
        '
        NomeLabel.AutoSize = True
        NomeLabel.Location = New System.Drawing.Point(12, 229)
        NomeLabel.Name = "NomeLabel"
        NomeLabel.Size = New System.Drawing.Size(38, 13)
        NomeLabel.TabIndex = 2
        NomeLabel.Text = "Nome:"
        '
        'CognomeLabel
        '
        CognomeLabel.AutoSize = True
        CognomeLabel.Location = New System.Drawing.Point(12, 255)
        CognomeLabel.Name = "CognomeLabel"
        CognomeLabel.Size = New System.Drawing.Size(55, 13)
        CognomeLabel.TabIndex = 4
        CognomeLabel.Text = "Cognome:"
        '
        'ArchiviaComeLabel
        '
        ArchiviaComeLabel.AutoSize = True
        ArchiviaComeLabel.Location = New System.Drawing.Point(12, 281)
        ArchiviaComeLabel.Name = "ArchiviaComeLabel"
        ArchiviaComeLabel.Size = New System.Drawing.Size(78, 13)
        ArchiviaComeLabel.TabIndex = 6
        ArchiviaComeLabel.Text = "Archivia Come:"
        '
        'DataDiNascitaLabel
        '
        DataDiNascitaLabel.AutoSize = True
        DataDiNascitaLabel.Location = New System.Drawing.Point(12, 308)
        DataDiNascitaLabel.Name = "DataDiNascitaLabel"
        DataDiNascitaLabel.Size = New System.Drawing.Size(85, 13)
        DataDiNascitaLabel.TabIndex = 8
        DataDiNascitaLabel.Text = "Data Di Nascita:"
        '
        'TabClientiBindingSource
        '
        Me.TabClientiBindingSource.DataMember = "TabClienti"
        Me.TabClientiBindingSource.DataSource = Me.DbPALESTRADataSet
        '
        'DbPALESTRADataSet
        '
        Me.DbPALESTRADataSet.DataSetName = "dbPALESTRADataSet"
        Me.DbPALESTRADataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabClientiDataGridView
        '
        Me.TabClientiDataGridView.AllowUserToAddRows = False
        Me.TabClientiDataGridView.AllowUserToDeleteRows = False
        Me.TabClientiDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabClientiDataGridView.AutoGenerateColumns = False
        Me.TabClientiDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TabClientiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.TabClientiDataGridView.DataSource = Me.TabClientiBindingSource
        Me.TabClientiDataGridView.Location = New System.Drawing.Point(12, 28)
        Me.TabClientiDataGridView.MultiSelect = False
        Me.TabClientiDataGridView.Name = "TabClientiDataGridView"
        Me.TabClientiDataGridView.ReadOnly = True
        Me.TabClientiDataGridView.RowHeadersVisible = False
        Me.TabClientiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TabClientiDataGridView.Size = New System.Drawing.Size(568, 177)
        Me.TabClientiDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "idAzienda"
        Me.DataGridViewTextBoxColumn1.HeaderText = "idAzienda"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Nome"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Cognome"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Cognome"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ArchiviaCome"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ArchiviaCome"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DataDiNascita"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DataDiNascita"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'btnNEW
        '
        Me.btnNEW.Location = New System.Drawing.Point(137, 349)
        Me.btnNEW.Name = "btnNEW"
        Me.btnNEW.Size = New System.Drawing.Size(75, 23)
        Me.btnNEW.TabIndex = 10
        Me.btnNEW.Text = "Nuovo"
        Me.btnNEW.UseVisualStyleBackColor = True
        '
        'btnSAVE
        '
        Me.btnSAVE.Enabled = False
        Me.btnSAVE.Location = New System.Drawing.Point(218, 349)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(75, 23)
        Me.btnSAVE.TabIndex = 11
        Me.btnSAVE.Text = "Salva"
        Me.btnSAVE.UseVisualStyleBackColor = True
        '
        'btnUPDATE
        '
        Me.btnUPDATE.Location = New System.Drawing.Point(299, 349)
        Me.btnUPDATE.Name = "btnUPDATE"
        Me.btnUPDATE.Size = New System.Drawing.Size(75, 23)
        Me.btnUPDATE.TabIndex = 12
        Me.btnUPDATE.Text = "Aggiorna"
        Me.btnUPDATE.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 394)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(592, 22)
        Me.StatusStrip1.TabIndex = 14
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'btnDEL
        '
        Me.btnDEL.Location = New System.Drawing.Point(380, 349)
        Me.btnDEL.Name = "btnDEL"
        Me.btnDEL.Size = New System.Drawing.Size(75, 23)
        Me.btnDEL.TabIndex = 13
        Me.btnDEL.Text = "Elimina"
        Me.btnDEL.UseVisualStyleBackColor = True
        '
        'TabClientiTableAdapter
        '
        Me.TabClientiTableAdapter.ClearBeforeFill = True
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Sposta in prima posizione"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Sposta indietro"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posizione"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posizione corrente"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(34, 22)
        Me.BindingNavigatorCountItem.Text = "di {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Numero totale di elementi"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Sposta avanti"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Sposta in ultima posizione"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Aggiungi nuovo"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Elimina"
        '
        'TabClientiBindingNavigatorSaveItem
        '
        Me.TabClientiBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TabClientiBindingNavigatorSaveItem.Image = CType(resources.GetObject("TabClientiBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TabClientiBindingNavigatorSaveItem.Name = "TabClientiBindingNavigatorSaveItem"
        Me.TabClientiBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TabClientiBindingNavigatorSaveItem.Text = "Salva dati"
        '
        'TabClientiBindingNavigator
        '
        Me.TabClientiBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TabClientiBindingNavigator.BindingSource = Me.TabClientiBindingSource
        Me.TabClientiBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TabClientiBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TabClientiBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TabClientiBindingNavigatorSaveItem})
        Me.TabClientiBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TabClientiBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TabClientiBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TabClientiBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TabClientiBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TabClientiBindingNavigator.Name = "TabClientiBindingNavigator"
        Me.TabClientiBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TabClientiBindingNavigator.Size = New System.Drawing.Size(589, 25)
        Me.TabClientiBindingNavigator.TabIndex = 0
        Me.TabClientiBindingNavigator.Text = "BindingNavigator1"
        Me.TabClientiBindingNavigator.Visible = False
        '
        'txtNome
        '
        Me.txtNome.Location = New System.Drawing.Point(107, 226)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(200, 20)
        Me.txtNome.TabIndex = 3
        '
        'txtCognome
        '
        Me.txtCognome.Location = New System.Drawing.Point(107, 252)
        Me.txtCognome.Name = "txtCognome"
        Me.txtCognome.Size = New System.Drawing.Size(200, 20)
        Me.txtCognome.TabIndex = 5
        '
        'txtArchiviaCome
        '
        Me.txtArchiviaCome.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArchiviaCome.Location = New System.Drawing.Point(107, 278)
        Me.txtArchiviaCome.Name = "txtArchiviaCome"
        Me.txtArchiviaCome.Size = New System.Drawing.Size(200, 20)
        Me.txtArchiviaCome.TabIndex = 7
        '
        'dtpDataDiNascita
        '
        Me.dtpDataDiNascita.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDataDiNascita.Location = New System.Drawing.Point(107, 304)
        Me.dtpDataDiNascita.Name = "dtpDataDiNascita"
        Me.dtpDataDiNascita.Size = New System.Drawing.Size(100, 20)
        Me.dtpDataDiNascita.TabIndex = 9
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 416)
        Me.Controls.Add(Me.dtpDataDiNascita)
        Me.Controls.Add(Me.txtArchiviaCome)
        Me.Controls.Add(Me.txtCognome)
        Me.Controls.Add(Me.txtNome)
        Me.Controls.Add(Me.btnDEL)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnUPDATE)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.btnNEW)
        Me.Controls.Add(NomeLabel)
        Me.Controls.Add(CognomeLabel)
        Me.Controls.Add(ArchiviaComeLabel)
        Me.Controls.Add(DataDiNascitaLabel)
        Me.Controls.Add(Me.TabClientiDataGridView)
        Me.Controls.Add(Me.TabClientiBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.TabClientiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbPALESTRADataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabClientiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.TabClientiBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabClientiBindingNavigator.ResumeLayout(False)
        Me.TabClientiBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DbPALESTRADataSet As Palestra.dbPALESTRADataSet
    Friend WithEvents TabClientiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabClientiTableAdapter As Palestra.dbPALESTRADataSetTableAdapters.TabClientiTableAdapter
    Friend WithEvents TabClientiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnNEW As System.Windows.Forms.Button
    Friend WithEvents btnSAVE As System.Windows.Forms.Button
    Friend WithEvents btnUPDATE As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnDEL As System.Windows.Forms.Button
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabClientiBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabClientiBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents txtNome As System.Windows.Forms.TextBox
    Friend WithEvents txtCognome As System.Windows.Forms.TextBox
    Friend WithEvents txtArchiviaCome As System.Windows.Forms.TextBox
    Friend WithEvents dtpDataDiNascita As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
