<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiltroBeni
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
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Ragione_socialeLabel As System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TxtConferitoA = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TxtCategoria = New System.Windows.Forms.TextBox
        Me.TxtValore = New System.Windows.Forms.TextBox
        Me.TxtCodice = New System.Windows.Forms.TextBox
        Me.TxtDescrizione = New System.Windows.Forms.TextBox
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Ragione_socialeLabel = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(-4, -21)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(366, 260)
        Me.TabControl1.TabIndex = 18
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Label3)
        Me.TabPage1.Controls.Add(Me.TxtConferitoA)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Label4)
        Me.TabPage1.Controls.Add(Me.TxtCategoria)
        Me.TabPage1.Controls.Add(Label2)
        Me.TabPage1.Controls.Add(Me.TxtValore)
        Me.TabPage1.Controls.Add(Label1)
        Me.TabPage1.Controls.Add(Me.TxtCodice)
        Me.TabPage1.Controls.Add(Ragione_socialeLabel)
        Me.TabPage1.Controls.Add(Me.TxtDescrizione)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(358, 234)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(7, 61)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(61, 13)
        Label3.TabIndex = 33
        Label3.Text = "Conferito a:"
        '
        'TxtConferitoA
        '
        Me.TxtConferitoA.Location = New System.Drawing.Point(99, 58)
        Me.TxtConferitoA.Name = "TxtConferitoA"
        Me.TxtConferitoA.Size = New System.Drawing.Size(252, 20)
        Me.TxtConferitoA.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(273, 160)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Annulla"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(192, 160)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Applica"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(7, 113)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(55, 13)
        Label4.TabIndex = 27
        Label4.Text = "Categoria:"
        '
        'TxtCategoria
        '
        Me.TxtCategoria.Location = New System.Drawing.Point(99, 110)
        Me.TxtCategoria.Name = "TxtCategoria"
        Me.TxtCategoria.Size = New System.Drawing.Size(252, 20)
        Me.TxtCategoria.TabIndex = 4
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(7, 87)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(40, 13)
        Label2.TabIndex = 25
        Label2.Text = "Valore:"
        '
        'TxtValore
        '
        Me.TxtValore.Location = New System.Drawing.Point(99, 84)
        Me.TxtValore.Name = "TxtValore"
        Me.TxtValore.Size = New System.Drawing.Size(69, 20)
        Me.TxtValore.TabIndex = 3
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
        'TxtCodice
        '
        Me.TxtCodice.Location = New System.Drawing.Point(99, 6)
        Me.TxtCodice.Name = "TxtCodice"
        Me.TxtCodice.Size = New System.Drawing.Size(84, 20)
        Me.TxtCodice.TabIndex = 0
        '
        'Ragione_socialeLabel
        '
        Ragione_socialeLabel.AutoSize = True
        Ragione_socialeLabel.Location = New System.Drawing.Point(7, 35)
        Ragione_socialeLabel.Name = "Ragione_socialeLabel"
        Ragione_socialeLabel.Size = New System.Drawing.Size(65, 13)
        Ragione_socialeLabel.TabIndex = 18
        Ragione_socialeLabel.Text = "Descrizione:"
        '
        'TxtDescrizione
        '
        Me.TxtDescrizione.Location = New System.Drawing.Point(99, 32)
        Me.TxtDescrizione.Name = "TxtDescrizione"
        Me.TxtDescrizione.Size = New System.Drawing.Size(252, 20)
        Me.TxtDescrizione.TabIndex = 1
        '
        'FiltroBeni
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(360, 199)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FiltroBeni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Filtro"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TxtConferitoA As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TxtCategoria As System.Windows.Forms.TextBox
    Friend WithEvents TxtValore As System.Windows.Forms.TextBox
    Friend WithEvents TxtCodice As System.Windows.Forms.TextBox
    Friend WithEvents TxtDescrizione As System.Windows.Forms.TextBox
End Class
