<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiltroNC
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LblNome = New System.Windows.Forms.Label()
        Me.LblCognome = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.EMail = New System.Windows.Forms.TextBox()
        Me.Cellulare = New System.Windows.Forms.TextBox()
        Me.Telefono = New System.Windows.Forms.TextBox()
        Me.Cognome = New System.Windows.Forms.TextBox()
        Me.CodiceFiscale = New System.Windows.Forms.TextBox()
        Me.Codice = New System.Windows.Forms.TextBox()
        Me.Nome = New System.Windows.Forms.TextBox()
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(7, 165)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(38, 13)
        Label6.TabIndex = 29
        Label6.Text = "E-mail:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(7, 139)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(50, 13)
        Label5.TabIndex = 28
        Label5.Text = "Cellulare:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(7, 113)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(52, 13)
        Label4.TabIndex = 27
        Label4.Text = "Telefono:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(7, 87)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(76, 13)
        Label2.TabIndex = 25
        Label2.Text = "Codice fiscale:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(7, 9)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(43, 13)
        Label1.TabIndex = 23
        Label1.Text = "Codice:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(0, -21)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(366, 260)
        Me.TabControl1.TabIndex = 16
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LblNome)
        Me.TabPage1.Controls.Add(Me.LblCognome)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Label6)
        Me.TabPage1.Controls.Add(Me.EMail)
        Me.TabPage1.Controls.Add(Label5)
        Me.TabPage1.Controls.Add(Me.Cellulare)
        Me.TabPage1.Controls.Add(Label4)
        Me.TabPage1.Controls.Add(Me.Telefono)
        Me.TabPage1.Controls.Add(Me.Cognome)
        Me.TabPage1.Controls.Add(Label2)
        Me.TabPage1.Controls.Add(Me.CodiceFiscale)
        Me.TabPage1.Controls.Add(Label1)
        Me.TabPage1.Controls.Add(Me.Codice)
        Me.TabPage1.Controls.Add(Me.Nome)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(358, 234)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'LblNome
        '
        Me.LblNome.AutoSize = True
        Me.LblNome.Location = New System.Drawing.Point(7, 35)
        Me.LblNome.Name = "LblNome"
        Me.LblNome.Size = New System.Drawing.Size(38, 13)
        Me.LblNome.TabIndex = 31
        Me.LblNome.Text = "Nome:"
        '
        'LblCognome
        '
        Me.LblCognome.AutoSize = True
        Me.LblCognome.Location = New System.Drawing.Point(7, 61)
        Me.LblCognome.Name = "LblCognome"
        Me.LblCognome.Size = New System.Drawing.Size(55, 13)
        Me.LblCognome.TabIndex = 30
        Me.LblCognome.Text = "Cognome:"
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(257, 197)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Annulla"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(176, 197)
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
        'Cognome
        '
        Me.Cognome.Location = New System.Drawing.Point(99, 58)
        Me.Cognome.Name = "Cognome"
        Me.Cognome.Size = New System.Drawing.Size(189, 20)
        Me.Cognome.TabIndex = 2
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
        'FiltroNC
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(363, 237)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FiltroNC"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Filtro"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents EMail As System.Windows.Forms.TextBox
    Friend WithEvents Cellulare As System.Windows.Forms.TextBox
    Friend WithEvents Telefono As System.Windows.Forms.TextBox
    Friend WithEvents Cognome As System.Windows.Forms.TextBox
    Friend WithEvents CodiceFiscale As System.Windows.Forms.TextBox
    Friend WithEvents Codice As System.Windows.Forms.TextBox
    Friend WithEvents Nome As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LblCognome As System.Windows.Forms.Label
    Friend WithEvents LblNome As System.Windows.Forms.Label
End Class
