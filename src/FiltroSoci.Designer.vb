<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiltroSoci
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
        Dim LabelEMail As System.Windows.Forms.Label
        Dim LabelCellulare As System.Windows.Forms.Label
        Dim LabelTelefono As System.Windows.Forms.Label
        Dim LabelCodiceFiscale As System.Windows.Forms.Label
        Dim LabelCodice As System.Windows.Forms.Label
        Dim Ragione_socialeLabel1 As System.Windows.Forms.Label
        Dim LabelCognome As System.Windows.Forms.Label
        Dim label2 As System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Cognome = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.EMail = New System.Windows.Forms.TextBox()
        Me.Cellulare = New System.Windows.Forms.TextBox()
        Me.Telefono = New System.Windows.Forms.TextBox()
        Me.CodiceFiscale = New System.Windows.Forms.TextBox()
        Me.Codice = New System.Windows.Forms.TextBox()
        Me.Nome = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        LabelEMail = New System.Windows.Forms.Label()
        LabelCellulare = New System.Windows.Forms.Label()
        LabelTelefono = New System.Windows.Forms.Label()
        LabelCodiceFiscale = New System.Windows.Forms.Label()
        LabelCodice = New System.Windows.Forms.Label()
        Ragione_socialeLabel1 = New System.Windows.Forms.Label()
        LabelCognome = New System.Windows.Forms.Label()
        label2 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelEMail
        '
        LabelEMail.AutoSize = True
        LabelEMail.Location = New System.Drawing.Point(7, 165)
        LabelEMail.Name = "Label6"
        LabelEMail.Size = New System.Drawing.Size(38, 13)
        LabelEMail.TabIndex = 29
        LabelEMail.Text = "E-mail:"
        '
        'LabelCellulare
        '
        LabelCellulare.AutoSize = True
        LabelCellulare.Location = New System.Drawing.Point(7, 139)
        LabelCellulare.Name = "Label5"
        LabelCellulare.Size = New System.Drawing.Size(50, 13)
        LabelCellulare.TabIndex = 28
        LabelCellulare.Text = "Cellulare:"
        '
        'LabelTelefono
        '
        LabelTelefono.AutoSize = True
        LabelTelefono.Location = New System.Drawing.Point(7, 113)
        LabelTelefono.Name = "Label4"
        LabelTelefono.Size = New System.Drawing.Size(52, 13)
        LabelTelefono.TabIndex = 27
        LabelTelefono.Text = "Telefono:"
        '
        'LabelCodiceFiscale
        '
        LabelCodiceFiscale.AutoSize = True
        LabelCodiceFiscale.Location = New System.Drawing.Point(7, 87)
        LabelCodiceFiscale.Name = "Label2"
        LabelCodiceFiscale.Size = New System.Drawing.Size(76, 13)
        LabelCodiceFiscale.TabIndex = 25
        LabelCodiceFiscale.Text = "Codice fiscale:"
        '
        'LabelCodice
        '
        LabelCodice.AutoSize = True
        LabelCodice.Location = New System.Drawing.Point(7, 9)
        LabelCodice.Name = "Label1"
        LabelCodice.Size = New System.Drawing.Size(43, 13)
        LabelCodice.TabIndex = 23
        LabelCodice.Text = "Codice:"
        '
        'Ragione_socialeLabel1
        '
        Ragione_socialeLabel1.AutoSize = True
        Ragione_socialeLabel1.Location = New System.Drawing.Point(7, 35)
        Ragione_socialeLabel1.Name = "Ragione_socialeLabel"
        Ragione_socialeLabel1.Size = New System.Drawing.Size(38, 13)
        Ragione_socialeLabel1.TabIndex = 18
        Ragione_socialeLabel1.Text = "Nome:"
        '
        'LabelCognome
        '
        LabelCognome.AutoSize = True
        LabelCognome.Location = New System.Drawing.Point(7, 61)
        LabelCognome.Name = "Label3"
        LabelCognome.Size = New System.Drawing.Size(55, 13)
        LabelCognome.TabIndex = 33
        LabelCognome.Text = "Cognome:"
        '
        'label2
        '
        label2.AutoSize = True
        label2.Location = New System.Drawing.Point(201, 204)
        label2.Name = "Label7"
        label2.Size = New System.Drawing.Size(32, 13)
        label2.TabIndex = 45
        label2.Text = "giorni"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(-3, -21)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(366, 296)
        Me.TabControl1.TabIndex = 17
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(label2)
        Me.TabPage1.Controls.Add(Me.NumericUpDown1)
        Me.TabPage1.Controls.Add(Me.CheckBox1)
        Me.TabPage1.Controls.Add(LabelCognome)
        Me.TabPage1.Controls.Add(Me.Cognome)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(LabelEMail)
        Me.TabPage1.Controls.Add(Me.EMail)
        Me.TabPage1.Controls.Add(LabelCellulare)
        Me.TabPage1.Controls.Add(Me.Cellulare)
        Me.TabPage1.Controls.Add(LabelTelefono)
        Me.TabPage1.Controls.Add(Me.Telefono)
        Me.TabPage1.Controls.Add(LabelCodiceFiscale)
        Me.TabPage1.Controls.Add(Me.CodiceFiscale)
        Me.TabPage1.Controls.Add(LabelCodice)
        Me.TabPage1.Controls.Add(Me.Codice)
        Me.TabPage1.Controls.Add(Ragione_socialeLabel1)
        Me.TabPage1.Controls.Add(Me.Nome)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(358, 270)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Cognome
        '
        Me.Cognome.Location = New System.Drawing.Point(99, 58)
        Me.Cognome.Name = "Cognome"
        Me.Cognome.Size = New System.Drawing.Size(252, 20)
        Me.Cognome.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(257, 231)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Annulla"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(176, 231)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Applica"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'EMail
        '
        Me.EMail.Location = New System.Drawing.Point(99, 162)
        Me.EMail.Name = "EMail"
        Me.EMail.Size = New System.Drawing.Size(233, 20)
        Me.EMail.TabIndex = 6
        '
        'Cellulare
        '
        Me.Cellulare.Location = New System.Drawing.Point(99, 136)
        Me.Cellulare.Name = "Cellulare"
        Me.Cellulare.Size = New System.Drawing.Size(203, 20)
        Me.Cellulare.TabIndex = 5
        '
        'Telefono
        '
        Me.Telefono.Location = New System.Drawing.Point(99, 110)
        Me.Telefono.Name = "Telefono"
        Me.Telefono.Size = New System.Drawing.Size(203, 20)
        Me.Telefono.TabIndex = 4
        '
        'CodiceFiscale
        '
        Me.CodiceFiscale.Location = New System.Drawing.Point(99, 84)
        Me.CodiceFiscale.Name = "CodiceFiscale"
        Me.CodiceFiscale.Size = New System.Drawing.Size(203, 20)
        Me.CodiceFiscale.TabIndex = 3
        '
        'Codice
        '
        Me.Codice.Location = New System.Drawing.Point(99, 6)
        Me.Codice.Name = "Codice"
        Me.Codice.Size = New System.Drawing.Size(84, 20)
        Me.Codice.TabIndex = 0
        '
        'Nome
        '
        Me.Nome.Location = New System.Drawing.Point(99, 32)
        Me.Nome.Name = "Nome"
        Me.Nome.Size = New System.Drawing.Size(252, 20)
        Me.Nome.TabIndex = 1
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(11, 203)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(141, 17)
        Me.CheckBox1.TabIndex = 42
        Me.CheckBox1.Text = "In scadenza nei prossimi"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Enabled = False
        Me.NumericUpDown1.Location = New System.Drawing.Point(158, 202)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown1.TabIndex = 44
        Me.NumericUpDown1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'FiltroSoci
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(356, 269)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FiltroSoci"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Filtro"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents EMail As System.Windows.Forms.TextBox
    Friend WithEvents Cellulare As System.Windows.Forms.TextBox
    Friend WithEvents Telefono As System.Windows.Forms.TextBox
    Friend WithEvents CodiceFiscale As System.Windows.Forms.TextBox
    Friend WithEvents Codice As System.Windows.Forms.TextBox
    Friend WithEvents Nome As System.Windows.Forms.TextBox
    Friend WithEvents Cognome As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown1 As NumericUpDown
End Class
