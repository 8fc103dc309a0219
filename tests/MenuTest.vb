Imports System.IO

Public Class MenuTest
    ' A new main window as the program makes it (My.Forms), never shown: showing it runs MDIParent1_Load and its licence check.
    Private Shared Function Principale() As MDIParent1
        WindowApplication1.My.MyProject.Forms.MDIParent1 = Nothing
        Dim m As MDIParent1 = WindowApplication1.My.MyProject.Forms.MDIParent1
        Dim h = m.Handle
        Return m
    End Function

    ' The screen open in the main window. As the main window was never shown, Mono hasn't shown (nor loaded) it yet:
    ' its Load runs here, as showing it would run it.
    Private Shared Function Schermata(ByVal m As MDIParent1) As Form
        Dim f = m.MdiChildren.Single()
        GetType(Form).GetMethod("OnLoad", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
        Return f
    End Function

    ' Mono gives no ActiveMdiChild while the main window has never been visible, so the handlers' own
    ' "ActiveMdiChild.Close()" can't close the open screen: the test closes it as that line would.
    Private Shared Sub ChiudiSchermate(ByVal m As MDIParent1)
        For Each c In m.MdiChildren
            c.Close()
        Next
    End Sub

    ' PerformClick does nothing while the window is hidden: the click is raised as a user's click raises it.
    Private Shared Sub Clic(ByVal b As Object)
        b.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(b, {EventArgs.Empty})
    End Sub

    ' Archives in the program's folder (Programma, the test runner's): copies of the test's Base.mdb, put there for
    ' the action and taken away after it.
    Private Shared Sub NellaCartella(ByVal nomi() As String, ByVal azione As Action)
        Dim messi = nomi.Select(Function(n) Path.Combine(Programma, n)).Where(Function(n) Not File.Exists(n)).ToList()
        Try
            For Each n In messi
                File.Copy(Path.Combine(Common.PathArchivio, "Base.mdb"), n)
            Next
            azione()
        Finally
            For Each n In messi.SelectMany(Function(x) {x, x & "-wal", x & "-shm"})
                File.Delete(n)
            Next
        End Try
    End Sub

    ' A click that opens another dialog is posted, so that the answers' timer goes on ticking under it.
    Private Shared Sub Posta(ByVal b As IButtonControl)
        Dim c As Control = b
        c.BeginInvoke(New Action(AddressOf b.PerformClick))
    End Sub

    ' An answer given to the topmost dialog (an InputBox or a message over another dialog).
    Private Shared Function Sopra(ByVal azione As Action(Of Form)) As Action(Of Form)
        Return Sub(x) azione(Application.OpenForms.Cast(Of Form)().Last(Function(f) f.Modal AndAlso f.Visible))
    End Function

    ' Writes the text, if any, in the topmost dialog and presses its button.
    Private Shared Function Scrive(ByVal testo As String, Optional ByVal bottone As String = Nothing) As Action(Of Form)
        Return Sopra(Sub(d)
                         If testo IsNot Nothing Then d.Controls.OfType(Of TextBox)().Single().Text = testo
                         Posta(If(bottone Is Nothing, d.AcceptButton, d.Controls.OfType(Of Button)().Single(Function(b) b.Text = bottone)))
                     End Sub)
    End Function

    ' Answers the Password dialog with a password and Accedi.
    Private Shared Function Accedi(ByVal pwd As String) As Action(Of Form)
        Return Sub(d)
                   CType(d, Password).TxtPwd.Text = pwd
                   Posta(CType(d, Password).Button1)
               End Sub
    End Function

    ' Password di accesso: set (asked at once while none is set), changed (the old one asked first, a wrong one
    ' refused), removed; while one is set, the start asks for it and refuses a wrong one.
    <Fact>
    Public Sub PasswordImpostataCambiataTolta()
        NuovoArchivio()
        Dim m = Principale()
        Using New Risposte(Scrive("segreta"), Accedi("segreta"))
            Clic(m.PasswordDiAccessoToolStripMenuItem)
        End Using
        Assert.Equal("segreta", Valore("select pwd from [password]"))
        ' The start (MDIParent1_Load, and File > Associazione after the choice) shows it when GetPwd finds one.
        Dim avvio As New Password
        Assert.Equal("segreta", avvio.GetPwd())
        Using r As New Risposte(Accedi("sbagliata"), Scrive(Nothing, "OK"), Accedi("segreta"))
            avvio.ShowDialog()
            Assert.Equal(3, r.Visti.Count) ' the wrong one kept the dialog open, behind its message
        End Using
        Dim f As New Password
        f.Show()
        Using r As New Risposte(Scrive("sbagliata"), Scrive(Nothing, "OK"))
            f.Button2.PerformClick()
            Assert.EndsWith("Password errata", r.Visti(1))
        End Using
        Using New Risposte(Scrive("segreta"), Scrive("l'altra"))
            f.Button2.PerformClick()
        End Using
        Assert.Equal("l'altra", Valore("select pwd from [password]"))
        Using New Risposte(Scrive("l'altra"), Scrive(""))
            f.Button2.PerformClick()
        End Using
        Assert.Equal("", Valore("select pwd from [password]"))
        Assert.True(f.IsDisposed)
        ' A null password, or no row at all, is no password: the start asks for none.
        For Each vuota In {"update [password] set pwd=null", "delete from [password]"}
            Valore(vuota)
            Assert.Equal("", New Password().GetPwd())
        Next
    End Sub

    ' Dialogs that close themselves (Dati associazione's Salva e chiudi and Annulla e chiudi, the agenda's Chiudi, the
    ' password's Accedi) give back the windows that they disabled (here a screen open beside them: the main window is
    ' never shown in the tests).
    <Fact>
    Public Sub DialoghiRidannoLaFinestra()
        NuovoArchivio()
        Dim m = Principale()
        Dim aperta As New Soci
        aperta.Show()
        For Each prova In {Tuple.Create(Of Object, Action(Of Form))(m.BtnAAzienda, Su(Of AAzienda)(Sub(d) d.BtnSalva.PerformClick())),
                           Tuple.Create(Of Object, Action(Of Form))(m.BtnAAzienda, Su(Of AAzienda)(Sub(d) d.BtnAnnulla.PerformClick())),
                           Tuple.Create(Of Object, Action(Of Form))(m.Button15, Su(Of AgendaGrafica)(Sub(d) d.BtnAdatta.PerformClick()))}
            Using New Risposte(prova.Item2)
                Clic(prova.Item1)
            End Using
            Assert.True(aperta.Enabled)
        Next
        Valore("update [password] set pwd='club'")
        Using New Risposte(Accedi("club"))
            Call New Password().ShowDialog()
        End Using
        Assert.True(aperta.Enabled)
        aperta.Close()
    End Sub

    ' Every screen of every tab opens through MDIParent1's own handlers: radio buttons open the screen inside the
    ' main window, buttons open a dialog (closed here as a user would).
    <Fact>
    Public Sub OgniSchermataSiApre()
        NuovoArchivio()
        Dim m = Principale()
        Dim errori As New List(Of String)
        Dim chiudi As New Action(Of Form)(Sub(d) d.Close())
        For Each pagina As TabPage In m.TabControl1.TabPages
            For Each c As Control In pagina.Controls.Cast(Of Control)().OrderBy(Function(x) x.TabIndex)
                If c Is m.RadioButton18 Then Continue For ' hidden in the designer
                ChiudiSchermate(m)
                Try
                    If TypeOf c Is RadioButton Then
                        CType(c, RadioButton).Checked = True
                        Schermata(m)
                    ElseIf TypeOf c Is Button Then
                        Using r As New Risposte(Enumerable.Repeat(Of Object)(chiudi, 5).ToArray())
                            Clic(c)
                            Assert.True(r.Visti.Count > 0, c.Text)
                        End Using
                    End If
                Catch e As Exception
                    Dim ex = If(TypeOf e Is Reflection.TargetInvocationException, e.InnerException, e)
                    errori.Add(c.Text & ": " & ex.GetType().Name & " " & ex.Message & " " & ex.StackTrace.Split(CChar(vbLf)).FirstOrDefault(Function(l) l.Contains("WindowApplication1.") AndAlso Not l.Contains("Tests")))
                End Try
            Next
        Next
        ChiudiSchermate(m)
        Assert.True(errori.Count = 0, String.Join(vbLf, errori))
    End Sub

    ' Gestione archivi > Usa archivio esterno: Crea nuovo makes an archive from Base.dat in the chosen folder (refused
    ' the second time: one is there), an invalid file is refused and the dialog stays, Sfoglia picks the new archive,
    ' which becomes the one in use, with Soci open on it; a second click goes back to Base.mdb in the program's folder.
    <Fact>
    Public Sub ArchivioEsterno()
        Dim dir = NuovoArchivio()
        Dim nuovo = Path.Combine(dir, "WindowApplication1.fin")
        File.WriteAllText(Path.Combine(dir, "nota.txt"), "non un archivio")
        Dim m = Principale()
        ' Mono's folder dialog: the folder goes into the dialog component, as the user's pick puts it.
        Dim cartella = New Action(Of Form)(Sub(d)
                                               Dim dlg As FolderBrowserDialog = d.GetType().GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(d)
                                               dlg.SelectedPath = dir
                                               d.DialogResult = DialogResult.OK
                                           End Sub)
        Dim sa As New SelezionaArchivio
        sa.Show()
        For Each atteso In {"Archivio creato su: ", "Nel percorso di destinazione indicato è già presente un archivio."}
            Using r As New Risposte(cartella, "OK")
                sa.Button3.PerformClick()
                Assert.StartsWith(atteso, r.Visti(1).Substring(r.Visti(1).IndexOf(": ") + 2))
            End Using
        Next
        Using New Risposte(Scegli(nuovo))
            sa.Button2.PerformClick()
        End Using
        Assert.Equal(nuovo, sa.TextBox1.Text)
        sa.Close()
        ' An invalid file is refused and the dialog stays for another choice.
        Dim scelta = Function(file As String) Su(Of SelezionaArchivio)(Sub(d)
                                                                          d.TextBox1.Text = file
                                                                          Posta(d.Button1)
                                                                      End Sub)
        Using r As New Risposte(scelta(Path.Combine(dir, "nota.txt")), Scrive(Nothing, "OK"), scelta(nuovo))
            Clic(m.SelezionaArchivioEsternoToolStripMenuItem)
            Assert.Equal(3, r.Visti.Count)
        End Using
        Assert.Equal(dir & "\WindowApplication1.fin", PathArchivio & DBName)
        Assert.True(m.SelezionaArchivioEsternoToolStripMenuItem.Checked)
        Assert.IsType(Of Soci)(Schermata(m))
        NellaCartella({"Base.mdb"}, Sub()
                                        ChiudiSchermate(m)
                                        Clic(m.SelezionaArchivioEsternoToolStripMenuItem)
                                        Assert.Equal(Programma & "\Base.mdb", PathArchivio & DBName)
                                        Schermata(m)
                                        ChiudiSchermate(m)
                                    End Sub)
        Assert.False(m.SelezionaArchivioEsternoToolStripMenuItem.Checked)
    End Sub

    ' Two or more archives in the program's folder: at the start SceltaArchivio asks which one (Annulla leaves none, and
    ' MDIParent1_Load stops); File > Associazione... changes archive, then asks its password; it is refused while a
    ' screen has unsaved data.
    <Fact>
    Public Sub SceltaDellAssociazione()
        NuovoArchivio()
        Dim m = Principale()
        Dim scegli = Su(Of SceltaArchivio)(Sub(d)
                                               d.ListBox1.SelectedItem = "ProvaB.mdb"
                                               d.Button1.PerformClick()
                                           End Sub)
        NellaCartella({"ProvaA.mdb", "ProvaB.mdb"},
                      Sub()
                          Valore("update [password] set pwd='club'", Path.Combine(Programma, "ProvaB.mdb"))
                          Using New Risposte("Annulla")
                              Call New SceltaArchivio().ShowDialog()
                          End Using
                          Assert.Null(DBName)
                          Using r As New Risposte(scegli, Accedi("club"))
                              Clic(m.AssociazioneToolStripMenuItem)
                              Assert.Contains("Scelta associazione", r.Visti(0))
                          End Using
                          Assert.Equal(Programma & "\ProvaB.mdb", PathArchivio & DBName)
                          Dim f As New Listini
                          f.Show()
                          f.BtnNuovo.PerformClick()
                          Using r As New Risposte("OK")
                              Clic(m.AssociazioneToolStripMenuItem)
                              Assert.EndsWith("Salvare i dati prima di cambiare associazione.", r.Visti.Single())
                          End Using
                          f.BtnAnnulla.PerformClick()
                          f.Close()
                      End Sub)
    End Sub

    ' Backup starts backup.exe from the program's folder; Guida-About calls the About DLL; Esci asks, No keeps the
    ' program open, Yes closes it and keeps the window state for the next start.
    <Fact>
    Public Sub BackupAboutEsci()
        NuovoArchivio()
        Dim m = Principale()
        Dim log = Path.Combine(Programma, "ProgrammaEsterno.log")
        Clic(m.OptionsToolStripMenuItem)
        For i = 1 To 50
            If File.Exists(log) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal("backup.exe" & vbLf, File.ReadAllText(log))
        Clic(m.AboutToolStripMenuItem)
        Using New Risposte("No")
            Clic(m.ExitToolStripMenuItem)
        End Using
        Assert.False(m.IsDisposed)
        m.WindowState = FormWindowState.Maximized
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Solvibex\NAbbigliamento6", "WState", "0")
        Using r As New Risposte("Yes")
            Clic(m.ExitToolStripMenuItem)
            Assert.Contains("Chiudere", r.Visti.Single())
        End Using
        Assert.True(m.IsDisposed)
        Assert.Equal("1", My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Solvibex\NAbbigliamento6", "WState", "0"))
    End Sub
End Class
