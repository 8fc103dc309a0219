<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AiutoPrezzo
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
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Me.TxtCosto = New System.Windows.Forms.TextBox()
        Me.TxtSpese = New System.Windows.Forms.TextBox()
        Me.TxtPrezzo = New System.Windows.Forms.TextBox()
        Me.TxtRicarico = New System.Windows.Forms.TextBox()
        Me.TxtTotale = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(12, 15)
        Label1.Name = "Label1"
        Label1.TabIndex = 0
        Label1.Text = "Costo:"
        '
        'TxtCosto
        '
        Me.TxtCosto.Location = New System.Drawing.Point(140, 12)
        Me.TxtCosto.MaxLength = 9
        Me.TxtCosto.Name = "TxtCosto"
        Me.TxtCosto.Size = New System.Drawing.Size(90, 20)
        Me.TxtCosto.TabIndex = 1
        Me.TxtCosto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(12, 41)
        Label2.Name = "Label2"
        Label2.TabIndex = 2
        Label2.Text = "Spese:"
        '
        'TxtSpese
        '
        Me.TxtSpese.Location = New System.Drawing.Point(140, 38)
        Me.TxtSpese.MaxLength = 9
        Me.TxtSpese.Name = "TxtSpese"
        Me.TxtSpese.Size = New System.Drawing.Size(90, 20)
        Me.TxtSpese.TabIndex = 3
        Me.TxtSpese.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(12, 67)
        Label3.Name = "Label3"
        Label3.TabIndex = 4
        Label3.Text = "Prezzo medio fornitori:"
        '
        'TxtPrezzo
        '
        Me.TxtPrezzo.Location = New System.Drawing.Point(140, 64)
        Me.TxtPrezzo.MaxLength = 9
        Me.TxtPrezzo.Name = "TxtPrezzo"
        Me.TxtPrezzo.Size = New System.Drawing.Size(90, 20)
        Me.TxtPrezzo.TabIndex = 5
        Me.TxtPrezzo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(12, 93)
        Label4.Name = "Label4"
        Label4.TabIndex = 6
        Label4.Text = "Ricarico %:"
        '
        'TxtRicarico
        '
        Me.TxtRicarico.Location = New System.Drawing.Point(140, 90)
        Me.TxtRicarico.MaxLength = 9
        Me.TxtRicarico.Name = "TxtRicarico"
        Me.TxtRicarico.Size = New System.Drawing.Size(90, 20)
        Me.TxtRicarico.TabIndex = 7
        Me.TxtRicarico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(12, 119)
        Label5.Name = "Label5"
        Label5.TabIndex = 8
        Label5.Text = "Valore di vendita:"
        '
        'TxtTotale
        '
        Me.TxtTotale.Location = New System.Drawing.Point(140, 116)
        Me.TxtTotale.MaxLength = 9
        Me.TxtTotale.Name = "TxtTotale"
        Me.TxtTotale.ReadOnly = True
        Me.TxtTotale.TabStop = False
        Me.TxtTotale.Size = New System.Drawing.Size(90, 20)
        Me.TxtTotale.TabIndex = 9
        Me.TxtTotale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(76, 152)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(157, 152)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Annulla"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'AiutoPrezzo
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(244, 187)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TxtCosto)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.TxtSpese)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.TxtPrezzo)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.TxtRicarico)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.TxtTotale)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AiutoPrezzo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Calcolo del prezzo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtCosto As System.Windows.Forms.TextBox
    Friend WithEvents TxtSpese As System.Windows.Forms.TextBox
    Friend WithEvents TxtPrezzo As System.Windows.Forms.TextBox
    Friend WithEvents TxtRicarico As System.Windows.Forms.TextBox
    Friend WithEvents TxtTotale As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
