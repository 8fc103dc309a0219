<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class DettPrestazioniDocumento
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
        Dim Label10 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TxtPrezzo = New System.Windows.Forms.TextBox()
        Me.LblListino = New System.Windows.Forms.Label()
        Me.TxtListino = New System.Windows.Forms.ComboBox()
        Me.TxtSconto = New System.Windows.Forms.TextBox()
        Me.TxtQuantita = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtCodice = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TxtIva = New System.Windows.Forms.TextBox()
        Me.TxtImporto = New System.Windows.Forms.TextBox()
        Me.TxtDescrizione = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Label5 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(122, 190)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(42, 13)
        Label5.TabIndex = 50
        Label5.Text = "Prezzo:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(249, 230)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(15, 13)
        Label1.TabIndex = 46
        Label1.Text = "%"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(122, 230)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(44, 13)
        Label15.TabIndex = 45
        Label15.Text = "Sconto:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(122, 256)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(50, 13)
        Label16.TabIndex = 44
        Label16.Text = "Quantità:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(110, 22)
        Label10.Name = "Label4"
        Label10.Size = New System.Drawing.Size(43, 13)
        Label10.TabIndex = 47
        Label10.Text = "Codice:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(110, 103)
        Label4.Name = "Label3"
        Label4.Size = New System.Drawing.Size(27, 13)
        Label4.TabIndex = 43
        Label4.Text = "IVA:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(110, 77)
        Label3.Name = "Label14"
        Label3.Size = New System.Drawing.Size(63, 13)
        Label3.TabIndex = 39
        Label3.Text = "Costo base:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(110, 51)
        Label14.Name = "Label18"
        Label14.Size = New System.Drawing.Size(65, 13)
        Label14.TabIndex = 35
        Label14.Text = "Descrizione:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(-2, -21)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(435, 370)
        Me.TabControl1.TabIndex = 19
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Label5)
        Me.TabPage1.Controls.Add(Me.TxtPrezzo)
        Me.TabPage1.Controls.Add(Me.LblListino)
        Me.TabPage1.Controls.Add(Me.TxtListino)
        Me.TabPage1.Controls.Add(Label1)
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
        Me.TabPage1.Size = New System.Drawing.Size(427, 344)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TxtPrezzo
        '
        Me.TxtPrezzo.Location = New System.Drawing.Point(216, 187)
        Me.TxtPrezzo.Name = "TxtPrezzo"
        Me.TxtPrezzo.ReadOnly = True
        Me.TxtPrezzo.Size = New System.Drawing.Size(107, 20)
        Me.TxtPrezzo.TabIndex = 49
        Me.TxtPrezzo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblListino
        '
        Me.LblListino.AutoSize = True
        Me.LblListino.Location = New System.Drawing.Point(122, 163)
        Me.LblListino.Name = "LblListino"
        Me.LblListino.Size = New System.Drawing.Size(40, 13)
        Me.LblListino.TabIndex = 48
        Me.LblListino.Text = "Tariffa:"
        '
        'TxtListino
        '
        Me.TxtListino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TxtListino.FormattingEnabled = True
        Me.TxtListino.Location = New System.Drawing.Point(216, 160)
        Me.TxtListino.Name = "TxtListino"
        Me.TxtListino.Size = New System.Drawing.Size(195, 21)
        Me.TxtListino.TabIndex = 47
        '
        'TxtSconto
        '
        Me.TxtSconto.Location = New System.Drawing.Point(216, 227)
        Me.TxtSconto.Name = "TxtSconto"
        Me.TxtSconto.Size = New System.Drawing.Size(33, 20)
        Me.TxtSconto.TabIndex = 43
        Me.TxtSconto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQuantita
        '
        Me.TxtQuantita.Location = New System.Drawing.Point(216, 253)
        Me.TxtQuantita.Name = "TxtQuantita"
        Me.TxtQuantita.Size = New System.Drawing.Size(27, 20)
        Me.TxtQuantita.TabIndex = 42
        Me.TxtQuantita.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label10)
        Me.GroupBox1.Controls.Add(Me.TxtCodice)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Me.TxtIva)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.TxtImporto)
        Me.GroupBox1.Controls.Add(Label14)
        Me.GroupBox1.Controls.Add(Me.TxtDescrizione)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(409, 132)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Servizio"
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
        Me.TxtIva.Location = New System.Drawing.Point(208, 100)
        Me.TxtIva.Name = "TxtIva"
        Me.TxtIva.ReadOnly = True
        Me.TxtIva.Size = New System.Drawing.Size(195, 20)
        Me.TxtIva.TabIndex = 42
        Me.TxtIva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtImporto
        '
        Me.TxtImporto.Location = New System.Drawing.Point(208, 74)
        Me.TxtImporto.Name = "TxtImporto"
        Me.TxtImporto.ReadOnly = True
        Me.TxtImporto.Size = New System.Drawing.Size(107, 20)
        Me.TxtImporto.TabIndex = 34
        Me.TxtImporto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Button5.Location = New System.Drawing.Point(342, 308)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "Annulla"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button6.Location = New System.Drawing.Point(261, 308)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "OK"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'DettPrestazioniDocumento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(430, 347)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DettPrestazioniDocumento"
        Me.Text = "Inserimento servizio"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TxtPrezzo As System.Windows.Forms.TextBox
    Friend WithEvents LblListino As System.Windows.Forms.Label
    Friend WithEvents TxtListino As System.Windows.Forms.ComboBox
    Friend WithEvents TxtSconto As System.Windows.Forms.TextBox
    Friend WithEvents TxtQuantita As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtCodice As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TxtIva As System.Windows.Forms.TextBox
    Friend WithEvents TxtImporto As System.Windows.Forms.TextBox
    Friend WithEvents TxtDescrizione As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button

End Class
