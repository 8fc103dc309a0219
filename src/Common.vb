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

    ' Writes into the current row of bs the bound controls that no longer show the row's value, after ending the cell
    ' edit of a grid of f that shows bs, as .NET's Validate and EndEdit do before the row is ended (Mono's do neither).
    ' Hidden boxes come first, so that where one shares its column with a visible control, what the user sees is saved.
    Public Sub Convalida(ByVal f As Control, ByVal bs As BindingSource)
        FineModifica(f, bs)
        If bs.Current Is Nothing Then Return
        Dim legami = bs.CurrencyManager.Bindings.Cast(Of Binding)()
        Dim cambiati = legami.Where(Function(b) Convert.ToString(CallByName(b.Control, b.PropertyName, CallType.Get)) <> Mostrato(b, CType(bs.Current, DataRowView)(b.BindingMemberInfo.BindingField))).ToList()
        For Each b In cambiati.Where(Function(x) Not x.Control.Visible).Concat(cambiati.Where(Function(x) x.Control.Visible))
            b.WriteValue()
        Next
    End Sub

    ' The text of a row's value as a binding shows it.
    Private Function Mostrato(ByVal b As Binding, ByVal v As Object) As String
        If TypeOf v Is IFormattable Then Return CType(v, IFormattable).ToString(If(b.FormatString = "", Nothing, b.FormatString), b.FormatInfo)
        Return Convert.ToString(v)
    End Function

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
