<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArticoliFornitori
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
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.TxtCodice = New System.Windows.Forms.TextBox()
        Me.TxtDescrizione = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TxtPrezzo = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(12, 15)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(54, 13)
        Label1.TabIndex = 0
        Label1.Text = "Fornitore:"
        '
        'TxtCodice
        '
        Me.TxtCodice.Location = New System.Drawing.Point(72, 12)
        Me.TxtCodice.Name = "TxtCodice"
        Me.TxtCodice.ReadOnly = True
        Me.TxtCodice.Size = New System.Drawing.Size(70, 20)
        Me.TxtCodice.TabIndex = 1
        Me.TxtCodice.TabStop = False
        '
        'TxtDescrizione
        '
        Me.TxtDescrizione.Location = New System.Drawing.Point(148, 12)
        Me.TxtDescrizione.Name = "TxtDescrizione"
        Me.TxtDescrizione.ReadOnly = True
        Me.TxtDescrizione.Size = New System.Drawing.Size(200, 20)
        Me.TxtDescrizione.TabIndex = 2
        Me.TxtDescrizione.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(354, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(12, 41)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(42, 13)
        Label2.TabIndex = 4
        Label2.Text = "Prezzo:"
        '
        'TxtPrezzo
        '
        Me.TxtPrezzo.Location = New System.Drawing.Point(72, 38)
        Me.TxtPrezzo.MaxLength = 9
        Me.TxtPrezzo.Name = "TxtPrezzo"
        Me.TxtPrezzo.Size = New System.Drawing.Size(90, 20)
        Me.TxtPrezzo.TabIndex = 5
        Me.TxtPrezzo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(226, 74)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(307, 74)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Annulla"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ArticoliFornitori
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(394, 109)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TxtCodice)
        Me.Controls.Add(Me.TxtDescrizione)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.TxtPrezzo)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ArticoliFornitori"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fornitore articolo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtCodice As System.Windows.Forms.TextBox
    Friend WithEvents TxtDescrizione As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TxtPrezzo As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
