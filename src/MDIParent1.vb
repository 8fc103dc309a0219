' Serves as the application's main MDI window. Loading picks the .mdb archive, asks for a password
' when one is stored, restores the maximized state and recolors the MDI client area. Most section
' radio buttons follow one CheckedChanged pattern: close the active child and, if no child
' remains, open the section's form maximized inside this window, uncheck the previously active
' button and keep the sender in ActiveCheck. Plain buttons open table and statistics forms as
' modal dialogs outside the MDI child set. Changing archive rewrites the shared DBName and
' PathArchivio values and then calls Reset, while closing asks for confirmation, calls
' FaCryptoStop and saves the window state to the registry key read at load.
Imports System.IO

Public Class MDIParent1
    Private m_ChildFormNumber As Integer
    ''' <summary>
    ''' Holds the radio button of the section currently shown. It starts as a new RadioButton that
    ''' is not placed on the form, so the first section switch can set its Checked to False without
    ''' a null check; the association switch puts a fresh one back for the same reason.
    ''' </summary>
    Dim ActiveCheck As New System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Native entry point declared with Declare, so its DLL is located and loaded on the first
    ''' call; it takes a program folder, a product code, a window handle and a reserved string, and
    ''' the About handler does not read its Integer result.
    ''' </summary>
    Private Declare Function GuidaAbout Lib "gabout.dll" (ByVal CartellaPrg As String, ByVal CodProd As String, ByVal Handle As Int64, ByVal Reserved As String) As Integer

    Private Sub ShowNewForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click

        'Create a new instance of the child form.
        ' Make it a child of this MDI form before showing it.

        On Error Resume Next
        Dim ChildForm As New AClienti

        ' Under On Error Resume Next, every runtime error in this sub is skipped and execution
        ' goes on with the next statement. Reading ChildForm.Handle creates the window handle; if
        ' that gives a non-zero handle with Err.Number still 0, the sub returns here, so the lines
        ' that build and show a second AClienti run only after an error was recorded.
        If ChildForm.Handle <> 0 Then
            If Err.Number = 0 Then
                Exit Sub
            End If
        End If

        ChildForm = New AClienti
        ChildForm.MdiParent = Me

        ' If no child is active, ActiveMdiChild is Nothing and this call fails, but the error is
        ' swallowed and Show still runs.
        Me.ActiveMdiChild.Close()

        ChildForm.Show()

        m_ChildFormNumber += 1
    End Sub
    Private Sub OpenFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        Dim OpenFileDialog As New OpenFileDialog
        OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' Filter entries come in description|pattern pairs, here text files first and then all
        ' files; the save dialog below uses the same folder and filter.
        OpenFileDialog.Filter = "File di testo (*.txt)|*.txt|Tutti i file (*.*)|*.*"

        If OpenFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim FileName As String = OpenFileDialog.FileName

        End If
    End Sub
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog.Filter = "File di testo (*.txt)|*.txt|Tutti i file (*.*)|*.*"

        If SaveFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim FileName As String = SaveFileDialog.FileName

        End If
    End Sub
    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closing goes through MDIParent1_FormClosing, so the user still gets the confirmation
        ' prompt and can cancel.
        Me.Close()
    End Sub
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' LayoutMdi rearranges only this window's MDI children; the four layout handlers differ
        ' only in the MdiLayout value passed.
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub
    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub
    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub
    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' MdiChildren returns a new array, so closing forms inside the loop does not alter the
        ' collection being enumerated; a child that cancels its own closing stays open.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    Private Sub MDIParent1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Answering No cancels the close and leaves the application running; only the Yes path
        ' reaches the cleanup and the registry write.
        If MsgBox("Chiudere " + Application.ProductName + "?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No Then
            e.Cancel = True

        Else
            FaCryptoStop()
            Dim wState As String
            ' The state is stored as the string "1" for maximized and "0" for anything else,
            ' minimized included; MDIParent1_Load compares against "1" with "0" as its default.
            If Me.WindowState = FormWindowState.Maximized Then
                wState = "1"
            Else
                wState = "0"
            End If
            ' Writing under HKEY_CURRENT_USER keeps the setting separate for each Windows user.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Solvibex\NAbbigliamento6", "WState", wState)
        End If
    End Sub
    Sub LoadFields()

    End Sub

    Private Sub MDIParent1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ctl As Control
        Dim ctlMDI As MdiClient
        StartMisalinProtection(True, Application.StartupPath)
        ' DBName and PathArchivio are values shared with the rest of the program that together
        ' locate the archive; they are assigned before the folder scan so later code sees the
        ' startup folder as the archive path.
        DBName = "\Base.mdb'"
        PathArchivio = Application.StartupPath
        ' Lists the .mdb files directly in the startup folder, not in subfolders. Example: a
        ' folder holding only Base.mdb gives one entry, and DBName becomes "\Base.mdb" without
        ' asking; a folder with two archives, or none, opens the chooser.
        Dim fso As New DirectoryInfo(Application.StartupPath)
        Dim fi() As FileInfo = fso.GetFiles("*.mdb")
        ' With more than one archive, or none, the user has to choose. If the choice leaves DBName
        ' as Nothing, the window is disposed and loading stops.
        If fi.Length <> 1 Then
            Dim scelta As New SceltaArchivio
            ' DBName already holds a non-empty value from above, so the exit below happens only
            ' when the chooser clears it; VB's = treats Nothing and an empty string as equal in
            ' this test.
            scelta.ShowDialog()
            If DBName = Nothing Then 'se non è stato scelto un argomento aprendo la form, non puoi continuare....( sotto :esco...
                ' Disposing the main form here ends the load before the password prompt, the
                ' registry read and the recoloring.
                Me.Dispose()
                Exit Sub
            End If
        Else
            ' fi(0).Name is the bare file name, so the added backslash is what joins it to
            ' PathArchivio.
            DBName = "\" & fi(0).Name
        End If

        Dim pwd As New Password
        ' GetPwd is read on a new Password form: a non-empty result shows the form modally, so
        ' loading waits for it, while an empty result disposes it unseen.
        If pwd.GetPwd <> "" Then pwd.ShowDialog() Else pwd.Dispose()

        ' The third argument is returned when the value is missing; if the whole key is missing
        ' GetValue returns Nothing, which also fails the comparison, so a first run opens in
        ' normal size.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Solvibex\NAbbigliamento6", "WState", "0") = "1" Then
            Me.WindowState = FormWindowState.Maximized
        End If
        Me.Text = "Progetto club e associazioni 6"
        ' The MdiClient is the control that fills the area behind the children and keeps its own
        ' background color; the loop tries the cast on every control and copies the form's
        ' BackColor onto the one that succeeds.
        For Each ctl In Me.Controls()
            Try
                ctlMDI = CType(ctl, MdiClient)
                ctlMDI.BackColor = Me.BackColor
            Catch exc As InvalidCastException
                ' Catch and ignore the error if casting failed. 
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Opens the AFornitori section; most section handlers below repeat this pattern with a
    ''' different form. CheckedChanged also fires on the button being cleared, so the first line
    ''' lets only the newly checked button continue.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If Not RadioButton2.Checked Then Exit Sub
        ' Only the active child is closed; if that child cancels its own closing, or other
        ' children remain, the count stays above 0 and the new section is not opened.
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New AFornitori
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ' Clears the button of the section shown before; this raises that button's handler
            ' only if it was still checked, and there the first guard returns at once. Storing
            ' sender lets the next switch clear this button in turn.
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    ''' <summary>
    ''' Soci section; Reset depends on this handler, either by checking RadioButton1 to trigger it
    ''' or by opening Soci the same way itself when RadioButton1 is already checked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If Not RadioButton1.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New Soci
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender

        End If
    End Sub

    ''' <summary>
    ''' Table and settings buttons like this one open their form with ShowDialog, which blocks until
    ''' it closes and leaves the MDI children and ActiveCheck untouched.
    ''' </summary>
    Private Sub BtnAAzienda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAAzienda.Click
        Dim aaz As New AAzienda
        aaz.ShowDialog()
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If Not RadioButton3.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New AArticoli
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        ' Reading Checked on sender, typed Object, is a late-bound call, so this guard works for
        ' whatever radio button raised the event.
        If Not sender.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New Magazzino
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        If Not sender.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New Documenti
            ' Documenti is shared by several section buttons: the button's caption selects the
            ' rows through the binding source filter and also becomes the window title. Example: a
            ' button captioned X gives the filter tipo='X' and the title X.
            child.DocumentiBindingSource.Filter = "tipo='" & sender.text & "'"
            child.MdiParent = Me
            child.Text = sender.text
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    Private Sub RadioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        If Not sender.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New Documenti
            child.DocumentiBindingSource.Filter = "tipo='" & sender.text & "'"
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Text = sender.text
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    Private Sub RadioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not sender.Checked Then Exit Sub
        ActiveMdiChild.Close()

        If MdiChildren.Count = 0 Then
            Dim child As New AClienti
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If Not sender.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New Inventario
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim iva As New TabIva
        iva.ShowDialog()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim mag As New Magazzini
        mag.ShowDialog()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim lst As New Listini
        lst.ShowDialog()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim tar As New Tariffe
        tar.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim tar As New TabellaDatiRicorrenti
        tar.ShowDialog()
    End Sub


    Private Sub RadioButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not sender.Checked Then Exit Sub
        ActiveMdiChild.Close()

        If MdiChildren.Count = 0 Then
            Dim child As New AClienti
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim tcm As New TabCausaliMagazzino
        tcm.ShowDialog()
    End Sub

    ''' <summary>
    ''' RadioButton11 through RadioButton16 repeat the Documenti pattern and differ only by caption,
    ''' so changing a caption changes which document type that section lists.
    ''' </summary>
    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        If Not sender.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New Documenti
            child.DocumentiBindingSource.Filter = "tipo='" & sender.text & "'"
            child.MdiParent = Me
            child.Text = sender.text
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        If Not sender.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New Documenti
            child.DocumentiBindingSource.Filter = "tipo='" & sender.text & "'"
            child.MdiParent = Me
            child.Text = sender.text
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        If Not sender.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New Documenti
            child.DocumentiBindingSource.Filter = "tipo='" & sender.text & "'"
            child.MdiParent = Me
            child.Text = sender.text
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        If Not sender.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New Documenti
            child.DocumentiBindingSource.Filter = "tipo='" & sender.text & "'"
            child.MdiParent = Me
            child.Text = sender.text
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        If Not sender.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New Documenti
            child.DocumentiBindingSource.Filter = "tipo='" & sender.text & "'"
            child.MdiParent = Me
            child.Text = sender.text
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged
        If Not sender.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New Documenti
            child.DocumentiBindingSource.Filter = "tipo='" & sender.text & "'"
            child.MdiParent = Me
            child.Text = sender.text
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        ' Start launches backup.exe from the startup folder and returns without waiting, so this
        ' window stays usable while the other process runs; a missing executable makes Start
        ' throw.
        Dim processStart As New Process
        processStart.StartInfo.FileName = Application.StartupPath & "\backup.exe"
        processStart.Start()

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim tar As New Statistiche
        tar.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim tar As New TapCondizioniPagamento
        tar.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Passes an empty program folder and reserved string, the product code and this window's
        ' handle; the return value is discarded.
        GuidaAbout("", "CD1242", Me.Handle, "")
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If Not sender.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New Valorizzazione
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sca As New AClienti
        sca.ShowDialog()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim tar As New AClienti
        tar.ShowDialog()
    End Sub

    Private Sub RadioButton20_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.CheckedChanged
        If Not sender.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New Sottoscorta
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' ScadenzarioClienti serves both customer and supplier deadlines; in this class only the
        ' title set before ShowDialog differs between this button and Button12.
        Dim arc As New ScadenzarioClienti
        arc.Text = "Scadenze clienti"
        arc.ShowDialog()
    End Sub

    Private Sub PasswordDiAccessoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PasswordDiAccessoToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasswordDiAccessoToolStripMenuItem.Click
        ' Password here is VB's default instance of the form rather than a new object as at load,
        ' so the same instance is shown on every click until it is disposed.
        Password.ShowDialog()
    End Sub

    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim tar As New StatisticheArticoli
        tar.ShowDialog()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim tar As New Banche
        tar.ShowDialog()
    End Sub

    Private Sub RadioButton20_CheckedChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.CheckedChanged
        If Not sender.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New OperazioniCassa
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim tar As New VociBilancio
        tar.ShowDialog()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim arc As New ScadenzarioClienti
        arc.Text = "Scadenze fornitori"
        arc.ShowDialog()
    End Sub

    Private Sub RadioButton23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton23.CheckedChanged
        If Not sender.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New LibroCassa
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    Private Sub RadioButton24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton24.CheckedChanged
        If Not sender.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New Bilancio
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim imp As New StatisticheClienti
        imp.ShowDialog()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim arc As New AgendaAppuntamenti
        arc.ShowDialog()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Same statistics form as Button14, opened with a different title; the title is the only
        ' setting made here.
        Dim imp As New StatisticheClienti
        imp.Text = "Statistiche acquisti per fornitore"
        imp.ShowDialog()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim processStart As New Process
        processStart.StartInfo.FileName = Application.StartupPath & "\CAD\ExtraCADEasy.exe"
        processStart.Start()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' As with Button10, StatisticheArticoli is opened again and only its title is changed.
        Dim art As New StatisticheArticoli
        art.Text = "Statistiche vendite per tipologia articoli"
        art.ShowDialog()
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If Not RadioButton4.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New AClienti
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender
        End If
    End Sub
    Private Sub AssociazioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssociazioneToolStripMenuItem.Click
        ' A disabled TabControl1 is treated as work not yet saved, and switching association is
        ' refused until the tabs are enabled again.
        If TabControl1.Enabled = False Then
            MsgBox("Salvare i dati prima di cambiare associazione.", MsgBoxStyle.Information, Application.ProductName)
            Exit Sub
        End If
        Dim scelta As New SceltaArchivio
        ' The chooser's result is not checked, so the steps below run whether or not a new archive
        ' was picked.
        scelta.ShowDialog()


        Dim frm As New Password
        ' Same password check as at load: shown modally when GetPwd returns text, disposed
        ' otherwise.
        If frm.GetPwd <> "" Then frm.ShowDialog() Else frm.Dispose()
        ' IsNothing covers the case where no section is open, where ActiveMdiChild is Nothing.
        If Not IsNothing(Me.ActiveMdiChild) Then Me.ActiveMdiChild.Close()
        ActiveCheck.Checked = False
        TabControl1.Enabled = True
        ' A fresh detached RadioButton replaces ActiveCheck so no section counts as active; the
        ' button cleared just before can then be clicked again to reopen its section.
        ActiveCheck = New System.Windows.Forms.RadioButton

    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If Not RadioButton8.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New APrestazioni
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender

        End If
    End Sub

    Private Sub Button17_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim tc As New TabTipoCarica
        tc.ShowDialog()
    End Sub

    Private Sub RadioButton17_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.CheckedChanged
        If Not RadioButton17.Checked Then Exit Sub
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If MdiChildren.Count = 0 Then
            Dim child As New ABeni
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Show()
            ActiveCheck.Checked = False
            ActiveCheck = sender

        End If
    End Sub

    Private Sub Button15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim arc As New AgendaGrafica
        arc.ShowDialog()
    End Sub

    Private Sub RadioButton18_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton18.CheckedChanged

    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Dim tc As New TabAbbonamento
        tc.ShowDialog()
    End Sub

    Private Sub SelezionaArchivioEsternoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelezionaArchivioEsternoToolStripMenuItem.Click
        ' The Checked state of this menu item records whether an external archive is in use:
        ' unchecked means the local one, so a click opens the selection dialog, while checked
        ' means a click goes back.
        If SelezionaArchivioEsternoToolStripMenuItem.Checked = False Then
            Dim sa As New SelezionaArchivio
            ' Only an OK result marks the item and reloads the sections; Cancel leaves the current
            ' archive and the open section as they were.
            If sa.ShowDialog = Windows.Forms.DialogResult.OK Then
                SelezionaArchivioEsternoToolStripMenuItem.Checked = True
                Me.Reset()
            End If
        Else

            SelezionaArchivioEsternoToolStripMenuItem.Checked = False
            ' Going back sets the startup folder and Base.mdb, whichever archive was picked at
            ' load.
            PathArchivio = Application.StartupPath
            DBName = "\Base.mdb"
            Me.Reset()
        End If
    End Sub
    ''' <summary>
    ''' Returns the window to the first tab with the Soci section open. When RadioButton1 is not
    ''' checked, checking it raises RadioButton1_CheckedChanged, which opens Soci and records the
    ''' button; when it is already checked, setting True again raises no event, so Soci is opened
    ''' here directly.
    ''' </summary>
    Sub Reset()
        ' Only the active child is closed; in the first branch the handler opens Soci only when no
        ' child remains, so a child that refuses to close leaves Soci unopened.
        If MdiChildren.Count > 0 Then ActiveMdiChild.Close()
        If RadioButton1.Checked = False Then
            Me.RadioButton1.Checked = True
        Else
            Dim child As New Soci
            child.MdiParent = Me
            child.WindowState = FormWindowState.Maximized
            child.Show()
        End If
        TabControl1.SelectTab(0)
        ' Needed in the already-checked branch, where no handler ran to set ActiveCheck; in the
        ' other branch it repeats what the handler did.
        ActiveCheck = RadioButton1
    End Sub
End Class
