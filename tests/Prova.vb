' What every test shares: a fresh copy of the empty archives, and a hand that answers the program's dialogs.
Imports System.Globalization
Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Prova
    Public ReadOnly Cartella As String = AppDomain.CurrentDomain.BaseDirectory
    ' Under dotnet test the program's folder, Application.StartupPath, is the test host's: the first test lays the
    ' program's own files there (print stand-ins, report archive, Base.dat) as the build lays them beside the program.
    Public ReadOnly Programma As String = Application.StartupPath
    Private vuoto As String

    ' Copies Base.mdb into a new folder and points the program at it, as MDIParent1 does at start.
    Public Function NuovoArchivio() As String
        Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("it-IT")
        Dim dir As String = Path.Combine(Path.GetTempPath(), "prova-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        File.Copy(Path.Combine(Cartella, "Base.mdb"), Path.Combine(dir, "Base.mdb"))
        If vuoto Is Nothing Then
            ' Mono's file dialog falls back to the Desktop when the folder it last showed is gone, and stops on a
            ' message when that is missing too (a new account has none).
            Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
            vuoto = Path.Combine(dir, "Rptdata.vuoto")
            File.Copy(Path.Combine(Cartella, "ComponenteStampa", "Rptdata.mdb"), vuoto)
            If Path.GetFullPath(Cartella).TrimEnd("/"c) <> Programma.TrimEnd("/"c) Then
                For Each f In {"ComponenteStampa/printprw.exe", "ComponenteStampa/rptmanager.exe", "cbarre.exe", "CBarre.exe", "backup.exe", "Base.dat"}
                    Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(Programma, f)))
                    File.Copy(Path.Combine(Cartella, f), Path.Combine(Programma, f), True)
                Next
            End If
        End If
        ' The print code writes into the program's own ComponenteStampa\Rptdata.mdb: each test starts from an empty one,
        ' and with no start logged by the stand-ins of the external programs.
        File.Copy(vuoto, Path.Combine(Programma, "ComponenteStampa", "Rptdata.mdb"), True)
        File.Delete(Path.Combine(Programma, "ComponenteStampa", "ProgrammaEsterno.log"))
        File.Delete(Path.Combine(Programma, "ProgrammaEsterno.log"))
        Common.PathArchivio = dir
        Common.DBName = "\Base.mdb"
        Return dir
    End Function

    ' Runs a query on the test's archive and gives back the first column of the first row.
    Public Function Valore(ByVal sql As String, Optional ByVal archivio As String = Nothing) As Object
        ' The program's own OleDb connection (the test project also sees System.Data's, so it is reached through an adapter).
        Dim con As System.Data.Common.DbConnection = New BaseDataSetTableAdapters.PasswordTableAdapter().Connection
        con.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & If(archivio, Common.PathArchivio & Common.DBName) & "'"
        Dim cmd = con.CreateCommand()
        cmd.CommandText = sql
        con.Open()
        Try
            Return cmd.ExecuteScalar()
        Finally
            con.Close()
        End Try
    End Function

    ' Whether the stand-in of an external program (printprw.exe, rptmanager.exe in ComponenteStampa; cbarre.exe, backup.exe
    ' in the program's folder) logged a start with this text in its arguments; it runs apart, so the line may come later.
    Public Function Lanciato(ByVal nome As String, ByVal testo As String, Optional ByVal sotto As String = "ComponenteStampa") As Boolean
        Dim log = Path.Combine(Programma, sotto, "ProgrammaEsterno.log")
        For i = 1 To 150
            If File.Exists(log) AndAlso File.ReadAllLines(log).Any(Function(l) l.StartsWith(nome & " ") AndAlso l.Contains(testo)) Then Return True
            Thread.Sleep(100)
        Next
        Return False
    End Function

    Public Function Report(ByVal sql As String) As Object
        Return Valore(sql, Path.Combine(Programma, "ComponenteStampa", "Rptdata.mdb"))
    End Function
End Module

' Answers, in order, the message boxes and modal dialogs that the program opens while an action runs,
' the way a user would: each answer is the caption of the button to press, or an action on the dialog.
Public Class Risposte
    Implements IDisposable
    Private ReadOnly answers As New Queue(Of Object)
    Private WithEvents timer As New System.Windows.Forms.Timer With {.Interval = 50}
    Public ReadOnly Visti As New List(Of String)

    Public Sub New(ByVal ParamArray risposte() As Object)
        For Each r In risposte
            answers.Enqueue(r)
        Next
        timer.Start()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible Then Continue For
            ' Mono's message box draws its text itself, in the field msgbox_text.
            Dim campo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Visti.Add(f.Text & ": " & If(campo IsNot Nothing, CStr(campo.GetValue(f)), String.Join(" ", Tutti(f).Select(Function(x) x.Text))))
            Dim r As Object = If(answers.Count > 0, answers.Dequeue(), "OK")
            If TypeOf r Is Action(Of Form) Then
                CType(r, Action(Of Form))(f)
            Else
                Dim b As Button = Tutti(f).OfType(Of Button)().FirstOrDefault(Function(x) String.Equals(x.Text.Replace("&", ""), CStr(r), StringComparison.OrdinalIgnoreCase))
                If b Is Nothing Then Throw New InvalidOperationException("Nessun bottone " & CStr(r) & " in " & Visti.Last)
                b.PerformClick()
            End If
            Exit For
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        timer.Dispose()
    End Sub
End Class

Module Moduli
    ' Every control inside c, at any depth.
    Public Function Tutti(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Tutti(x)))
    End Function

    ' An answer for the open dialog of type T, the last one (a picker opens over the dialog that called it).
    Public Function Su(Of T As Form)(ByVal azione As Action(Of T)) As Action(Of Form)
        Return Sub(d) azione(Application.OpenForms.OfType(Of T)().Last())
    End Function

    ' Types a path into Mono's file dialog and opens it.
    Public Function Scegli(ByVal file As String) As Action(Of Form)
        Return Sub(d)
                   Tutti(d).OfType(Of ComboBox)().Single(Function(x) x.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   Tutti(d).OfType(Of Button)().Single(Function(x) x.Text = "Open").PerformClick()
               End Sub
    End Function

    ' A user's click on a grid cell's content: the mouse pressed and released at its centre.
    Public Sub ClicCella(ByVal g As DataGridView, ByVal col As Integer, ByVal riga As Integer)
        Dim r = g.GetCellDisplayRectangle(col, riga, False)
        Dim m As New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        For Each nome In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {m})
        Next
    End Sub
End Module
