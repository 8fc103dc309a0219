Public Class DocumentiTest
    ' Opens the documents screen for a type as MDIParent1's radio buttons do.
    Private Shared Function Apri(ByVal tipo As String) As Documenti
        Dim f As New Documenti
        f.DocumentiBindingSource.Filter = "tipo='" & tipo & "'"
        f.Text = tipo
        ' Under .NET, EndEdit carries into the row the labels that the screen sets in code; Mono does not.
        For Each l As Label In {f.TipoLabel1, f.AnnoLbl, f.Stato_documentoLabel1, f.TotaleLabel1, f.TxtRitenuta}
            Dim b = l.DataBindings(0)
            AddHandler l.TextChanged, Sub()
                                          Dim r = TryCast(b.BindingManagerBase.Current, DataRowView)
                                          If r IsNot Nothing AndAlso r(b.BindingMemberInfo.BindingField).ToString <> l.Text Then b.WriteValue()
                                      End Sub
        Next
        f.Show()
        Return f
    End Function

    ' What a user types in the header reaches the row as .NET's EndEdit would carry it.
    Private Shared Sub Intestazione(ByVal f As Documenti)
        For Each c As Control In {f.GroupBox2, f.NumeroTextBox, f.DataDateTimePicker, f.Condizioni_di_pagamentoComboBox, f.Spese_bancarieTextBox, f.Spese_di_trasportoTextBox, f.MagazzinoCheckBox, f.ChkRitenuta}
            Scrivi(c)
        Next
    End Sub

    Private Shared Sub Archivio()
        NuovoArchivio()
        Valore("insert into tabellaiva (codice,aliquota,descrizione) values ('22','22','Ordinaria')")
        Valore("insert into aarticoli (codice,descrizione,[aliquota iva],[unita di misura],valore,[giacenza minima]) values ('AR00001','Vite','(Cod. 22) Ordinaria','pz','10,00','0')")
        Valore("insert into clienti (codice,[ragione sociale],citta) values ('CL001','Rossi srl','Roma')")
    End Sub

    ' An answer for the open dialog of type T (a picker opens over the dialog that called it).
    Private Shared Function Su(Of T As Form)(ByVal azione As Action(Of T)) As Action(Of Form)
        Return Sub(d) azione(Application.OpenForms.OfType(Of T)().Last())
    End Function

    ' The article picker, then the line dialog with the quantity.
    Private Shared Function Articolo(ByVal quantita As String) As Object()
        Return {Su(Of AArticoli)(Sub(d) d.BtnSeleziona.PerformClick()),
                Su(Of DettagliDocumenti)(Sub(d)
                                             d.TxtQuantita.Text = quantita
                                             d.Button6.PerformClick()
                                         End Sub)}
    End Function

    <Fact>
    Public Sub FatturaNuovaConRigaSiSalva()
        Archivio()
        Dim f = Apri("Fattura")
        f.BtnNuovo.PerformClick()
        Using r As New Risposte(Su(Of AClienti)(Sub(d) d.BtnSeleziona.PerformClick()))
            f.Button1.PerformClick()
            Console.WriteLine(String.Join("|", r.Visti))
        End Using
        Using r As New Risposte(Articolo("3"))
            f.Button2.PerformClick()
            Console.WriteLine(String.Join("|", r.Visti))
        End Using
        Intestazione(f)
        Using r As New Risposte()
            f.BtnSalva.PerformClick()
            Console.WriteLine(String.Join("|", r.Visti))
        End Using
        f.Close()
        Console.WriteLine("DIR " & Common.PathArchivio)
        Assert.Equal("Rossi srl", Valore("select [ragione sociale] from documenti where numero='0000001' and tipo='Fattura'"))
        Assert.Equal("36,60", Valore("select totale from documenti"))
        Assert.Equal("30,00", Valore("select importo from [dettagli-documenti] where iddocumento='0000001Fattura" & Now.Year & "'"))
    End Sub
End Class
