Module Common
    ' Folder of the archive in use, without the trailing backslash.
    Public PathArchivio As String
    ' File name of the archive in use, with a leading backslash (\Base.mdb).
    Public DBName As String

    ' Doubles the single quotes of a value written inside a quoted SQL or filter literal.
    Public Function ToSql(ByVal s As String) As String
        If s Is Nothing Then Return ""
        Return s.Replace("'", "''")
    End Function

    ' As ToSql, and each wildcard or bracket of a value matched with LIKE in a filter is put in brackets, so
    ' that it stands for itself.
    Public Function EscapeLike(ByVal s As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(ToSql(s), "[*%\[\]]", "[$0]")
    End Function

    ' True when another row of the table holds the same value in the column, as when a save was refused
    ' for a duplicate.
    Public Function GiaPresente(ByVal t As DataTable, ByVal colonna As String, ByVal valore As String) As Boolean
        Return t.Select("[" & colonna & "]='" & ToSql(valore) & "'").Length > 1
    End Function

    ' Mono keeps here the value that a binding last showed in its control or wrote into the row; .NET has no such field.
    Private ReadOnly Mostrato As Reflection.FieldInfo = GetType(Binding).GetField("data", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    ' A control's own Validating and Validated, which .NET's Validate raises for the control being edited.
    Private ReadOnly Validazione As Reflection.MethodInfo = GetType(Control).GetMethod("OnValidating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    Private ReadOnly Validato As Reflection.MethodInfo = GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

    ' Validates the control being edited, ends the cell edit of a grid of f that shows bs, and writes into the current row
    ' of bs the bound controls changed since their binding last showed or wrote the row, as .NET's Validate and EndEdit
    ' do before the row is ended (Mono's do neither; on .NET this does nothing). Hidden boxes come first, so that where one
    ' shares its column with a visible control, what the user sees is saved.
    Public Sub Convalida(ByVal f As ContainerControl, ByVal bs As BindingSource)
        If Mostrato Is Nothing Then Return
        Dim attivo As Control = f.ActiveControl
        Do While TypeOf attivo Is ContainerControl AndAlso CType(attivo, ContainerControl).ActiveControl IsNot Nothing
            attivo = CType(attivo, ContainerControl).ActiveControl
        Loop
        If attivo IsNot Nothing Then
            Dim e As New ComponentModel.CancelEventArgs
            Validazione.Invoke(attivo, {e})
            If Not e.Cancel Then Validato.Invoke(attivo, {EventArgs.Empty})
        End If
        FineModifica(f, bs)
        Dim cambiati = bs.CurrencyManager.Bindings.Cast(Of Binding)().Where(Function(b) Not Object.Equals(Mostrato.GetValue(b), CallByName(b.Control, b.PropertyName, CallType.Get))).ToList()
        For Each b In cambiati.Where(Function(x) Not x.Control.Visible).Concat(cambiati.Where(Function(x) x.Control.Visible))
            b.WriteValue()
        Next
    End Sub

    ' Shows the current row of bs in its bound controls.
    Public Sub Mostra(ByVal bs As BindingSource)
        If bs.Position < 0 OrElse bs.Position >= bs.Count Then Return
        For Each b As Binding In bs.CurrencyManager.Bindings
            b.ReadValue()
        Next
    End Sub

    Private Sub FineModifica(ByVal c As Control, ByVal bs As BindingSource)
        For Each figlio As Control In c.Controls
            If TypeOf figlio Is DataGridView AndAlso CType(figlio, DataGridView).DataSource Is bs Then CType(figlio, DataGridView).EndEdit()
            FineModifica(figlio, bs)
        Next
    End Sub
End Module
