<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Filtro_articoli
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TxtMagazzinoPrincipale = New System.Windows.Forms.TextBox()
        Me.TxtFornitorePrincipale = New System.Windows.Forms.TextBox()
        Me.TxtMarca = New System.Windows.Forms.TextBox()
        Me.TxtTipologia = New System.Windows.Forms.TextBox()
        Me.TxtDescrizione = New System.Windows.Forms.TextBox()
        Me.TxtCodice = New System.Windows.Forms.TextBox()
        Me.TxtCodiceABarre = New System.Windows.Forms.TextBox()
        Dim Label14 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label15 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label16 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label17 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label18 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label19 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label20 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(7, 165)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(61, 13)
        Label14.TabIndex = 29
        Label14.Text = "Magazzino:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(7, 139)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(51, 13)
        Label15.TabIndex = 28
        Label15.Text = "Fornitore:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(7, 113)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(40, 13)
        Label16.TabIndex = 27
        Label16.Text = "Marca:"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(7, 87)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(53, 13)
        Label17.TabIndex = 26
        Label17.Text = "Tipologia:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(7, 61)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(65, 13)
        Label18.TabIndex = 25
        Label18.Text = "Descrizione:"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(7, 9)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(43, 13)
        Label19.TabIndex = 23
        Label19.Text = "Codice:"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(7, 35)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(79, 13)
        Label20.TabIndex = 18
        Label20.Text = "Codice a barre:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(0, -21)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(366, 260)
        Me.TabControl1.TabIndex = 17
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Label14)
        Me.TabPage1.Controls.Add(Me.TxtMagazzinoPrincipale)
        Me.TabPage1.Controls.Add(Label15)
        Me.TabPage1.Controls.Add(Me.TxtFornitorePrincipale)
        Me.TabPage1.Controls.Add(Label16)
        Me.TabPage1.Controls.Add(Me.TxtMarca)
        Me.TabPage1.Controls.Add(Label17)
        Me.TabPage1.Controls.Add(Me.TxtTipologia)
        Me.TabPage1.Controls.Add(Label18)
        Me.TabPage1.Controls.Add(Me.TxtDescrizione)
        Me.TabPage1.Controls.Add(Label19)
        Me.TabPage1.Controls.Add(Me.TxtCodice)
        Me.TabPage1.Controls.Add(Label20)
        Me.TabPage1.Controls.Add(Me.TxtCodiceABarre)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(358, 234)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button5.Location = New System.Drawing.Point(257, 197)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "Annulla"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button6.Location = New System.Drawing.Point(176, 197)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Applica"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TxtMagazzinoPrincipale
        '
        Me.TxtMagazzinoPrincipale.Location = New System.Drawing.Point(122, 162)
        Me.TxtMagazzinoPrincipale.Name = "TxtMagazzinoPrincipale"
        Me.TxtMagazzinoPrincipale.Size = New System.Drawing.Size(210, 20)
        Me.TxtMagazzinoPrincipale.TabIndex = 6
        '
        'TxtFornitorePrincipale
        '
        Me.TxtFornitorePrincipale.Location = New System.Drawing.Point(122, 136)
        Me.TxtFornitorePrincipale.Name = "TxtFornitorePrincipale"
        Me.TxtFornitorePrincipale.Size = New System.Drawing.Size(180, 20)
        Me.TxtFornitorePrincipale.TabIndex = 5
        '
        'TxtMarca
        '
        Me.TxtMarca.Location = New System.Drawing.Point(122, 110)
        Me.TxtMarca.Name = "TxtMarca"
        Me.TxtMarca.Size = New System.Drawing.Size(180, 20)
        Me.TxtMarca.TabIndex = 4
        '
        'TxtTipologia
        '
        Me.TxtTipologia.Location = New System.Drawing.Point(122, 84)
        Me.TxtTipologia.Name = "TxtTipologia"
        Me.TxtTipologia.Size = New System.Drawing.Size(166, 20)
        Me.TxtTipologia.TabIndex = 3
        '
        'TxtDescrizione
        '
        Me.TxtDescrizione.Location = New System.Drawing.Point(122, 58)
        Me.TxtDescrizione.Name = "TxtDescrizione"
        Me.TxtDescrizione.Size = New System.Drawing.Size(180, 20)
        Me.TxtDescrizione.TabIndex = 2
        '
        'TxtCodice
        '
        Me.TxtCodice.Location = New System.Drawing.Point(122, 6)
        Me.TxtCodice.Name = "TxtCodice"
        Me.TxtCodice.Size = New System.Drawing.Size(61, 20)
        Me.TxtCodice.TabIndex = 0
        '
        'TxtCodiceABarre
        '
        Me.TxtCodiceABarre.Location = New System.Drawing.Point(122, 32)
        Me.TxtCodiceABarre.Name = "TxtCodiceABarre"
        Me.TxtCodiceABarre.Size = New System.Drawing.Size(229, 20)
        Me.TxtCodiceABarre.TabIndex = 1
        '
        'Filtro_articoli
        '
        Me.AcceptButton = Me.Button6
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button5
        Me.ClientSize = New System.Drawing.Size(364, 238)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Filtro_articoli"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filtro di ricerca"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TxtMagazzinoPrincipale As System.Windows.Forms.TextBox
    Friend WithEvents TxtFornitorePrincipale As System.Windows.Forms.TextBox
    Friend WithEvents TxtMarca As System.Windows.Forms.TextBox
    Friend WithEvents TxtTipologia As System.Windows.Forms.TextBox
    Friend WithEvents TxtDescrizione As System.Windows.Forms.TextBox
    Friend WithEvents TxtCodice As System.Windows.Forms.TextBox
    Friend WithEvents TxtCodiceABarre As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
End Class
