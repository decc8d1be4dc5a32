<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim NomeLabel As System.Windows.Forms.Label
        Dim CognomeLabel As System.Windows.Forms.Label
        Dim ArchiviaComeLabel As System.Windows.Forms.Label
        Dim DataDiNascitaLabel As System.Windows.Forms.Label
        Me.dtpDataDiNascita = New System.Windows.Forms.DateTimePicker
        Me.txtArchiviaCome = New System.Windows.Forms.TextBox
        Me.txtCognome = New System.Windows.Forms.TextBox
        Me.txtNome = New System.Windows.Forms.TextBox
        Me.btnDEL = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnUPDATE = New System.Windows.Forms.Button
        Me.btnSAVE = New System.Windows.Forms.Button
        Me.btnNEW = New System.Windows.Forms.Button
        Me.TabClientiDataGridView = New System.Windows.Forms.DataGridView
        NomeLabel = New System.Windows.Forms.Label
        CognomeLabel = New System.Windows.Forms.Label
        ArchiviaComeLabel = New System.Windows.Forms.Label
        DataDiNascitaLabel = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        CType(Me.TabClientiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NomeLabel
        '
        NomeLabel.AutoSize = True
        NomeLabel.Location = New System.Drawing.Point(12, 229)
        NomeLabel.Name = "NomeLabel"
        NomeLabel.Size = New System.Drawing.Size(38, 13)
        NomeLabel.TabIndex = 17
        NomeLabel.Text = "Nome:"
        '
        'CognomeLabel
        '
        CognomeLabel.AutoSize = True
        CognomeLabel.Location = New System.Drawing.Point(12, 255)
        CognomeLabel.Name = "CognomeLabel"
        CognomeLabel.Size = New System.Drawing.Size(55, 13)
        CognomeLabel.TabIndex = 19
        CognomeLabel.Text = "Cognome:"
        '
        'ArchiviaComeLabel
        '
        ArchiviaComeLabel.AutoSize = True
        ArchiviaComeLabel.Location = New System.Drawing.Point(12, 281)
        ArchiviaComeLabel.Name = "ArchiviaComeLabel"
        ArchiviaComeLabel.Size = New System.Drawing.Size(78, 13)
        ArchiviaComeLabel.TabIndex = 21
        ArchiviaComeLabel.Text = "Archivia Come:"
        '
        'DataDiNascitaLabel
        '
        DataDiNascitaLabel.AutoSize = True
        DataDiNascitaLabel.Location = New System.Drawing.Point(12, 308)
        DataDiNascitaLabel.Name = "DataDiNascitaLabel"
        DataDiNascitaLabel.Size = New System.Drawing.Size(85, 13)
        DataDiNascitaLabel.TabIndex = 23
        DataDiNascitaLabel.Text = "Data Di Nascita:"
        '
        'dtpDataDiNascita
        '
        Me.dtpDataDiNascita.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDataDiNascita.Location = New System.Drawing.Point(107, 304)
        Me.dtpDataDiNascita.Name = "dtpDataDiNascita"
        Me.dtpDataDiNascita.Size = New System.Drawing.Size(100, 20)
        Me.dtpDataDiNascita.TabIndex = 24
        '
        'txtArchiviaCome
        '
        Me.txtArchiviaCome.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArchiviaCome.Location = New System.Drawing.Point(107, 278)
        Me.txtArchiviaCome.Name = "txtArchiviaCome"
        Me.txtArchiviaCome.Size = New System.Drawing.Size(200, 20)
        Me.txtArchiviaCome.TabIndex = 22
        '
        'txtCognome
        '
        Me.txtCognome.Location = New System.Drawing.Point(107, 252)
        Me.txtCognome.Name = "txtCognome"
        Me.txtCognome.Size = New System.Drawing.Size(200, 20)
        Me.txtCognome.TabIndex = 20
        '
        'txtNome
        '
        Me.txtNome.Location = New System.Drawing.Point(107, 226)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(200, 20)
        Me.txtNome.TabIndex = 18
        '
        'btnDEL
        '
        Me.btnDEL.Location = New System.Drawing.Point(380, 349)
        Me.btnDEL.Name = "btnDEL"
        Me.btnDEL.Size = New System.Drawing.Size(75, 23)
        Me.btnDEL.TabIndex = 28
        Me.btnDEL.Text = "Elimina"
        Me.btnDEL.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 394)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(592, 22)
        Me.StatusStrip1.TabIndex = 29
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'btnUPDATE
        '
        Me.btnUPDATE.Location = New System.Drawing.Point(299, 349)
        Me.btnUPDATE.Name = "btnUPDATE"
        Me.btnUPDATE.Size = New System.Drawing.Size(75, 23)
        Me.btnUPDATE.TabIndex = 27
        Me.btnUPDATE.Text = "Aggiorna"
        Me.btnUPDATE.UseVisualStyleBackColor = True
        '
        'btnSAVE
        '
        Me.btnSAVE.Enabled = False
        Me.btnSAVE.Location = New System.Drawing.Point(218, 349)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(75, 23)
        Me.btnSAVE.TabIndex = 26
        Me.btnSAVE.Text = "Salva"
        Me.btnSAVE.UseVisualStyleBackColor = True
        '
        'btnNEW
        '
        Me.btnNEW.Location = New System.Drawing.Point(137, 349)
        Me.btnNEW.Name = "btnNEW"
        Me.btnNEW.Size = New System.Drawing.Size(75, 23)
        Me.btnNEW.TabIndex = 25
        Me.btnNEW.Text = "Nuovo"
        Me.btnNEW.UseVisualStyleBackColor = True
        '
        'TabClientiDataGridView
        '
        Me.TabClientiDataGridView.AllowUserToAddRows = False
        Me.TabClientiDataGridView.AllowUserToDeleteRows = False
        Me.TabClientiDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabClientiDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TabClientiDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.TabClientiDataGridView.MultiSelect = False
        Me.TabClientiDataGridView.Name = "TabClientiDataGridView"
        Me.TabClientiDataGridView.ReadOnly = True
        Me.TabClientiDataGridView.RowHeadersVisible = False
        Me.TabClientiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TabClientiDataGridView.Size = New System.Drawing.Size(568, 193)
        Me.TabClientiDataGridView.TabIndex = 16
        '
        'Form2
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
        Me.Controls.Add(NomeLabel)
        Me.Controls.Add(CognomeLabel)
        Me.Controls.Add(ArchiviaComeLabel)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.btnNEW)
        Me.Controls.Add(DataDiNascitaLabel)
        Me.Controls.Add(Me.TabClientiDataGridView)
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.TabClientiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtpDataDiNascita As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtArchiviaCome As System.Windows.Forms.TextBox
    Friend WithEvents txtCognome As System.Windows.Forms.TextBox
    Friend WithEvents txtNome As System.Windows.Forms.TextBox
    Friend WithEvents btnDEL As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnUPDATE As System.Windows.Forms.Button
    Friend WithEvents btnSAVE As System.Windows.Forms.Button
    Friend WithEvents btnNEW As System.Windows.Forms.Button
    Friend WithEvents TabClientiDataGridView As System.Windows.Forms.DataGridView
End Class
