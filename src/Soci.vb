' Maintains member records in the Soci table of a Jet database through a typed table adapter and
' binding source, moving between a read-only browse mode and an edit mode. SetEditMode switches
' the bound text boxes for combo boxes and date pickers while editing. The new and edit buttons
' fill those combos from datiarticoli, and save copies the picker values back into the text boxes
' before writing the rows, then records the chosen lookup values. Search builds a binding-source
' filter from the FiltroSoci dialog. The print commands copy form values into Rptdata.mdb and
' start external report executables.
Imports System.Data.OleDb
Public Class Soci
   
    Private Sub Soci_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter's connection string is rebuilt here from PathArchivio and DBName before the
        ' first Fill. Every later Fill and UpdateAll, and every command that borrows this
        ' connection, works on that database.
        Me.SociTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"

        ' The form starts in browse mode, so the text boxes are read-only and the combos and
        ' pickers are hidden until Nuovo or Modifica is pressed.
        SetEditMode(False)

        Me.SociTableAdapter.Fill(Me.BaseDataSet.Soci)

        ' The code selects tab pages 1 and 2 in turn and then restores the original index, so each
        ' page is displayed once and its bound controls show data before the user opens it. This
        ' needs the tab control to have at least three pages.
        Dim T As Integer
        T = TabControl1.SelectedIndex
        TabControl1.SelectedIndex = 1
        TabControl1.SelectedIndex = 2
        TabControl1.SelectedIndex = T

        ' This runs after Fill because the button states depend on how many rows the binding
        ' source exposes.
        SetbuttonState()
    End Sub

    ''' <summary>
    ''' Fills the four lookup combos from the distinct non-empty values of one column each in
    ''' datiarticoli. It opens the adapter's shared connection, so that connection must be closed on
    ''' entry. Each earlier reader is closed before the next ExecuteReader, because the connection
    ''' allows only one open reader at a time.
    ''' </summary>
    Private Sub LoadFields()
        Dim O As New OleDbCommand
        Dim R As OleDbDataReader

        O.Connection = SociTableAdapter.Connection
        O.Connection.Open()

        ' GROUP BY acts as DISTINCT. The condition <>'' drops empty strings, and it also drops
        ' NULLs, which are what rows written for the other three columns hold here. Each query
        ' therefore returns only values saved for its own field.
        O.CommandText = "select [tipo socio] from datiarticoli where [tipo socio] <>'' group by [tipo socio]"
        R = O.ExecuteReader
        ' Items are cleared first so that repeated calls from Nuovo or Modifica do not pile up
        ' duplicates.
        Tipo_socioComboBox.Items.Clear()
        While R.Read

            Tipo_socioComboBox.Items.Add(R.Item(0))
        End While
        O.CommandText = "select carica from datiarticoli where carica <>'' group by carica"
        R.Close()
        R = O.ExecuteReader
        CaricaComboBox.Items.Clear()
        While R.Read

            CaricaComboBox.Items.Add(R.Item(0))
        End While


        O.CommandText = "select categoria from datiarticoli where categoria <>'' group by categoria"
        R.Close()
        R = O.ExecuteReader
        CategoriaComboBox.Items.Clear()
        While R.Read

            CategoriaComboBox.Items.Add(R.Item(0))
        End While

        O.CommandText = "select [tipo abbonamento] from datiarticoli where [tipo abbonamento] <>'' group by [tipo abbonamento]"
        R.Close()
        R = O.ExecuteReader
        Tipo_abbonamentoComboBox.Items.Clear()
        While R.Read

            Tipo_abbonamentoComboBox.Items.Add(R.Item(0))
        End While

        ' Closing the connection leaves it in the closed state that later Fill calls and the other
        ' handlers expect. Closing it also ends the last reader.
        O.Connection.Close()
        O.Dispose()
    End Sub

    Private Sub CittaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CittaTextBox.TextChanged

    End Sub

    Private Sub CittaLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' With no visible rows (none loaded, or none left by the current filter), every record action
    ''' is disabled. Otherwise the browse actions are enabled and Salva and Annulla stay off.
    ''' BtnNuovo is never touched here, so adding a record stays possible in either case.
    ''' </summary>
    Private Sub SetbuttonState()
        If SociBindingSource.Count = 0 Then
            BtnModifica.Enabled = False
            BtnCerca.Enabled = False
            BtnAnnulla.Enabled = False
            BtnElimina.Enabled = False
            BtnSalva.Enabled = False
            BtnCerca.Enabled = False
            BtnStampa.Enabled = False
            BtnPersonalizza.Enabled = False
        Else
            BtnSalva.Enabled = False
            BtnAnnulla.Enabled = False
            BtnModifica.Enabled = True
            BtnCerca.Enabled = True
            BtnElimina.Enabled = True
            BtnCerca.Enabled = True
            BtnStampa.Enabled = True
            BtnPersonalizza.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Enabled = True means editing. Each control on the two tab pages is cast to TextBox. Controls
    ''' of other types raise InvalidCastException, which is caught, so only text boxes change.
    ''' Copying CodiceTextBox's BackColor keeps read-only and editable boxes the same color.
    ''' </summary>
    Private Sub SetEditMode(ByVal Enabled As Boolean)

        Dim i As Control
        For Each i In TabPage1.Controls
            Try
                Dim xi As TextBox
                xi = i
                xi.ReadOnly = Not Enabled
                xi.BackColor = CodiceTextBox.BackColor

            Catch ex As InvalidCastException

            End Try
        Next

        For Each i In TabPage2.Controls
            Try
                Dim xi As TextBox
                xi = i
                xi.ReadOnly = Not Enabled
                xi.BackColor = CodiceTextBox.BackColor

            Catch ex As InvalidCastException

            End Try
        Next

        ' The notes box is set separately, outside the loops over the two tab pages.
        NoteTextBox.ReadOnly = Not Enabled
        NoteTextBox.BackColor = CodiceTextBox.BackColor

        ' The parent window's tab control is locked while editing, so the user must finish with
        ' Salva or Annulla before leaving this record.
        MDIParent1.TabControl1.Enabled = Not Enabled

        BtnNuovo.Enabled = Not Enabled
        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnCerca.Enabled = Not Enabled
        BtnStampa.Enabled = Not Enabled
        BtnPersonalizza.Enabled = Not Enabled

        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled

        SociDataGridView.Enabled = Not Enabled

        ' With AutoCheck off, clicks in browse mode cannot toggle the checkbox, even apart from
        ' the Enabled setting below.
        AutDatiPersCheckBox.AutoCheck = Enabled

        ' Each field is shown as a pair. In edit mode the combo or picker is visible and the bound
        ' text box is hidden, and in browse mode it is the other way round. Modifica copies text
        ' into the pickers, and Salva copies picker text back, so the text boxes stay the values
        ' that are stored.
        Button1.Visible = Enabled
        Data_di_nascitaDateTimePicker.Visible = Enabled
        Data_di_nascitaTextBox.Visible = Not Enabled

        Tipo_socioComboBox.Visible = Enabled
        Tipo_socioTextBox.Visible = Not Enabled

        CaricaComboBox.Visible = Enabled
        CaricaTextBox.Visible = Not Enabled

        CategoriaComboBox.Visible = Enabled
        CategoriaTextBox.Visible = Not Enabled

        Tipo_abbonamentoComboBox.Visible = Enabled
        Tipo_abbonamentoTextBox.Visible = Not Enabled

        Iscritto_dalDateTimePicker.Visible = Enabled
        Iscritto_dalTextBox.Visible = Not Enabled

        Fino_alDateTimePicker.Visible = Enabled
        Fino_alTextBox.Visible = Not Enabled

        Ultimo_rinnovoDateTimePicker.Visible = Enabled
        Ultimo_rinnovoTextBox.Visible = Not Enabled

        TesseratoCheckBox.Enabled = Enabled
        SospesoCheckBox.Enabled = Enabled
        AutDatiPersCheckBox.Enabled = Enabled

    End Sub

    ''' <summary>
    ''' Builds the next member code from existing codes that start with "so". The view is sorted by
    ''' code and walked from the last row backwards. The first row whose trimmed code is 7
    ''' characters and whose tail from character 3 parses as a number supplies the next value. For
    ''' example, "SO00041" gives 41 + 1 = 42, and the padding is 5 - 2 = 3 zeros, so the code
    ''' becomes "SO00042".
    ''' </summary>
    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click
        Dim DV As New DataView(Me.BaseDataSet.Soci)
        DV.Table = Me.BaseDataSet.Tables("soci")
        DV.RowFilter = "codice like 'so%'"
        DV.Sort = "codice"
        Dim s As String = Nothing

        Dim i As Integer
        For i = 1 To DV.Count
            If Len(Trim(DV.Item(DV.Count - i)("codice"))) = 7 Then
                Try
                    ' A tail that is not numeric makes CDbl throw. A tail of 99999 gives 100000,
                    ' whose six digits make the zero count negative, so New String throws. Either
                    ' way the loop moves on to the previous code.
                    s = New String("0", 5 - Len(CStr(CDbl(Mid(DV.Item(DV.Count - i)("codice"), 3)) + 1)))
                Catch
                    Continue For
                End Try
                ' Exit For leaves i pointing at the row that was used, and the code below reads
                ' that same row again.
                Exit For
            End If
        Next

        ' The new row is added and the position is moved to the end, where the added row is
        ' expected to appear, so the bound controls edit it.
        SociBindingSource.AddNew()
        SociBindingSource.Position = SociBindingSource.Count - 1
        If s IsNot Nothing Then
            CodiceTextBox.Text = "SO" & s & CStr(CDbl(Mid(DV.Item(DV.Count - i)("codice"), 3)) + 1)

        Else
            ' If no usable code was found, including when the table has no "so" codes at all,
            ' numbering starts at SO00000.
            CodiceTextBox.Text = "SO00000"
        End If
        TabPage1.Focus()
        SetEditMode(True)
        AutDatiPersCheckBox.Checked = False
        CodiceTextBox.Focus()
        ' Combos are loaded after entering edit mode, and the pickers and checkboxes are reset
        ' afterwards, because a new row has no stored values to show.
        LoadFields()
        PictureBox1.Visible = False
        Data_di_nascitaDateTimePicker.Value = Now
        Iscritto_dalDateTimePicker.Value = Now
        Ultimo_rinnovoDateTimePicker.Value = Now
        Fino_alDateTimePicker.Value = Now
        TesseratoCheckBox.Checked = False
        SospesoCheckBox.Checked = False

    End Sub

    ''' <summary>
    ''' Pickers take the stored text only when IsDate accepts it. Empty or unparsable text would
    ''' make CDate throw, so in that case the picker keeps its previous value.
    ''' </summary>
    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click
        TabPage1.Focus()
        SetEditMode(True)
        CodiceTextBox.Focus()
        LoadFields()
        If IsDate(Iscritto_dalTextBox.Text) Then
            Iscritto_dalDateTimePicker.Value = CDate(Iscritto_dalTextBox.Text)
        End If
        If IsDate(Fino_alTextBox.Text) Then
            Fino_alDateTimePicker.Value = CDate(Fino_alTextBox.Text)
        End If
        If IsDate(Ultimo_rinnovoTextBox.Text) Then
            Ultimo_rinnovoDateTimePicker.Value = CDate(Ultimo_rinnovoTextBox.Text)
        End If
        If IsDate(Data_di_nascitaTextBox.Text) Then
            Data_di_nascitaDateTimePicker.Value = CDate(Data_di_nascitaTextBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' An empty code is refused before anything is written. The position is remembered because Fill
    ''' reloads the table and would otherwise lose the current record.
    ''' </summary>
    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click
        If CodiceTextBox.Text = vbNullString Then
            MsgBox("Inserire un codice.", MsgBoxStyle.Critical, Application.ProductName)
            Return
        End If
        Dim i As Integer = SociBindingSource.Position
        ' Picker text is copied into the bound text boxes before EndEdit, so the date values reach
        ' the data row. The stored format is therefore whatever the picker's Text shows.
        Data_di_nascitaTextBox.Text = Data_di_nascitaDateTimePicker.Text
        Ultimo_rinnovoTextBox.Text = Ultimo_rinnovoDateTimePicker.Text
        Fino_alTextBox.Text = Fino_alDateTimePicker.Text
        Iscritto_dalTextBox.Text = Iscritto_dalDateTimePicker.Text
        Try
            Me.Validate()
            ' The form is validated, Convalida runs and EndEdit commits the row, in that order,
            ' before UpdateAll sends every pending change in the dataset to the database.
            Convalida(Me, SociBindingSource)
            SociBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            Dim O As New OleDb.OleDbCommand
            O.Connection = SociTableAdapter.Connection
            O.Connection.Open()


            ' Each lookup value is inserted as its own row with only that column filled, and
            ' doubled single quotes keep apostrophes inside the SQL literal. Each insert has its
            ' own empty Catch, so one rejected insert does not stop the others. Repeats and empty
            ' values are filtered out later by LoadFields.
            Try

                O.CommandText = "insert into datiarticoli ([tipo socio]) values ('" & Replace(Tipo_socioComboBox.Text, "'", "''") & "')"
                O.ExecuteNonQuery()


            Catch

            End Try
            Try

                O.CommandText = "insert into datiarticoli (carica) values ('" & Replace(CaricaComboBox.Text, "'", "''") & "')"
                O.ExecuteNonQuery()


            Catch

            End Try


            Try

                O.CommandText = "insert into datiarticoli (categoria) values ('" & Replace(CategoriaComboBox.Text, "'", "''") & "')"
                O.ExecuteNonQuery()


            Catch

            End Try

            Try

                O.CommandText = "insert into datiarticoli ([tipo abbonamento]) values ('" & Replace(Tipo_abbonamentoComboBox.Text, "'", "''") & "')"
                O.ExecuteNonQuery()


            Catch

            End Try

            O.Connection.Close()
            O.Dispose()
            ' The table is reloaded so the grid shows what the database now holds, and then the
            ' saved position is restored.
            SociTableAdapter.Fill(Me.BaseDataSet.Soci)
            MDIParent1.TabControl1.Enabled = True

            SociBindingSource.Position = i
            SetEditMode(False)


        Catch ex As DBConcurrencyException
            MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", _
                                  "Accesso simultaneo", _
                                  MessageBoxButtons.OK, _
                                  MessageBoxIcon.Error)


            ' After a concurrency conflict the reload discards local changes, but edit mode stays
            ' on because SetEditMode is not called on this path.
            Me.SociTableAdapter.Fill(Me.BaseDataSet.Soci)

        Catch ex As Exception

            ' Err.Number 5 is reported to the user as a duplicate member code when another member has it.
            If Err.Number = 5 AndAlso GiaPresente(BaseDataSet.Soci, "codice", CodiceTextBox.Text) Then

                MsgBox("Il codice inserito '" & CodiceTextBox.Text & "' è già presente.", MsgBoxStyle.Critical)

            Else

                ' For any other failure, edit mode and the pending edits remain, so the user can
                ' correct the data and press Salva again.
                MsgBox(ex.Message, MsgBoxStyle.Critical)

            End If

        Finally
           

        End Try


    End Sub

    ''' <summary>
    ''' Reloading the whole table discards every unsaved change, including a row added by Nuovo.
    ''' SetbuttonState runs last because SetEditMode(False) enables the browse buttons even when no
    ''' rows exist.
    ''' </summary>
    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click

        MDIParent1.TabControl1.Enabled = True
        SociTableAdapter.Fill(Me.BaseDataSet.Soci)
        SetEditMode(False)
        SetbuttonState()
    End Sub

    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click

        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No Then Return
        Try
            ' RemoveCurrent only marks the row deleted, and UpdateAll then sends the delete. If
            ' that fails, the refill brings the row back.
            SociBindingSource.RemoveCurrent()

            TableAdapterManager.UpdateAll(Me.BaseDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            SociTableAdapter.Fill(BaseDataSet.Soci)
        End Try
        ' When the last row is deleted, this disables the record buttons.
        SetbuttonState()

    End Sub

    ''' <summary>
    ''' BtnCerca works as a toggle, and Checked means a filter is active. A click while it is
    ''' checked clears the filter and reloads the table. Otherwise the FiltroSoci dialog is shown
    ''' and a filter is built from it.
    ''' </summary>
    Private Sub BtnCerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCerca.Click
        If BtnCerca.Checked Then
            SociBindingSource.Filter = Nothing
            SociTableAdapter.Fill(BaseDataSet.Soci)

            SetbuttonState()
            BtnCerca.Checked = False
        Else
        Dim D As New FiltroSoci
            D.Owner = Me
            If D.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Each non-empty dialog field adds a prefix LIKE test, joined by " and ". For
                ' example, Nome "Ma" with Cognome "Ro" gives "[nome] like 'Ma%' and [cognome] like
                ' 'Ro%'". S starts as Nothing, which VB treats as equal to vbNullString, so the
                ' first test gets no leading " and ".
                Dim S As String
                S = Nothing
                If D.Codice.Text <> "" Then
                    S = "codice like '" & EscapeLike(D.Codice.Text) & "%'"
                End If
                If D.Nome.Text <> "" Then
                    If S <> vbNullString Then S &= " and "
                    S &= "[nome] like '" & EscapeLike(D.Nome.Text) & "%'"
                End If
                If D.CodiceFiscale.Text <> "" Then
                    If S <> vbNullString Then S &= " and "
                    S &= "[codice fiscale] like '" & EscapeLike(D.CodiceFiscale.Text) & "%'"
                End If
                If D.Cognome.Text <> "" Then
                    If S <> vbNullString Then S &= " and "
                    S &= "[cognome] like '" & EscapeLike(D.Cognome.Text) & "%'"
                End If
                If D.Telefono.Text <> "" Then
                    If S <> vbNullString Then S &= " and "
                    S &= "telefono like '" & EscapeLike(D.Telefono.Text) & "%'"
                End If
                If D.Cellulare.Text <> "" Then
                    If S <> vbNullString Then S &= " and "
                    S &= "cellulare like '" & EscapeLike(D.Cellulare.Text) & "%'"
                End If
                If D.EMail.Text <> "" Then
                    If S <> vbNullString Then S &= " and "
                    S &= "email like '" & EscapeLike(D.EMail.Text) & "%'"
                End If
                ' This is an expiry window: [fino al] must fall between today and today plus the
                ' chosen number of days. For example, 30 selects members whose end date is within
                ' the next 30 days. Dates go inside # delimiters in month/day/year order, as
                ' filter expressions read them.
                If D.CheckBox1.Checked = True Then
                    If S <> vbNullString Then S &= " and "
                    S &= "[fino al]<=#" & Format(Now.Date.AddDays(D.NumericUpDown1.Value), "MM/dd/yyyy") & "# and [fino al]>=#" & _
                    Format(Now.Date, "MM/dd/yyyy") & "#"


                End If

                ' If every dialog field is empty, S stays Nothing and the filter shows all rows,
                ' but the button is still marked as checked.
                SociBindingSource.Filter = S

                SetbuttonState()
                ' SetbuttonState disables BtnCerca when the filter matches nothing. Re-enabling it
                ' here keeps a way to clear the filter.
                BtnCerca.Enabled = True
                BtnCerca.Checked = True
            End If
        End If
    End Sub

    Private Sub Fino_alDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fino_alDateTimePicker.ValueChanged

    End Sub

    Private Sub Fino_alLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The code text changes whenever the binding moves to another record, so this handler
    ''' refreshes the subscription display and the photo. It acts only in browse mode, where the
    ''' code box is read-only.
    ''' </summary>
    Private Sub CodiceTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CodiceTextBox.TextChanged
        If sender.readonly Then
            Try
                Dim D1 As Date
                Dim D2 As Date
                ' Remaining days = [fino al] minus today. The bar spans the days from the last
                ' renewal to [fino al] and shows the days elapsed. For example, a 365-day period
                ' with 65 days left gives Maximum 365 and Value 300.
                D1 = Fino_alTextBox.Text
                D2 = Ultimo_rinnovoTextBox.Text
                Label1.Text = CStr((D1 - Now.Date).TotalDays)
                ProgressBar1.Minimum = 0
                ProgressBar1.Maximum = CInt((D1.Date - D2.Date).TotalDays)
                ProgressBar1.Value = ProgressBar1.Maximum - CDbl(Label1.Text)
            Catch
                ' This branch runs when either date text does not convert, or when the computed
                ' value falls outside the bar's range, as it does once [fino al] has passed. The
                ' bar is shown full with the expired message.
                ProgressBar1.Value = ProgressBar1.Maximum
                Label1.Text = "Abbonamento scaduto"

            End Try

            If FotoTextBox.Text <> "" Then
                PictureBox1.Visible = True
                PictureBox1.ImageLocation = FotoTextBox.Text
                ' A photo path that cannot be loaded hides the picture box instead of raising an
                ' error.
                Try
                    PictureBox1.Load()
                Catch
                    PictureBox1.Visible = False
                End Try
            Else
                PictureBox1.Visible = False


            End If
        End If
    End Sub

    ''' <summary>
    ''' The chosen file path is stored in the bound FotoTextBox, so the record keeps the path and
    ''' not the image itself.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            FotoTextBox.Text = OpenFileDialog1.FileName
            PictureBox1.Visible = True
            PictureBox1.ImageLocation = FotoTextBox.Text
            PictureBox1.Load()

        End If
    End Sub

    Private Sub QuotaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuotaTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Setting DialogResult lets a caller that opened this form with ShowDialog tell a selection
    ''' apart from a plain close.
    ''' </summary>
    Private Sub BtnSeleziona_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSeleziona.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub BtnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnChiudi.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' BtnFiltro runs the same toggle as BtnCerca and then copies BtnCerca's checked state onto
    ''' itself, so the two stay in step.
    ''' </summary>
    Private Sub BtnFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFiltro.Click
        BtnCerca_Click(sender, e)
        sender.checked = BtnCerca.Checked

    End Sub

    ''' <summary>
    ''' The report table in Rptdata.mdb is emptied and then refilled from every row the binding
    ''' source exposes, so an active filter limits the list. The loop moves the position row by row
    ''' and reads the bound text boxes, which update on each move. Each move also triggers the
    ''' code-change refresh.
    ''' </summary>
    Private Sub ElencoToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElencoToolStripMenuItem2.Click

        Dim cs As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\ComponenteStampa\Rptdata.mdb"

        Dim p As Process
        Dim c As New OleDbConnection
        c.ConnectionString = cs
        c.Open()
        Dim oldposition As Integer = SociBindingSource.Position
        Dim oc As New OleDbCommand
        oc.Connection = c
        oc.CommandText = "delete from [anagrafica soci-dettagli]"
        oc.ExecuteNonQuery()
        Try
        SociBindingSource.MoveFirst()
        For i = 0 To SociBindingSource.Count - 1

            oc.CommandText = "insert into [anagrafica soci-dettagli] (codice,[nome],[cognome],[codice fiscale],[data di nascita],[cap],[città]," & _
            "provincia,indirizzo,telefono,cellulare,fax,[e-mail],web,[luogo di nascita],[tipo socio],carica) values('" & Replace(CodiceTextBox.Text, "'", "''") & "','" & _
            Replace(NomeTextBox.Text, "'", "''") & "','" & ToSql(CognomeTextBox.Text) & "','" & Replace(Codice_fiscaleTextBox.Text, "'", "''") & "','" & _
            Replace(Data_di_nascitaTextBox.Text, "'", "''") & "','" & ToSql(CAPTextBox.Text) & "','" & ToSql(CittaTextBox.Text) & "','" & ToSql(ProvinciaTextBox.Text) & "','" & _
             Replace(IndirizzoTextBox.Text, "'", "''") & "','" & Replace(TelefonoTextBox.Text, "'", "''") & "','" & Replace(CellulareTextBox.Text, "'", "''") & "','" & _
            Replace(FaxTextBox.Text, "'", "''") & "','" & Replace(EmailTextBox.Text, "'", "''") & "','" & Replace(WebTextBox.Text, "'", "''") & "','" & _
            Replace(Luogo_di_nascitaTextBox.Text, "'", "''") & "','" & Replace(Tipo_socioTextBox.Text, "'", "''") & "','" & Replace(CaricaTextBox.Text, "'", "''") & "')"
            oc.ExecuteNonQuery()

            SociBindingSource.MoveNext()
        Next
        Finally
        c.Close()
        SociBindingSource.Position = oldposition
        End Try

        ' printprw.exe receives pipe-separated arguments: this form's window handle, the report
        ' folder and the report name.
        p = New Process
        p.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\printprw.exe"
        p.StartInfo.Arguments = "|" & Handle.ToString() & " |" & Application.StartupPath & "\ComponenteStampa\Report\Anagrafica soci\|Anagrafica soci"
        p.Start()


    End Sub

    ''' <summary>
    ''' rptmanager.exe receives the report folder and name with no window handle.
    ''' </summary>
    Private Sub ElencoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElencoToolStripMenuItem.Click
        Dim p As New Process
        p.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\rptmanager.exe"
        p.StartInfo.Arguments = " |" & Application.StartupPath & "\ComponenteStampa\Report\Anagrafica soci|Anagrafica soci"
        p.Start()
    End Sub

    ''' <summary>
    ''' Only the current record is written into the report's header table, after it is emptied, and
    ''' then the same print program is started for that single record.
    ''' </summary>
    Private Sub SchedaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchedaToolStripMenuItem1.Click
        Dim cs As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\ComponenteStampa\Rptdata.mdb"

        Dim p As Process
        Dim c As New OleDbConnection
        c.ConnectionString = cs
        c.Open()
        Dim oc As New OleDbCommand
        oc.Connection = c
        oc.CommandText = "delete from [scheda anagrafica soci-intestazione]"
        oc.ExecuteNonQuery()


        oc.CommandText = "insert into [scheda anagrafica soci-intestazione] (codice,[nome],[cognome],[codice fiscale],[luogo di nascita],indirizzo,cap,città,provincia,nazione,telefono,cellulare,fax,[e-mail],web,[data di nascita],[tipo socio],[carica],foto,[note]) values('" & Replace(CodiceTextBox.Text, "'", "''") & "','" & _
        Replace(NomeTextBox.Text, "'", "''") & "','" & ToSql(CognomeTextBox.Text) & "','" & Replace(Codice_fiscaleTextBox.Text, "'", "''") & "','" & _
        Replace(Luogo_di_nascitaTextBox.Text, "'", "''") & "','" & Replace(IndirizzoTextBox.Text, "'", "''") & "','" & Replace(CAPTextBox.Text, "'", "''") & "','" & _
        Replace(CittaTextBox.Text, "'", "''") & "','" & Replace(ProvinciaTextBox.Text, "'", "''") & "','" & _
         Replace(NazioneTextBox.Text, "'", "''") & "','" & Replace(TelefonoTextBox.Text, "'", "''") & "','" & Replace(CellulareTextBox.Text, "'", "''") & "','" & _
        Replace(FaxTextBox.Text, "'", "''") & "','" & Replace(EmailTextBox.Text, "'", "''") & "','" & Replace(WebTextBox.Text, "'", "''") & "','" & _
        Replace(Data_di_nascitaTextBox.Text, "'", "''") & "','" & Replace(Tipo_socioTextBox.Text, "'", "''") & "','" & Replace(CaricaTextBox.Text, "'", "''") & "','" & Replace(FotoTextBox.Text, "'", "''") & "','" & Replace(NoteTextBox.Text, "'", "''") & "')"

        oc.ExecuteNonQuery()

        c.Close()

        p = New Process
        p.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\printprw.exe"
        p.StartInfo.Arguments = "|" & Handle.ToString() & " |" & Application.StartupPath & "\ComponenteStampa\Report\Scheda anagrafica soci\|Scheda anagrafica soci"
        p.Start()


    End Sub

    ''' <summary>
    ''' This starts the same report manager for the single-record report.
    ''' </summary>
    Private Sub SchedaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchedaToolStripMenuItem.Click
        Dim p As New Process
        p.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\rptmanager.exe"
        p.StartInfo.Arguments = " |" & Application.StartupPath & "\ComponenteStampa\Report\Scheda anagrafica soci|Scheda anagrafica soci"
        p.Start()
    End Sub

    ''' <summary>
    ''' This starts the report manager for the card report.
    ''' </summary>
    Private Sub TesseraToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TesseraToolStripMenuItem1.Click
        Dim p As New Process
        p.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\rptmanager.exe"
        p.StartInfo.Arguments = " |" & Application.StartupPath & "\ComponenteStampa\Report\Tessera|Tessera"
        p.Start()
    End Sub

    ''' <summary>
    ''' Prints a membership card for the current record. An external program first draws a barcode
    ''' image. Then the organisation's name and logo are read from the main database, and the card
    ''' data is written into Rptdata.mdb for the print program.
    ''' </summary>
    Private Sub TesseraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TesseraToolStripMenuItem.Click
        Dim ra As String
        Dim lo As String
        Dim cs As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\ComponenteStampa\Rptdata.mdb"

        Dim p As Process
        Dim c As New OleDbConnection
        c.ConnectionString = SociTableAdapter.Connection.ConnectionString
        c.Open()
        Dim rd As OleDbDataReader
        Dim myFile As String
        ' GetTempFileName creates an empty temporary file. Appending ".bmp" gives a new path,
        ' which is passed to CBarre.exe as the output file.
        myFile = System.IO.Path.GetTempFileName + ".bmp"
        p = New Process
        p.StartInfo.FileName = Application.StartupPath & "\CBarre.exe"
        p.StartInfo.Arguments = "!" & CBarreTextBox.Text & "!CB!" & myFile
        p.Start()
        ' The code waits for CBarre.exe to exit so the image exists before its path is stored and
        ' printed.
        p.WaitForExit()
        Dim oc As New OleDbCommand
        oc.Connection = c
        ' Only the first row of [aazienda] is read, for the logo and the organisation name.
        oc.CommandText = "select * from [aazienda]"
        rd = oc.ExecuteReader
        rd.Read()
        lo = rd.Item("logo")
        ra = rd.Item("ragione sociale")

        c.Close()
        ' The same connection object is closed and pointed at Rptdata.mdb, and closing it also
        ' ends the open reader.
        c.ConnectionString = cs
        c.Open()
        oc.CommandText = "delete from [tessera-intestazione]"
        oc.ExecuteNonQuery()

        ' The barcode image's path goes into [Codice a barre], alongside the stored text-box
        ' values of the current record.
        oc.CommandText = "insert into [tessera-intestazione] (associazione,logo,codice,[nome],[cognome],[codice fiscale],[tipo abbonamento],indirizzo,cap,città,provincia,nazione,categoria,[fino al],[iscritto dal],[ultimo rinnovo],[data di nascita],[tipo socio],[carica],foto,[luogo di nascita],[note],[Codice a barre]) values('" & _
        ToSql(ra) & "','" & _
         Replace(lo, "'", "''") & "','" & Replace(CodiceTextBox.Text, "'", "''") & "','" & _
        Replace(NomeTextBox.Text, "'", "''") & "','" & ToSql(CognomeTextBox.Text) & "','" & Replace(Codice_fiscaleTextBox.Text, "'", "''") & "','" & Replace(Tipo_abbonamentoTextBox.Text, "'", "''") & "','" & Replace(IndirizzoTextBox.Text, "'", "''") & "','" & Replace(CAPTextBox.Text, "'", "''") & "','" & _
        Replace(CittaTextBox.Text, "'", "''") & "','" & Replace(ProvinciaTextBox.Text, "'", "''") & "','" & _
         Replace(NazioneTextBox.Text, "'", "''") & "','" & Replace(CategoriaTextBox.Text, "'", "''") & "','" & _
        Replace(Fino_alTextBox.Text, "'", "''") & "','" & Replace(Iscritto_dalTextBox.Text, "'", "''") & "','" & _
        Replace(Ultimo_rinnovoTextBox.Text, "'", "''") & "','" & Replace(Data_di_nascitaTextBox.Text, "'", "''") & "','" & Replace(Tipo_socioTextBox.Text, "'", "''") & "','" & Replace(CaricaTextBox.Text, "'", "''") & "','" & Replace(FotoTextBox.Text, "'", "''") & _
        "','" & ToSql(Luogo_di_nascitaTextBox.Text) & "','" & ToSql(NoteTextBox.Text) & "','" & Replace(myFile, "'", "''") & "')"

        oc.ExecuteNonQuery()

        c.Close()

        p = New Process
        p.StartInfo.FileName = Application.StartupPath & "\ComponenteStampa\printprw.exe"
        p.StartInfo.Arguments = "|" & Handle.ToString() & " |" & Application.StartupPath & "\ComponenteStampa\Report\Tessera\|Tessera"
        p.Start()


    End Sub

 
 
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

   
End Class
