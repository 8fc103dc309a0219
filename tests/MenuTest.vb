Imports System.IO

Public Class MenuTest
    ' The main window as the program makes it (My.Forms), never shown: showing it runs MDIParent1_Load and its licence check.
    Private Shared Function Principale() As MDIParent1
        Dim m As MDIParent1 = WindowApplication1.My.MyProject.Forms.MDIParent1
        Dim h = m.Handle
        Return m
    End Function

    ' Mono gives no ActiveMdiChild while the main window has never been visible, so the handlers' own
    ' "ActiveMdiChild.Close()" can't close the open screen: the test closes it as that line would.
    Private Shared Sub ChiudiSchermate(ByVal m As MDIParent1)
        For Each c In m.MdiChildren
            c.Close()
        Next
    End Sub

    ' Button.PerformClick does nothing while the button's window is hidden: the click is raised as a user's click raises it.
    Private Shared Sub Clic(ByVal b As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, {EventArgs.Empty})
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
                    Assert.True(m.MdiChildren.Length = 1, c.Text)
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
End Class
