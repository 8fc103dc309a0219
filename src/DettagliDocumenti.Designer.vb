<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DettagliDocumenti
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
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim DimLabel1 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.LblPromozione = New System.Windows.Forms.CheckBox
        Me.TxtPrezzo = New System.Windows.Forms.TextBox
        Me.LblListino = New System.Windows.Forms.Label
        Me.TxtListino = New System.Windows.Forms.ComboBox
        Me.TxtSconto = New System.Windows.Forms.TextBox
        Me.TxtQuantita = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CmbIva = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtCodice = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.TxtIva = New System.Windows.Forms.TextBox
        Me.TxtImporto = New System.Windows.Forms.TextBox
        Me.TxtUM = New System.Windows.Forms.TextBox
        Me.TxtDescrizione = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Label17 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        DimLabel1 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(114, 77)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(27, 13)
        Label17.TabIndex = 36
        Label17.Text = "UM:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(114, 51)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(65, 13)
        Label18.TabIndex = 35
        Label18.Text = "Descrizione:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(114, 129)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(27, 13)
        Label3.TabIndex = 43
        Label3.Text = "IVA:"
        '
        'DimLabel1
        '
        DimLabel1.AutoSize = True
        DimLabel1.Location = New System.Drawing.Point(249, 260)
        DimLabel1.Name = "Label1"
        DimLabel1.Size = New System.Drawing.Size(15, 13)
        DimLabel1.TabIndex = 46
        DimLabel1.Text = "%"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(122, 260)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(44, 13)
        Label15.TabIndex = 45
        Label15.Text = "Sconto:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(122, 286)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(50, 13)
        Label16.TabIndex = 44
        Label16.Text = "Quantità:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(122, 220)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(42, 13)
        Label5.TabIndex = 50
        Label5.Text = "Prezzo:"
        AddHandler Label5.Click, AddressOf Me.Label5_Click
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(114, 22)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(43, 13)
        Label4.TabIndex = 47
        Label4.Text = "Codice:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(0, -21)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(435, 393)
        Me.TabControl1.TabIndex = 18
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CheckBox1)
        Me.TabPage1.Controls.Add(Me.LblPromozione)
        Me.TabPage1.Controls.Add(Label5)
        Me.TabPage1.Controls.Add(Me.TxtPrezzo)
        Me.TabPage1.Controls.Add(Me.LblListino)
        Me.TabPage1.Controls.Add(Me.TxtListino)
        Me.TabPage1.Controls.Add(DimLabel1)
        Me.TabPage1.Controls.Add(Label15)
        Me.TabPage1.Controls.Add(Me.TxtSconto)
        Me.TabPage1.Controls.Add(Label16)
        Me.TabPage1.Controls.Add(Me.TxtQuantita)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(427, 367)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'LblPromozione
        '
        Me.LblPromozione.AutoSize = True
        Me.LblPromozione.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblPromozione.Location = New System.Drawing.Point(125, 171)
        Me.LblPromozione.Name = "LblPromozione"
        Me.LblPromozione.Size = New System.Drawing.Size(129, 17)
        Me.LblPromozione.TabIndex = 52
        Me.LblPromozione.Text = "Articolo in promozione"
        Me.LblPromozione.UseVisualStyleBackColor = True
        '
        'TxtPrezzo
        '
        Me.TxtPrezzo.Location = New System.Drawing.Point(216, 217)
        Me.TxtPrezzo.Name = "TxtPrezzo"
        Me.TxtPrezzo.ReadOnly = True
        Me.TxtPrezzo.Size = New System.Drawing.Size(107, 20)
        Me.TxtPrezzo.TabIndex = 49
        Me.TxtPrezzo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblListino
        '
        Me.LblListino.AutoSize = True
        Me.LblListino.Location = New System.Drawing.Point(122, 193)
        Me.LblListino.Name = "LblListino"
        Me.LblListino.Size = New System.Drawing.Size(40, 13)
        Me.LblListino.TabIndex = 48
        Me.LblListino.Text = "Listino:"
        '
        'TxtListino
        '
        Me.TxtListino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TxtListino.FormattingEnabled = True
        Me.TxtListino.Location = New System.Drawing.Point(216, 190)
        Me.TxtListino.Name = "TxtListino"
        Me.TxtListino.Size = New System.Drawing.Size(195, 21)
        Me.TxtListino.TabIndex = 47
        '
        'TxtSconto
        '
        Me.TxtSconto.Location = New System.Drawing.Point(216, 257)
        Me.TxtSconto.Name = "TxtSconto"
        Me.TxtSconto.Size = New System.Drawing.Size(33, 20)
        Me.TxtSconto.TabIndex = 43
        Me.TxtSconto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQuantita
        '
        Me.TxtQuantita.Location = New System.Drawing.Point(216, 283)
        Me.TxtQuantita.Name = "TxtQuantita"
        Me.TxtQuantita.Size = New System.Drawing.Size(27, 20)
        Me.TxtQuantita.TabIndex = 42
        Me.TxtQuantita.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CmbIva)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Me.TxtCodice)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.TxtIva)
        Me.GroupBox1.Controls.Add(Me.TxtImporto)
        Me.GroupBox1.Controls.Add(Label17)
        Me.GroupBox1.Controls.Add(Me.TxtUM)
        Me.GroupBox1.Controls.Add(Label18)
        Me.GroupBox1.Controls.Add(Me.TxtDescrizione)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(409, 154)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Articolo"
        '
        'CmbIva
        '
        Me.CmbIva.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbIva.FormattingEnabled = True
        Me.CmbIva.Location = New System.Drawing.Point(208, 126)
        Me.CmbIva.Name = "CmbIva"
        Me.CmbIva.Size = New System.Drawing.Size(195, 21)
        Me.CmbIva.TabIndex = 53
        Me.CmbIva.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(114, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Prezzo base:"
        '
        'TxtCodice
        '
        Me.TxtCodice.Location = New System.Drawing.Point(208, 19)
        Me.TxtCodice.Name = "TxtCodice"
        Me.TxtCodice.ReadOnly = True
        Me.TxtCodice.Size = New System.Drawing.Size(120, 20)
        Me.TxtCodice.TabIndex = 46
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(17, 48)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 45
        Me.Button2.Text = "Cerca..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TxtIva
        '
        Me.TxtIva.Location = New System.Drawing.Point(208, 126)
        Me.TxtIva.Name = "TxtIva"
        Me.TxtIva.ReadOnly = True
        Me.TxtIva.Size = New System.Drawing.Size(195, 20)
        Me.TxtIva.TabIndex = 42
        Me.TxtIva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtImporto
        '
        Me.TxtImporto.Location = New System.Drawing.Point(208, 103)
        Me.TxtImporto.Name = "TxtImporto"
        Me.TxtImporto.ReadOnly = True
        Me.TxtImporto.Size = New System.Drawing.Size(107, 20)
        Me.TxtImporto.TabIndex = 34
        Me.TxtImporto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtUM
        '
        Me.TxtUM.Location = New System.Drawing.Point(208, 77)
        Me.TxtUM.Name = "TxtUM"
        Me.TxtUM.ReadOnly = True
        Me.TxtUM.Size = New System.Drawing.Size(63, 20)
        Me.TxtUM.TabIndex = 31
        '
        'TxtDescrizione
        '
        Me.TxtDescrizione.Location = New System.Drawing.Point(208, 48)
        Me.TxtDescrizione.Name = "TxtDescrizione"
        Me.TxtDescrizione.ReadOnly = True
        Me.TxtDescrizione.Size = New System.Drawing.Size(195, 20)
        Me.TxtDescrizione.TabIndex = 30
        '
        'Button5
        '
        Me.Button5.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button5.Location = New System.Drawing.Point(336, 332)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "Annulla"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button6.Location = New System.Drawing.Point(255, 332)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "OK"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(329, 215)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(57, 23)
        Me.CheckBox1.TabIndex = 53
        Me.CheckBox1.Text = "Modifica"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'DettagliDocumenti
        '
        Me.AcceptButton = Me.Button6
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button5
        Me.ClientSize = New System.Drawing.Size(433, 370)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DettagliDocumenti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dettagli documenti"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtImporto As System.Windows.Forms.TextBox
    Friend WithEvents TxtUM As System.Windows.Forms.TextBox
    Friend WithEvents TxtDescrizione As System.Windows.Forms.TextBox
    Friend WithEvents TxtIva As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TxtSconto As System.Windows.Forms.TextBox
    Friend WithEvents TxtQuantita As System.Windows.Forms.TextBox
    Friend WithEvents LblListino As System.Windows.Forms.Label
    Friend WithEvents TxtListino As System.Windows.Forms.ComboBox
    Friend WithEvents TxtPrezzo As System.Windows.Forms.TextBox
    Friend WithEvents TxtCodice As System.Windows.Forms.TextBox
    Friend WithEvents LblPromozione As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CmbIva As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
