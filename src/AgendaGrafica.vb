''' <summary>
''' Weekly appointment planner that draws seven days of 15-minute slots from 8:00 into DataGridView1
''' and keeps each appointment's id in the same cell of a parallel DataGridView2. Entering a cell
''' reads that id to filter AppuntamentiBindingSource, so the bound detail controls show the chosen
''' appointment. New and Modify switch SetEditMode on, which lists free start slots
''' (FillOrarioInizio); picking a start fills the end list (FillOrarioFine). Save or delete writes
''' through TableAdapterManager, reloads the table and redraws the grid. The NuovoAppuntamento and
''' SaveInProgress flags are shared by these handlers and decide how the slot lists are built and
''' when the lists are skipped.
''' </summary>
Public Class AgendaGrafica

    ''' <summary>
    ''' Read by FillOrarioInizio and FillOrarioFine: when False, the slots of the appointment being
    ''' edited count as free, so it can keep or move its own time.
    ''' </summary>
    Dim NuovoAppuntamento As Boolean                   'Nuovo (true) o modifica (false)

    ''' <summary>
    ''' True only while BtnSalva_Click runs, so the LostFocus and SelectedIndexChanged handlers do
    ''' not rebuild the time lists from a table that is being saved and refilled.
    ''' </summary>
    Dim SaveInProgress As Boolean

    Private Sub AppuntamentiBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits the focused control's value, and EndEdit pushes the current row into
        ' the DataSet; UpdateAll would not see an edit still pending in the binding source.
        Me.Validate()
        Convalida(Me, Me.AppuntamentiBindingSource)
        Me.AppuntamentiBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

    End Sub

    Private Sub AgendaGrafica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string must be set before the first Fill; it points the Jet OLE DB
        ' provider at the file PathArchivio & DBName, quoted so a path with spaces still parses.
        AppuntamentiTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"

        ' Mono's Binding constructor drops its formattingEnabled argument, and with it the times' format.
        For Each c As Control In {OraTextBox, FinoTextBox, FinoComboBox}
            ' Each of these controls must already have at least one binding, or DataBindings(0)
            ' throws.
            c.DataBindings(0).FormattingEnabled = True
        Next
        ' Loads every appointment; UpdateGrid and the slot lists then filter this one table by
        ' date through DataViews.
        Me.AppuntamentiTableAdapter.Fill(Me.BaseDataSet.Appuntamenti)

        ' SetEditMode(False) enables Modifica and Elimina, so SetbuttonState has to run after it
        ' to turn them off again when the table is empty.
        SetEditMode(False)
        SetbuttonState()
        UpdateGrid()

        'disabilita menu/pulsanti per modifica/eliminazione se il record è vuoto
        If Me.DataGridView1.SelectedCells(0).Value = "" Then
            ' An empty cell holds Nothing, which equals "" under VB string comparison, so a free
            ' starting slot leaves modify and delete disabled.
            BtnModifica.Enabled = False
            BtnElimina.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds both grids empty: seven columns from DateTimePicker1's date and 48 rows, one per
    ''' quarter hour, so the last row header is 8:00 plus 47 × 15 minutes = 19:45.
    ''' </summary>
    Function ClearGrid()

        Dim i As Integer
        Dim ora As DateTime = #8:00:00 AM#

        ' Only DataGridView1 is shown again at the end, so DataGridView2 stays a hidden map from
        ' cell to appointment id.
        DataGridView1.Visible = False
        DataGridView2.Visible = False

        DataGridView1.Rows.Clear()
        DataGridView1.Columns.Clear()

        DataGridView2.Rows.Clear()
        DataGridView2.Columns.Clear()

        'crea colonne
        For i = 0 To 6
            ' The header is the weekday name and day number in the current culture, for example
            ' "lunedì 5".
            DataGridView1.Columns.Add(i, Format(DateTimePicker1.Value.AddDays(i), "dddd d"))
            ' 0 is NotSortable; row order has to stay tied to the time slots that the row index
            ' encodes.
            DataGridView1.Columns(i).SortMode = 0

            DataGridView2.Columns.Add(i, Format(DateTimePicker1.Value.AddDays(i), "dddd d"))

        Next


        'crea Righe

        For i = 0 To 47
            DataGridView1.Rows.Add()
            ' BtnNuovo reads this header text back as the start time of a new appointment.
            DataGridView1.Rows(i).HeaderCell.Value = Format(ora, "H:mm")
            ora = ora.AddMinutes(15)

            DataGridView2.Rows.Add()
        Next

        DataGridView1.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridView1.Visible = True

        Return 1

    End Function

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

        UpdateGrid()

    End Sub

    ''' <summary>
    ''' Redraws the week: for each day it filters the appointments by date and maps each start time
    ''' to a row as (hour − 8) × 4 + minute / 15, so 9:30 gives 4 + 2 = 6.
    ''' </summary>
    Sub UpdateGrid()

        Dim AppuntamentiDV As DataView

        '--Colori celle appuntamenti----'
        Dim colore(30) As Color                     'vettore di colori

        ' Only entries 0 to 9 are filled; the counter c cycles through exactly these ten.
        colore(0) = Color.Khaki                     '0
        colore(1) = Color.SeaShell                  '1
        colore(2) = Color.LightSteelBlue            '2
        colore(3) = Color.NavajoWhite               '3
        colore(4) = Color.Wheat                     '4
        colore(5) = Color.Beige                     '5
        colore(6) = Color.Bisque                    '6
        colore(7) = Color.LightBlue                 '7
        colore(8) = Color.LightSalmon               '8
        colore(9) = Color.LightSkyBlue              '9

        Dim c As Integer                            'indice degli 'appuntamenti multipli 
        Dim fine As Integer
        Dim ora As DateTime                         'ora d'inizio appuntamento
        Dim finoora As DateTime                     'ora di fine appuntamento
        Dim rowid As Integer                        'rowindex dell'appuntamento nel datagrid

        '--Inizializzazioni-------------------'

        c = 0
        AppuntamentiDV = New DataView(BaseDataSet.Appuntamenti)
        ' Clearing first drops the cells, colours and ids of the previous week before anything is
        ' drawn.
        ClearGrid()

        AppuntamentiDV.Table = Me.BaseDataSet.Tables("appuntamenti")


        'Visualizza appuntamenti-----------------------------------'

        Dim Giorno As Integer

        For Giorno = 0 To 6


            ' DataView filter expressions take dates as #month/day/year# literals, hence this
            ' fixed format.
            AppuntamentiDV.RowFilter = "[data] = #" & Format(DateTimePicker1.Value.AddDays(Giorno), "MM/dd/yyyy") & "#"


            Dim cliente As String = Nothing


            Dim i As Integer

            ' Walks the day's rows from last to first through Count − i.
            For i = 1 To AppuntamentiDV.Count


                ora = AppuntamentiDV(AppuntamentiDV.Count - i)("ora")
                rowid = (ora.Hour - 8) * 4 + ora.Minute / 15
                ' A start before 8:00 gives a negative row and ends this day's loop, so the rows
                ' still left for that day are not drawn.
                If rowid < 0 Then Exit For

                DataGridView1.Rows(rowid).Cells(Giorno).Style.BackColor = colore(c)
                DataGridView1.Rows(rowid).Cells(Giorno).Value = AppuntamentiDV(AppuntamentiDV.Count - i)("cliente")
                ' Same row and column in DataGridView2, so CellEnter can find the id of the
                ' appointment shown in DataGridView1.
                DataGridView2.Rows(rowid).Cells(Giorno).Value = AppuntamentiDV(AppuntamentiDV.Count - i)("id")

                If Not (IsDBNull(AppuntamentiDV(AppuntamentiDV.Count - i)("fino"))) Then
                    finoora = AppuntamentiDV(AppuntamentiDV.Count - i)("fino")

                    ' Last row covered by the appointment; 9:30 to 10:00 gives 8 − 1 = 7, so rows
                    ' 6 and 7 are coloured. An end after 20:00 gives a row past 47, and Rows(j)
                    ' throws.
                    fine = (finoora.Hour - 8) * 4 + finoora.Minute / 15 - 1 'rownumber fine appuntamento
                    ' Continuation rows get colour only, with no name or id, so selecting them
                    ' behaves like a free slot.
                    For j = rowid + 1 To fine

                        DataGridView1.Rows(j).Cells(Giorno).Style.BackColor = colore(c)

                    Next

                End If

                ' The colour index is not reset per day, so colours keep cycling across the whole
                ' week.
                c = c + 1
                If c = 10 Then
                    c = 0
                End If


            Next

        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Rounds the minutes down to a quarter hour; exact multiples of 15 are left as they are, so
    ''' 10:37 becomes 10:30 and 10:45 stays 10:45.
    ''' </summary>
    Private Sub OraDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim minuti As Integer
        Dim oraRarrotondata As Date

        minuti = Minute(sender.value)

        If minuti > 0 And minuti < 15 Then
            minuti = 0
        End If

        If minuti > 15 And minuti < 30 Then
            minuti = 15
        End If

        If minuti > 30 And minuti < 45 Then
            minuti = 30
        End If

        If minuti > 45 Then
            minuti = 45
        End If

        oraRarrotondata = CDate(Hour(CDate(sender.value)) & "." & minuti)

        sender.text = Format(oraRarrotondata, "H:mm")

    End Sub

    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter

        ' CellEnter can fire while nothing is selected, for example during a rebuild, and
        ' SelectedCells(0) would then throw.
        If DataGridView1.SelectedCells.Count = 0 Then Exit Sub

        Dim ora As DateTime = #8:00:00 AM#
        Dim rowid As Integer                        'rowindex dell'appuntamento nel datagrid
        Dim colid As Integer                        'colindex


        rowid = DataGridView1.SelectedCells(0).RowIndex
        colid = DataGridView1.SelectedCells(0).ColumnIndex

        ora = ora.AddMinutes(15 * rowid)

        DataGridView2.ClearSelection()
        ' Mirrors the entered cell into DataGridView2 so that its hidden id can be read through
        ' SelectedCells.
        DataGridView2.Rows(e.RowIndex).Cells(e.ColumnIndex).Selected = True

        If DataGridView2.SelectedCells(0).Value = Nothing Then
            Panel1.Visible = True
        Else
            ' Narrows the binding source to the one row, for example "[id] = 12", so the bound
            ' fields, Modifica and Elimina all act on that appointment.
            Me.AppuntamentiBindingSource.Filter = "[id] = " & DataGridView2.SelectedCells(0).Value
            Panel1.Visible = False
        End If
    End Sub

    Private Sub DataGridView1_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellLeave


    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView2.SelectedCells.Count < 1 Then Exit Sub

        ' The value is the id held in DataGridView2; an empty cell compares as 0, so free slots
        ' disable modify and delete.
        If DataGridView2.SelectedCells(0).Value > 0 Then
            BtnElimina.Enabled = True
            BtnModifica.Enabled = True
        Else
            BtnElimina.Enabled = False
            BtnModifica.Enabled = False
        End If

    End Sub

    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click

        NuovoAppuntamento = True

        'RIPRISTINA DataDateTimePicker al punto di partenza
        Me.AppuntamentiBindingSource.AddNew()
        Me.AppuntamentiBindingSource.Position = Me.AppuntamentiBindingSource.Count - 1
        Me.DataDateTimePicker.Text = Nothing
        ' The date comes from the selected column's offset from the week start; it must be set
        ' before SetEditMode, because FillOrarioInizio filters by this picker's date.
        DataDateTimePicker.Value = Me.DateTimePicker1.Value.AddDays(Me.DataGridView1.SelectedCells(0).ColumnIndex)
        Me.SetEditMode(True)
        ' Uses the selected row's header ("H:mm") as the start time, after SetEditMode has filled
        ' the list of free starts.
        Me.OraComboBox.Text = Me.DataGridView1.Rows(Me.DataGridView1.SelectedCells(0).RowIndex).HeaderCell.Value
        Panel1.Visible = False
    End Sub

    Private Sub SetEditMode(ByVal Enabled As Boolean)

        'campi
        For Each ctrl As Control In TabPage1.Controls
            ' DirectCast throws InvalidCastException for anything that is not a TextBox, and the
            ' empty Catch skips it, so only text boxes change.
            Try
                With DirectCast(ctrl, TextBox)
                    .ReadOnly = Not Enabled
                    ' Copying ClienteTextBox's colour keeps read-only boxes from turning grey.
                    .BackColor = Me.ClienteTextBox.BackColor

                End With


            Catch ex As InvalidCastException

            End Try
        Next

        'menu
        BtnNuovo.Enabled = Not Enabled
        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled
        ' The grid, the calendar and the window's control box are locked during an edit, so the
        ' week and the selection cannot change under an unsaved record.
        DataGridView1.Enabled = Not Enabled
        ControlBox = Not Enabled
        BtnAdatta.Enabled = Not Enabled

        ' The bound read-only text boxes are swapped for the picker and combos that are used while
        ' editing.
        DataDateTimePicker.Visible = Enabled
        DataTextBox.Visible = Not Enabled
        OraComboBox.Visible = Enabled
        OraTextBox.Visible = Not Enabled
        FinoComboBox.Visible = Enabled
        FinoTextBox.Visible = Not Enabled

        Button1.Visible = Enabled
        Button2.Visible = Enabled

        'calendario
        DateTimePicker1.Enabled = Not Enabled

        If Enabled Then FillOrarioInizio()


    End Sub

    ''' <summary>
    ''' Lists the free start times for DataDateTimePicker's date; SlotLibero(i) is set True when
    ''' slot i is taken, and every slot still False is offered.
    ''' </summary>
    Sub FillOrarioInizio()

        Dim ora_iniziofrom As DateTime

        Dim i As Integer
        Dim Appuntamenti1DV As DataView
        Dim SelIniIdx As String
        Dim SelFinIdx As String
        Dim ora As DateTime
        Dim IdxApp As Integer
        Dim finoora As DateTime

        ora_iniziofrom = #8:00:00 AM#
        SelFinIdx = ""
        SelIniIdx = ""


        If NuovoAppuntamento = False Then
            ' SelIniIdx is a String holding the computed index; it is compared with Integer
            ' indexes below through implicit conversion.
            SelIniIdx = (Hour(CDate(Me.OraTextBox.Text)) - 8) * 4 + Minute(CDate(Me.OraTextBox.Text)) / 15

            ' An empty end time is replaced by the start time, which writes into the bound
            ' FinoTextBox.
            If Me.FinoTextBox.Text = "" Then Me.FinoTextBox.Text = Me.OraTextBox.Text
            SelFinIdx = (Hour(CDate(Me.FinoTextBox.Text)) - 8) * 4 + Minute(CDate(Me.FinoTextBox.Text)) / 15
        End If

        OraComboBox.Items.Clear()

        Appuntamenti1DV = New DataView(BaseDataSet.Appuntamenti)
        Appuntamenti1DV.Table = Me.BaseDataSet.Tables("appuntamenti")
        Appuntamenti1DV.RowFilter = "[data] = #" & Format(DataDateTimePicker.Value, "MM/dd/yyyy") & "#"

        'Array inizialmente completo
        Dim SlotLibero(47) As Boolean

        'Trovare i punti in cui l'array è "false" e aggiungerli ad orainizio combo
        For i = 1 To Appuntamenti1DV.Count

            ora = Appuntamenti1DV(Appuntamenti1DV.Count - i)("ora")
            ' For example, an appointment from 9:00 to 9:30 marks slots 4 and 5.
            IdxApp = (ora.Hour - 8) * 4 + ora.Minute / 15
            If IdxApp < 0 Then Exit For


            SlotLibero(IdxApp) = True
            ' When editing, the record's own start slot is freed again so that its current time
            ' stays selectable.
            If NuovoAppuntamento = False AndAlso IdxApp = SelIniIdx Then SlotLibero(IdxApp) = False

            If Not (IsDBNull(Appuntamenti1DV(Appuntamenti1DV.Count - i)("fino"))) Then
                finoora = Appuntamenti1DV(Appuntamenti1DV.Count - i)("fino")

                Dim fine As Integer
                fine = (finoora.Hour - 8) * 4 + finoora.Minute / 15 - 1 'rownumber fine appuntamento

                ' An end after 20:00 makes j exceed 47, and SlotLibero(j) throws.
                For j = IdxApp + 1 To fine

                    SlotLibero(j) = True

                    ' Occupied slots are matched to the edited record only through its start
                    ' index.
                    If NuovoAppuntamento = False AndAlso IdxApp = SelIniIdx Then SlotLibero(j) = False

                Next

            End If

        Next



        'associa a combobox oraIniziofrom le ore non utilizzate
        For i = 0 To 47
            ' Turns each free index back into a time; ora_iniziofrom advances on every index,
            ' taken or free, to stay in step.
            If SlotLibero(i) = False Then
                OraComboBox.Items.Add(Format(ora_iniziofrom, "H:mm"))
            End If
            ora_iniziofrom = ora_iniziofrom.AddMinutes(15)


        Next

        ' Raises SelectedIndexChanged and so fills the end list; with no free slot nothing is
        ' selected and the end list is emptied.
        If OraComboBox.Items.Count > 0 Then
            OraComboBox.SelectedIndex = 0
        Else
            FinoComboBox.Items.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Lists end times from the chosen start plus 15 minutes up to the start of the next later
    ''' appointment that day, or up to 20:00 when there is none.
    ''' </summary>
    Sub FillOrarioFine()

        Dim ora_iniziofrom As DateTime
        Dim ora As DateTime
        Dim IdxApp As Integer
        Dim SelFinIdx As String
        Dim SelIniIdx As String


        SelIniIdx = ""
        SelFinIdx = ""

        If NuovoAppuntamento = False Then
            SelIniIdx = (Hour(CDate(Me.OraTextBox.Text)) - 8) * 4 + Minute(CDate(Me.OraTextBox.Text)) / 15

            If Me.FinoTextBox.Text = "" Then Me.FinoTextBox.Text = Me.OraTextBox.Text
            SelFinIdx = (Hour(CDate(Me.FinoTextBox.Text)) - 8) * 4 + Minute(CDate(Me.FinoTextBox.Text)) / 15
        End If

        'ore a partire da orainizio 
        ora_iniziofrom = CDate(OraComboBox.Text)
        ora_iniziofrom = ora_iniziofrom.AddMinutes(15)

        'svuota combo
        Me.FinoComboBox.Items.Clear()

        Dim Appuntamenti2DV As DataView
        Appuntamenti2DV = New DataView(BaseDataSet.Appuntamenti)
        Appuntamenti2DV.Table = Me.BaseDataSet.Tables("appuntamenti")
        Appuntamenti2DV.RowFilter = "[data] = #" & Format(DataDateTimePicker.Value, "MM/dd/yyyy") & "#"

        ' min is the last end slot allowed, 47 (20:00) by default; minappuntamento holds the
        ' nearest later start found, and 100 means none yet.
        Dim min As Integer = 47
        Dim minappuntamento As Integer = 100
        Dim inizio As Integer
        Dim i As Integer
        ' Index of the chosen start, worked out the same way as in UpdateGrid.
        inizio = (Hour(CDate(OraComboBox.Text)) - 8) * 4 + Minute(CDate(OraComboBox.Text)) / 15

        For i = 1 To Appuntamenti2DV.Count


            ora = Appuntamenti2DV(Appuntamenti2DV.Count - i)("ora")
            IdxApp = (ora.Hour - 8) * 4 + ora.Minute / 15

            If IdxApp < 0 Then Exit For

            ' When editing, the appointment's own start is pushed to the nearest start found so far
            ' (the sentinel 100 at first) so it does not cap its own end list.
            If NuovoAppuntamento = False AndAlso IdxApp = SelIniIdx Then
                IdxApp = minappuntamento

            End If

            ' Only starts strictly after the chosen one can cap the end, and the nearest one wins.
            If IdxApp > inizio Then
                If IdxApp < minappuntamento Then
                    min = IdxApp - 1
                    minappuntamento = IdxApp
                End If
            End If

        Next


        ' Adds min − inizio + 1 times: start 9:00 (4) with the next appointment at 10:00 (8) gives
        ' min 7 and 9:15, 9:30, 9:45, 10:00; with nothing later, 44 times up to 20:00.
        For i = 0 To min - inizio

            FinoComboBox.Items.Add(Format(ora_iniziofrom, "H:mm"))
            ora_iniziofrom = ora_iniziofrom.AddMinutes(15)

        Next

        If FinoComboBox.Items.Count > 0 Then
            FinoComboBox.SelectedIndex = 0
        End If

    End Sub

    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click

        ' At least one of customer and collaborator must be filled before saving.
        If Me.ClienteTextBox.Text = "" And Me.CollaboratoreTextBox.Text = "" Then
            MsgBox("Selezionare un socio o un cliente.", MsgBoxStyle.Information, Application.ProductName)
            Exit Sub
        End If

        SaveInProgress = True

        Dim CurrentRecord As Integer = Me.AppuntamentiBindingSource.Position

        Try


            Me.Validate()
            Convalida(Me, Me.AppuntamentiBindingSource)
            Me.AppuntamentiBindingSource.EndEdit()
            ' Same order as in the toolbar save: Validate, Convalida, EndEdit and then UpdateAll.
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

            ' Reloading picks up the stored ids, which UpdateGrid writes into DataGridView2.
            Me.AppuntamentiTableAdapter.Fill(Me.BaseDataSet.Appuntamenti)

            ' Turns the main window's tab control back on and leaves edit mode only when the save
            ' worked; after an error the form stays in edit mode.
            MDIParent1.TabControl1.Enabled = True
            SetEditMode(False)

        Catch exc As DBConcurrencyException
            MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", _
                                  "Accesso simultaneo", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Refills from the database, which drops this form's pending changes.
            Me.AppuntamentiTableAdapter.Fill(Me.BaseDataSet.Appuntamenti)
        Catch ex As Exception
            ' Error number 5 is shown as a duplicate-code message; any other error shows its own
            ' text.
            If Err.Number = 5 Then
                MsgBox("Il codice inserito è già presente.", MsgBoxStyle.Critical)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
        Finally

        End Try

        ' Runs on success and failure alike, with SaveInProgress still True so that the rebuild
        ' does not refill the time lists.
        UpdateGrid()
        SaveInProgress = False
    End Sub

    Private Sub OraDateTimePicker_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
    End Sub

    Private Sub OraDateTimePicker_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click
        If (MsgBox("Eliminare il record selezionato?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No) Then Exit Sub

        Try
            ' Removes the record the binding source points at, which CellEnter has filtered to the
            ' selected appointment.
            Me.AppuntamentiBindingSource.RemoveCurrent()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            ' After a failed write, reloading throws away the pending deletion.
            Me.AppuntamentiTableAdapter.Fill(Me.BaseDataSet.Appuntamenti)
        End Try
        UpdateGrid()

        ' The deleted slot is now empty, so modify and delete are turned off until another
        ' appointment is selected.
        BtnModifica.Enabled = False
        BtnElimina.Enabled = False

    End Sub

    Private Sub SetbuttonState()

        ' With no records, only Nuovo is left as SetEditMode(False) set it.
        If Me.AppuntamentiBindingSource.Count = 0 Then

            BtnModifica.Enabled = False
            BtnAnnulla.Enabled = False
            BtnElimina.Enabled = False
            BtnSalva.Enabled = False
        Else
            BtnSalva.Enabled = False
            BtnAnnulla.Enabled = False
            BtnModifica.Enabled = True
            BtnElimina.Enabled = True

        End If

    End Sub

    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click


        Dim OraInizio As String
        Dim OraFine As String

        'memorizzazione degli orari selezionati
        OraInizio = Me.OraTextBox.Text
        OraFine = Me.FinoTextBox.Text

        NuovoAppuntamento = False

        Me.SetEditMode(True)
        Me.ClienteTextBox.Focus()
        ' The original start is in the list because its own slots were freed; the end is set last,
        ' after any end list refilled by the start selection.
        Me.OraComboBox.Text = OraInizio

        Me.FinoComboBox.Text = OraFine

    End Sub

    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click

        ' Refilling drops unsaved edits, including a row added by BtnNuovo.
        Me.AppuntamentiTableAdapter.Fill(Me.BaseDataSet.Appuntamenti)
        SetEditMode(False)

        If DataGridView2.SelectedCells.Count < 1 Then Exit Sub

        If DataGridView2.SelectedCells(0).Value > 0 Then
            BtnElimina.Enabled = True
            BtnModifica.Enabled = True
        Else
            BtnElimina.Enabled = False
            BtnModifica.Enabled = False
        End If

        ' Shows Panel1 again when the selected slot is empty, as CellEnter does.
        If DataGridView1.SelectedCells.Count > 0 AndAlso DataGridView2.SelectedCells(0).Value = Nothing Then
            Panel1.Visible = True
        End If


    End Sub

    Private Sub DataDateTimePicker_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataDateTimePicker.DropDown
    End Sub

    Private Sub DataDateTimePicker_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataDateTimePicker.LostFocus

        ' Changing the date in edit mode recomputes the free starts for the new day; this is
        ' skipped during a save, and the picker is visible only in edit mode.
        If SaveInProgress = True Then Exit Sub

        If DataDateTimePicker.Visible = True Then

            Me.FillOrarioInizio()

        End If

    End Sub

    Private Sub DataDateTimePicker_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataDateTimePicker.TextChanged
    End Sub

    Private Sub DataDateTimePicker_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataDateTimePicker.Validated
    End Sub

    Private Sub DataDateTimePicker_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DataDateTimePicker.Validating
    End Sub

    Private Sub DataDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataDateTimePicker.ValueChanged
    End Sub


    Private Sub OraComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OraComboBox.SelectedIndexChanged
        ' Each choice of start rebuilds the end list, except during a save.
        If SaveInProgress = True Then Exit Sub
        FillOrarioFine()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Opens the customer form modally with its second toolbar; on OK the code and company name
        ' go into ClienteTextBox as "(Cod. code) name".
        Dim finestraClienti As New AClienti


        finestraClienti.ToolStrip1.Visible = False
        finestraClienti.ToolStrip2.Visible = True

        finestraClienti.ControlBox = True


        finestraClienti.MinimizeBox = False
        finestraClienti.MaximizeBox = False


        finestraClienti.ShowDialog()

        If finestraClienti.DialogResult = Windows.Forms.DialogResult.OK Then
            ClienteTextBox.Text = "(Cod. " & finestraClienti.CodiceTextBox.Text & ") " & finestraClienti.Ragione_socialeTextBox.Text
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Same pattern for members: on OK the code, first name and surname go into
        ' CollaboratoreTextBox.
        Dim finestraSoci As New Soci

        finestraSoci.ToolStrip1.Visible = False
        finestraSoci.ToolStrip2.Visible = True

        finestraSoci.ControlBox = True


        finestraSoci.MinimizeBox = False
        finestraSoci.MaximizeBox = False


        finestraSoci.ShowDialog()

        If finestraSoci.DialogResult = Windows.Forms.DialogResult.OK Then
            CollaboratoreTextBox.Text = "(Cod. " & finestraSoci.CodiceTextBox.Text & ") " & finestraSoci.NomeTextBox.Text & " " & finestraSoci.CognomeTextBox.Text
        End If
    End Sub

    Private Sub BtnAdatta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdatta.Click
        ' Closing first gives the main window back (Mono enables it again only on Close); disposing frees the form.
        Me.Close()
        Me.Dispose()
    End Sub
End Class
