<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RigaDocumenti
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
		Dim Label5 As System.Windows.Forms.Label
		Dim Label1 As System.Windows.Forms.Label
		Dim Label15 As System.Windows.Forms.Label
		Dim Label16 As System.Windows.Forms.Label
		Dim Label2 As System.Windows.Forms.Label
		Dim Label17 As System.Windows.Forms.Label
		Dim Label18 As System.Windows.Forms.Label
		Me.TabControl1 = New System.Windows.Forms.TabControl()
		Me.TabPage1 = New System.Windows.Forms.TabPage()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.TxtDescrizioneIva = New System.Windows.Forms.TextBox()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.TxtCodiceIva = New System.Windows.Forms.TextBox()
		Me.TxtAliquotaIva = New System.Windows.Forms.TextBox()
		Me.TxtUM = New System.Windows.Forms.TextBox()
		Me.TxtDescrizione = New System.Windows.Forms.TextBox()
		Me.CheckNote = New System.Windows.Forms.CheckBox()
		Me.TxtPrezzo = New System.Windows.Forms.TextBox()
		Me.TxtSconto = New System.Windows.Forms.TextBox()
		Me.TxtQuantita = New System.Windows.Forms.TextBox()
		Me.Button5 = New System.Windows.Forms.Button()
		Me.Button6 = New System.Windows.Forms.Button()
		Label5 = New System.Windows.Forms.Label()
		Label1 = New System.Windows.Forms.Label()
		Label15 = New System.Windows.Forms.Label()
		Label16 = New System.Windows.Forms.Label()
		Label2 = New System.Windows.Forms.Label()
		Label17 = New System.Windows.Forms.Label()
		Label18 = New System.Windows.Forms.Label()
		Me.TabControl1.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Label5
		'
		Label5.AutoSize = True
		Label5.Location = New System.Drawing.Point(14, 165)
		Label5.Name = "Label5"
		Label5.Size = New System.Drawing.Size(42, 13)
		Label5.TabIndex = 50
		Label5.Text = "Prezzo:"
		'
		'Label1
		'
		Label1.AutoSize = True
		Label1.Location = New System.Drawing.Point(142, 191)
		Label1.Name = "Label1"
		Label1.Size = New System.Drawing.Size(15, 13)
		Label1.TabIndex = 46
		Label1.Text = "%"
		'
		'Label15
		'
		Label15.AutoSize = True
		Label15.Location = New System.Drawing.Point(14, 191)
		Label15.Name = "Label15"
		Label15.Size = New System.Drawing.Size(44, 13)
		Label15.TabIndex = 45
		Label15.Text = "Sconto:"
		'
		'Label16
		'
		Label16.AutoSize = True
		Label16.Location = New System.Drawing.Point(14, 217)
		Label16.Name = "Label16"
		Label16.Size = New System.Drawing.Size(50, 13)
		Label16.TabIndex = 44
		Label16.Text = "Quantità:"
		AddHandler Label16.Click, AddressOf Me.Label16_Click
		'
		'Label2
		'
		Label2.AutoSize = True
		Label2.Location = New System.Drawing.Point(227, 22)
		Label2.Name = "Label2"
		Label2.Size = New System.Drawing.Size(15, 13)
		Label2.TabIndex = 58
		Label2.Text = "%"
		'
		'Label17
		'
		Label17.AutoSize = True
		Label17.Location = New System.Drawing.Point(14, 40)
		Label17.Name = "Label17"
		Label17.Size = New System.Drawing.Size(27, 13)
		Label17.TabIndex = 55
		Label17.Text = "UM:"
		'
		'Label18
		'
		Label18.AutoSize = True
		Label18.Location = New System.Drawing.Point(14, 14)
		Label18.Name = "Label18"
		Label18.Size = New System.Drawing.Size(65, 13)
		Label18.TabIndex = 54
		Label18.Text = "Descrizione:"
		'
		'TabControl1
		'
		Me.TabControl1.Controls.Add(Me.TabPage1)
		Me.TabControl1.Location = New System.Drawing.Point(-1, -21)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(426, 326)
		Me.TabControl1.TabIndex = 19
		Me.TabControl1.TabStop = False
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.GroupBox1)
		Me.TabPage1.Controls.Add(Label17)
		Me.TabPage1.Controls.Add(Me.TxtUM)
		Me.TabPage1.Controls.Add(Label18)
		Me.TabPage1.Controls.Add(Me.TxtDescrizione)
		Me.TabPage1.Controls.Add(Me.CheckNote)
		Me.TabPage1.Controls.Add(Label5)
		Me.TabPage1.Controls.Add(Me.TxtPrezzo)
		Me.TabPage1.Controls.Add(Label1)
		Me.TabPage1.Controls.Add(Label15)
		Me.TabPage1.Controls.Add(Me.TxtSconto)
		Me.TabPage1.Controls.Add(Label16)
		Me.TabPage1.Controls.Add(Me.TxtQuantita)
		Me.TabPage1.Controls.Add(Me.Button5)
		Me.TabPage1.Controls.Add(Me.Button6)
		Me.TabPage1.Location = New System.Drawing.Point(4, 22)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage1.Size = New System.Drawing.Size(418, 300)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "TabPage1"
		Me.TabPage1.UseVisualStyleBackColor = True
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.Label6)
		Me.GroupBox1.Controls.Add(Me.TxtDescrizioneIva)
		Me.GroupBox1.Controls.Add(Me.Label4)
		Me.GroupBox1.Controls.Add(Me.Label3)
		Me.GroupBox1.Controls.Add(Me.TxtCodiceIva)
		Me.GroupBox1.Controls.Add(Label2)
		Me.GroupBox1.Controls.Add(Me.TxtAliquotaIva)
		Me.GroupBox1.Location = New System.Drawing.Point(9, 69)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(282, 78)
		Me.GroupBox1.TabIndex = 2
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "IVA"
		'
		'Label6
		'
		Me.Label6.AutoSize = True
		Me.Label6.Location = New System.Drawing.Point(6, 48)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(60, 13)
		Me.Label6.TabIndex = 63
		Me.Label6.Text = "Commento:"
		'
		'TxtDescrizioneIva
		'
		Me.TxtDescrizioneIva.Location = New System.Drawing.Point(72, 45)
		Me.TxtDescrizioneIva.Name = "TxtDescrizioneIva"
		Me.TxtDescrizioneIva.Size = New System.Drawing.Size(183, 20)
		Me.TxtDescrizioneIva.TabIndex = 2
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Location = New System.Drawing.Point(140, 22)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(48, 13)
		Me.Label4.TabIndex = 61
		Me.Label4.Text = "Aliquota:"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(6, 22)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(43, 13)
		Me.Label3.TabIndex = 60
		Me.Label3.Text = "Codice:"
		'
		'TxtCodiceIva
		'
		Me.TxtCodiceIva.Location = New System.Drawing.Point(71, 19)
		Me.TxtCodiceIva.MaxLength = 2
		Me.TxtCodiceIva.Name = "TxtCodiceIva"
		Me.TxtCodiceIva.Size = New System.Drawing.Size(36, 20)
		Me.TxtCodiceIva.TabIndex = 0
		'
		'TxtAliquotaIva
		'
		Me.TxtAliquotaIva.Location = New System.Drawing.Point(194, 19)
		Me.TxtAliquotaIva.Name = "TxtAliquotaIva"
		Me.TxtAliquotaIva.Size = New System.Drawing.Size(33, 20)
		Me.TxtAliquotaIva.TabIndex = 1
		Me.TxtAliquotaIva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TxtUM
		'
		Me.TxtUM.Location = New System.Drawing.Point(108, 40)
		Me.TxtUM.Name = "TxtUM"
		Me.TxtUM.Size = New System.Drawing.Size(63, 20)
		Me.TxtUM.TabIndex = 1
		'
		'TxtDescrizione
		'
		Me.TxtDescrizione.Location = New System.Drawing.Point(108, 11)
		Me.TxtDescrizione.MaxLength = 255
		Me.TxtDescrizione.Name = "TxtDescrizione"
		Me.TxtDescrizione.Size = New System.Drawing.Size(299, 20)
		Me.TxtDescrizione.TabIndex = 0
		'
		'CheckNote
		'
		Me.CheckNote.AutoSize = True
		Me.CheckNote.Location = New System.Drawing.Point(17, 270)
		Me.CheckNote.Name = "CheckNote"
		Me.CheckNote.Size = New System.Drawing.Size(49, 17)
		Me.CheckNote.TabIndex = 6
		Me.CheckNote.Text = "Nota"
		Me.CheckNote.UseVisualStyleBackColor = True
		'
		'TxtPrezzo
		'
		Me.TxtPrezzo.Location = New System.Drawing.Point(108, 162)
		Me.TxtPrezzo.Name = "TxtPrezzo"
		Me.TxtPrezzo.Size = New System.Drawing.Size(107, 20)
		Me.TxtPrezzo.TabIndex = 3
		Me.TxtPrezzo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TxtSconto
		'
		Me.TxtSconto.Location = New System.Drawing.Point(108, 188)
		Me.TxtSconto.Name = "TxtSconto"
		Me.TxtSconto.Size = New System.Drawing.Size(33, 20)
		Me.TxtSconto.TabIndex = 4
		Me.TxtSconto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TxtQuantita
		'
		Me.TxtQuantita.Location = New System.Drawing.Point(108, 214)
		Me.TxtQuantita.Name = "TxtQuantita"
		Me.TxtQuantita.Size = New System.Drawing.Size(49, 20)
		Me.TxtQuantita.TabIndex = 5
		Me.TxtQuantita.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Button5
		'
		Me.Button5.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.Button5.Location = New System.Drawing.Point(332, 266)
		Me.Button5.Name = "Button5"
		Me.Button5.Size = New System.Drawing.Size(75, 23)
		Me.Button5.TabIndex = 8
		Me.Button5.Text = "Annulla"
		Me.Button5.UseVisualStyleBackColor = True
		'
		'Button6
		'
		Me.Button6.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.Button6.Location = New System.Drawing.Point(251, 266)
		Me.Button6.Name = "Button6"
		Me.Button6.Size = New System.Drawing.Size(75, 23)
		Me.Button6.TabIndex = 7
		Me.Button6.Text = "OK"
		Me.Button6.UseVisualStyleBackColor = True
		'
		'RigaDocumenti
		'
		Me.AcceptButton = Me.Button6
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.Button5
		Me.ClientSize = New System.Drawing.Size(422, 303)
		Me.Controls.Add(Me.TabControl1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "RigaDocumenti"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Riga documenti"
		Me.TabControl1.ResumeLayout(False)
		Me.TabPage1.ResumeLayout(False)
		Me.TabPage1.PerformLayout()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents TxtAliquotaIva As System.Windows.Forms.TextBox
	Friend WithEvents TxtUM As System.Windows.Forms.TextBox
	Friend WithEvents TxtDescrizione As System.Windows.Forms.TextBox
	Friend WithEvents CheckNote As System.Windows.Forms.CheckBox
	Friend WithEvents TxtPrezzo As System.Windows.Forms.TextBox
	Friend WithEvents TxtSconto As System.Windows.Forms.TextBox
	Friend WithEvents TxtQuantita As System.Windows.Forms.TextBox
	Friend WithEvents Button5 As System.Windows.Forms.Button
	Friend WithEvents Button6 As System.Windows.Forms.Button
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents TxtCodiceIva As System.Windows.Forms.TextBox
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents TxtDescrizioneIva As System.Windows.Forms.TextBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
