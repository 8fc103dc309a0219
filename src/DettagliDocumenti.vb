''' <summary>
''' Windows form for editing one line of a document: the user picks an article and the form fills in
''' its code, description, unit, VAT rate and price, then checks its stock against the article's
''' minimum. The owner form's caption selects the mode. For a supplier order, prices come from that
''' article's supplier rows. Otherwise they come from the price lists, a margin and a discount
''' applied to the base amount, or from an active promotion. The price lists are loaded first, and
''' then the article picker opens on load. Each selection change or validated field then
''' recalculates the price through CalcPrezzo.
''' </summary>
Public Class DettagliDocumenti
    ''' <summary>
    ''' Holds one value per entry of TxtListino, in the same order; the Collections are 1-based, so
    ''' item i of the combo box is read at index i + 1.
    ''' </summary>
    Public Class ListiniVal
        Public Ricarico As New Collection
        Public Sconto As New Collection
    End Class

    ''' <summary>
    ''' In supplier-order mode only Ricarico is filled, and it holds each supplier's price instead
    ''' of a margin percentage.
    ''' </summary>
    Dim Listini As New ListiniVal
    ''' <summary>
    ''' Promotion price taken when the article was picked, kept so it can be put back when the
    ''' promotion box is checked again.
    ''' </summary>
    Dim PrezzoPromo As Double
    Private Sub TxtFornitorePrincipale_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
    End Sub
    ''' <summary>
    ''' Minimum stock text copied from the article form; an empty string skips the stock warning.
    ''' </summary>
    Dim GiacenzaMinima As String
    ''' <summary>
    ''' Warns when the stock of the article in TxtCodice has reached the minimum held in GiacenzaMinima.
    ''' </summary>
    Public Sub FillGiacenza()

        ' Each call opens its own connection to the Jet database built from PathArchivio and
        ' DBName.
        Dim myCommand As System.Data.OleDb.OleDbCommand
        Dim myConnection As System.Data.OleDb.OleDbConnection
        Dim myReader As System.Data.OleDb.OleDbDataReader = Nothing
        myConnection = New System.Data.OleDb.OleDbConnection
        myCommand = New System.Data.OleDb.OleDbCommand
        myConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"
        myCommand.Connection = myConnection
        myCommand.Connection = myConnection
        myCommand.Connection.Open()

        ' The inner union turns 'carico' and 'Impegno' rows into positive quantities and 'scarico'
        ' rows into negative ones. The outer query then sums them per warehouse. For example, a
        ' load of 10 and an unload of 7 give a giacenza of 3, with one result row for each
        ' warehouse that holds the article.
        myCommand.CommandText = "select magazzino,[codice articolo],articolo,sum(qt)as giacenza, sum(qi) as impegnato " & _
                        "from(select magazzino,[codice articolo],articolo,sum(quantita) as qt,movimento," & _
                        "sum(qimpegnata) as qi from magazzino where movimento='carico' or movimento='Impegno' group by magazzino,articolo," & _
                        "movimento,quantita,qimpegnata,[codice articolo] union select magazzino,[codice articolo], articolo,sum(-quantita) as qt," & _
                        "movimento,sum(qimpegnata) as qi from magazzino where movimento='scarico' group by magazzino,articolo,movimento,quantita,qimpegnata,[codice articolo]) " & _
                        "where [codice articolo]=? group by magazzino,articolo,[codice articolo]"
        ' OleDb parameters are positional, so this value fills the single ? and its name is not
        ' used.
        myCommand.Parameters.AddWithValue("@codice", TxtCodice.Text)

        myReader = myCommand.ExecuteReader()
        ' The check runs once per warehouse row, so an article kept in several warehouses can
        ' raise several messages. With a minimum of "5" and a giacenza of 3, the message is shown.
        While (myReader.Read())
            If GiacenzaMinima <> "" Then
                If Not IsDBNull(myReader.Item("giacenza")) Then
                    If GiacenzaMinima >= myReader.Item("giacenza") Then
                        MsgBox("Avviso di giacenza minima raggiunta." & vbCrLf & vbCrLf & "Giacenza attuale: " & myReader.Item("giacenza") & vbCrLf & "Giacenza minima: " & GiacenzaMinima, MsgBoxStyle.Information, Application.ProductName)
                    End If
                End If
            End If
        End While
        myCommand.Connection.Close()
        myReader.Close()
        myConnection.Close()
    End Sub
    Public Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Opens the article list as a modal picker: its main toolbar is hidden and its selection
        ' toolbar is shown.
        Dim FrmArt As New AArticoli
        FrmArt.ToolStrip1.Visible = False
        FrmArt.ToolStrip2.Visible = True
        FrmArt.ControlBox = True
        FrmArt.MinimizeBox = False
        FrmArt.MaximizeBox = False
        FrmArt.ShowDialog()

        If FrmArt.DialogResult = Windows.Forms.DialogResult.OK Then
            ' In supplier-order mode the price choices are rebuilt from this article's supplier
            ' rows each time an article is picked.
            If Owner.Text = "Ordine a fornitore" Then
                Dim myCommand3 As New System.Data.OleDb.OleDbCommand
                Dim myConnection3 As New System.Data.OleDb.OleDbConnection
                Dim myReader3 As System.Data.OleDb.OleDbDataReader
                myConnection3.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"
                myCommand3.Connection = myConnection3
                myCommand3.Connection.Open()
                myCommand3.CommandText = "select * from [Articoli-Fornitori] where [codice articolo]=?"
                myCommand3.Parameters.AddWithValue("@codice", FrmArt.CodiceTextBox.Text)
                myReader3 = myCommand3.ExecuteReader()
                ' The combo box and Ricarico are cleared together so that their indexes stay
                ' aligned.
                TxtListino.Items.Clear()
                Listini.Ricarico.Clear()
                While (myReader3.Read())
                    TxtListino.Items.Add("(Cod. " & myReader3.Item("codice") & ")" & " " & myReader3.Item("descrizione"))
                    Listini.Ricarico.Add(myReader3.Item("prezzo"))
                End While
                myReader3.Close()
                myConnection3.Close()
                ' With no supplier rows the selector is disabled, and CalcPrezzo then leaves the
                ' price at zero and editable.
                If TxtListino.Items.Count <> 0 Then
                    TxtListino.SelectedIndex = 0
                    TxtListino.Enabled = True
                Else
                    TxtListino.Enabled = False
                End If
            End If

            ' Copies the chosen article's fields from the still-open picker form into this form.
            CmbIva.Text = FrmArt.Aliquota_IVATextBox.Text
            TxtCodice.Text = FrmArt.CodiceTextBox.Text
            TxtDescrizione.Text = FrmArt.DescrizioneTextBox.Text
            TxtUM.Text = FrmArt.Unita_di_misuraTextBox.Text
            TxtIva.Text = FrmArt.Aliquota_IVATextBox.Text
            TxtImporto.Text = FrmArt.ValoreTextBox.Text
            GiacenzaMinima = FrmArt.Giacenza_minimaTextBox.Text
            ' A bold first row in the article's list is taken as an active promotion. Its text and
            ' its price in the second column override the price list, but not for supplier orders.
            If FrmArt.ListView1.Items(0).Font.Bold = True And Owner.Text <> "Ordine a fornitore" Then
                LblPromozione.Text = FrmArt.ListView1.Items(0).Text
                TxtPrezzo.Text = FrmArt.ListView1.Items(0).SubItems(1).Text
                ' CDbl follows the current culture, so the promotion price must already be in
                ' local number format.
                PrezzoPromo = CDbl(TxtPrezzo.Text)
                LblPromozione.Visible = True
                LblPromozione.Checked = True

            Else
                If TxtListino.Items.Count <> 0 Then
                    TxtListino.Enabled = True
                End If
                LblPromozione.Visible = False
                LblListino.Enabled = True

                ' Without a promotion, the price is worked out from the selected price list or
                ' supplier.
                CalcPrezzo()
            End If
        End If
        ' If no article code was set, for example after the picker was cancelled, the form is
        ' closed.
        If TxtCodice.Text = Nothing Then Close()
        FillGiacenza()
    End Sub

    Private Sub DettagliDocumenti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myCommand3 As New System.Data.OleDb.OleDbCommand
        Dim myConnection3 As New System.Data.OleDb.OleDbConnection
        Dim myReader3 As System.Data.OleDb.OleDbDataReader
        myConnection3.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"
        myCommand3.Connection = myConnection3
        myCommand3.Connection.Open()
        ' Supplier orders hide the base amount and use the combo box for VAT. Other documents also
        ' load every price list with its margin and discount.
        If Owner.Text = "Ordine a fornitore" Then
            TxtImporto.Visible = False
            Label2.Visible = False
            LblListino.Text = "Fornitore:"
            Listini.Ricarico.Clear()
            Listini.Sconto.Clear()
            CmbIva.Visible = True
            TxtIva.Visible = False
            myCommand3.CommandText = "select * from TabellaIVA"
            myReader3 = myCommand3.ExecuteReader()
            While (myReader3.Read())
                CmbIva.Items.Add("(Cod. " & myReader3.Item("codice") & ") " & myReader3.Item("descrizione"))
            End While
            myReader3.Close()
        Else
            CmbIva.Visible = True
            myCommand3.CommandText = "select * from TabellaIVA"
            myReader3 = myCommand3.ExecuteReader()
            While (myReader3.Read())
                CmbIva.Items.Add("(Cod. " & myReader3.Item("codice") & ") " & myReader3.Item("descrizione"))
            End While
            myReader3.Close()

            myCommand3.CommandText = "select * from listini"
            myReader3 = myCommand3.ExecuteReader()
            While (myReader3.Read())
                TxtListino.Items.Add(myReader3.Item("nome"))
                Listini.Ricarico.Add(myReader3.Item("ricarico"))
                Listini.Sconto.Add(myReader3.Item("sconto"))
            End While
        End If
        myCommand3.Connection.Close()
        myCommand3.Dispose()
        ' When the amount box is disabled, the defaults are skipped and the picker does not open;
        ' CalcPrezzo checks the same flag.
        If TxtImporto.Enabled = False Then Exit Sub
        TxtImporto.Text = Format(0, "#,0.00")
        TxtPrezzo.Text = Format(0, "#,0.00")
        TxtSconto.Text = Format(0, "#,0")
        TxtQuantita.Text = "1"
        If TxtListino.Items.Count <> 0 Then
            TxtListino.SelectedIndex = 0
        End If
        ' The article picker opens as soon as the form loads.
        Button2_Click(sender, e)
    End Sub

    Private Sub TxtPrezzo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPrezzo.TextChanged
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub CalcPrezzo()
        ' A disabled amount box stops all automatic price calculation.
        If TxtImporto.Enabled = False Then Exit Sub
        If Owner.Text = "Ordine a fornitore" Then
            If Listini.Ricarico.Count And TxtListino.Items.Count Then
                ' Uses the supplier price stored for the selected row, with the 0-based combo
                ' index moved to the 1-based Collection.
                TxtPrezzo.Text = Format(Listini.Ricarico(TxtListino.SelectedIndex + 1) * 1, "#,0.00")
                TxtPrezzo.ReadOnly = True


            Else
                ' With no supplier price available, the price is reset to zero and the user may
                ' type it.
                TxtPrezzo.Text = 0
                TxtPrezzo.ReadOnly = False
            End If
            Exit Sub

        Else
            If TxtListino.Items.Count Then
                ' Price = amount × (100 + margin)/100 × (100 − discount)/100. For example, an
                ' amount of 100 with a margin of 20 and a discount of 10 gives 120 × 0.9 = 108,
                ' shown with two decimals.
                TxtPrezzo.Text = Format(((TxtImporto.Text * (Listini.Ricarico(TxtListino.SelectedIndex + 1) + 100)) / 100) * ((100 - Listini.Sconto(TxtListino.SelectedIndex + 1)) / 100), "#,0.00")
            Else
                ' With no price lists, the price equals the base amount.
                TxtPrezzo.Text = TxtImporto.Text
            End If
        End If


    End Sub
    Private Sub TxtListino_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtListino.SelectedIndexChanged
        CalcPrezzo()
    End Sub

    ''' <summary>
    ''' Runs after Validating has turned the text into a formatted number, so CalcPrezzo can read
    ''' it.
    ''' </summary>
    Private Sub TxtImporto_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtImporto.Validated
        CalcPrezzo()
    End Sub

    Private Sub TxtImporto_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtImporto.Validating
        ' Non-numeric input becomes 0 instead of cancelling the focus change. The value is then
        ' shown with two decimals and thousands grouping.
        If Not IsNumeric(sender.text) Then sender.text = "0"
        sender.text = Format(CDbl(sender.text), "#,0.00")

    End Sub
    Private Sub TxtIva_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtIva.Validated
        CalcPrezzo()
    End Sub
    Private Sub TxtIva_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtIva.Validating

    End Sub

    Private Sub TxtSconto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSconto.TextChanged

    End Sub
    Private Sub TxtSconto_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSconto.Validated
        CalcPrezzo()
    End Sub

    Private Sub TxtSconto_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtSconto.Validating
        If Not IsNumeric(sender.text) Then sender.text = "0"
        ' The discount is rounded to a whole number for display.
        sender.text = Format(CDbl(sender.text), "#,0")
    End Sub

    Private Sub TxtQuantita_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtQuantita.TextChanged

    End Sub
    Private Sub TxtQuantita_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtQuantita.Validating
        If Not IsNumeric(sender.text) Then sender.text = "0"
        ' Quantity keeps up to two decimals, without grouping; for example, 2.5 stays 2.5 and 3
        ' becomes 3.
        sender.text = Format(CDbl(sender.text), "0.##")
    End Sub

    Private Sub CheckNote_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub TxtPrezzo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtPrezzo.Validating
        If Not IsNumeric(sender.text) Then sender.text = "0"
        sender.text = Format(CDbl(sender.text), "#,0.00")
    End Sub

    Private Sub LblPromozione_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblPromozione.CheckedChanged
        ' Checking the box brings back the promotion price and locks the price-list choice.
        ' Unchecking it unlocks the choice and recalculates from the selected list.
        If sender.checked Then
            TxtListino.Enabled = False
            LblPromozione.Visible = True
            LblPromozione.Checked = True
            LblListino.Enabled = False
            TxtPrezzo.Text = Format(PrezzoPromo, "#,0.00")

        Else
            TxtListino.Enabled = True
            LblListino.Enabled = True
            CalcPrezzo()
        End If
    End Sub

    Private Sub CmbIva_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbIva.SelectedIndexChanged
        ' The text of the selected VAT entry is copied into TxtIva, which is the box that is read
        ' elsewhere.
        If CmbIva.Visible Then TxtIva.Text = CmbIva.SelectedItem
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The price box can be edited only while this box is checked.
        TxtPrezzo.ReadOnly = Not CheckBox1.Checked
    End Sub
End Class
