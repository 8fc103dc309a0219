Public Class ScadenzeTest

    ' Scadenze clienti as MDIParent1's Button9 opens it: Nuovo with the customer picked from Clienti, Salva,
    ' Salva refused without a number, Modifica, the Pagato check saved at once, Cerca and its second click, Elimina.
    <Fact>
    Public Sub ScadenzeClienti()
        NuovoArchivio()
        Valore("insert into clienti (codice, [ragione sociale]) values ('C1', 'Rossi')")
        Valore("insert into scadenzario (numero, documento, clientefornitore) values ('9', 'Fattura', 'fornitore')")
        Dim f As New ScadenzarioClienti
        f.Text = "Scadenze clienti"
        f.Show()
        NuovoInFondo(f.ScadenzarioBindingSource)
        Assert.Equal(0, f.ScadenzarioBindingSource.Count)
        For Each n In {"1", "2"}
            f.BtnNuovo.PerformClick()
            f.NumeroTextBox.Text = n
            f.DocumentoTextBox.Text = "Fattura"
            f.ImportoTextBox.Text = n & "00,00"
            f.ScadenzaDateTimePicker.Value = New Date(2026, 3, CInt(n))
            Using New Risposte(New Action(Of Form)(Sub(c) CType(c, AClienti).BtnSeleziona.PerformClick()))
                f.Button1.PerformClick()
            End Using
            Scrivi(f)
            f.BtnSalva.PerformClick()
        Next
        Assert.Equal("(Cod. C1) Rossi", Valore("select destinatario from scadenzario where numero='2' and clientefornitore='cliente'"))
        Assert.Equal(2, f.ScadenzarioBindingSource.Count)

        f.BtnNuovo.PerformClick()
        Dim r As New Risposte()
        Using r
            Scrivi(f)
            f.BtnSalva.PerformClick()
        End Using
        Assert.Contains("Inserire un numero di documento.", r.Visti(0))
        f.BtnAnnulla.PerformClick()
        Assert.Equal(3L, Valore("select count(*) from scadenzario"))

        f.ScadenzarioBindingSource.Position = 0
        f.BtnModifica.PerformClick()
        f.ImportoTextBox.Text = "150,00"
        Scrivi(f)
        f.BtnSalva.PerformClick()
        Assert.Equal("150,00", Valore("select importo from scadenzario where numero='1'"))

        Using New Risposte(New Action(Of Form)(Sub(c)
                                                   CType(c, FiltroScadenzario).Numero.Text = "2"
                                                   CType(c, FiltroScadenzario).Button1.PerformClick()
                                               End Sub))
            f.BtnCerca.PerformClick()
        End Using
        Assert.Equal(1, f.ScadenzarioBindingSource.Count)
        ' The tick as the grid commits it on validation (which Mono skips), then the click that saves it.
        CType(f.ScadenzarioBindingSource.Current, DataRowView)("Pagato") = True
        Clic(f.ClientiDataGridView, 6, 0)
        Assert.Equal(True, Valore("select pagato from scadenzario where numero='2'"))
        f.BtnCerca.PerformClick()
        Assert.Equal(2, f.ScadenzarioBindingSource.Count)

        Using New Risposte("Yes")
            f.BtnElimina.PerformClick()
        End Using
        Assert.Equal(0L, Valore("select count(*) from scadenzario where numero='1'"))
        f.BtnAdatta.PerformClick()
    End Sub

    ' Scadenze fornitori as Button12 opens it: only suppliers' rows, the supplier picked from Fornitori, Cerca by date.
    <Fact>
    Public Sub ScadenzeFornitori()
        NuovoArchivio()
        Valore("insert into fornitori (codice, [ragione sociale]) values ('F1', 'Bianchi')")
        Valore("insert into scadenzario (numero, clientefornitore, scadenza) values ('9', 'cliente', #03/05/2026#)")
        Valore("insert into scadenzario (numero, clientefornitore, scadenza) values ('8', 'fornitore', #03/06/2026#)")
        Dim f As New ScadenzarioClienti
        f.Text = "Scadenze fornitori"
        f.Show()
        NuovoInFondo(f.ScadenzarioBindingSource)
        Assert.Equal("Fornitore", f.ClientiDataGridView.Columns(4).HeaderText)
        f.BtnNuovo.PerformClick()
        f.NumeroTextBox.Text = "7"
        f.ScadenzaDateTimePicker.Value = New Date(2026, 3, 5)
        Using New Risposte(New Action(Of Form)(Sub(c) CType(c, AFornitori).BtnSeleziona.PerformClick()))
            f.Button1.PerformClick()
        End Using
        Scrivi(f)
        f.BtnSalva.PerformClick()
        Assert.Equal("(Cod. F1) Bianchi", Valore("select destinatario from scadenzario where numero='7' and clientefornitore='fornitore'"))
        Assert.Equal(2, f.ScadenzarioBindingSource.Count)
        Using New Risposte(New Action(Of Form)(Sub(c)
                                                   CType(c, FiltroScadenzario).RadioButton2.Checked = True
                                                   CType(c, FiltroScadenzario).DateTimePicker1.Value = New Date(2026, 3, 5)
                                                   CType(c, FiltroScadenzario).Button1.PerformClick()
                                               End Sub))
            f.BtnCerca.PerformClick()
        End Using
        Assert.Equal("7", f.ScadenzarioBindingSource(0)("Numero"))
        Assert.Equal(1, f.ScadenzarioBindingSource.Count)
        f.BtnAdatta.PerformClick()
    End Sub

    ' .NET's BindingSource.AddNew moves to the new row; Mono's stays where it was: this moves it as .NET does.
    Private Shared Sub NuovoInFondo(ByVal bs As BindingSource)
        AddHandler bs.ListChanged, Sub(o, e) If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then bs.Position = e.NewIndex
    End Sub

    ' A user's click on a grid cell's content.
    Private Shared Sub Clic(ByVal g As DataGridView, ByVal col As Integer, ByVal riga As Integer)
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(col, riga)})
    End Sub
End Class
