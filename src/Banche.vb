''' <summary>
''' Maintains the Banche table of an Access database through a bound form that switches between a
''' browse mode and an edit mode. The table is filled on load and refilled after saves, cancels and
''' failed deletes. SetEditMode and SetbuttonState keep the buttons, the grid and the text boxes in
''' step with the mode. Nuovo and Modifica enter edit mode, and only a successful Salva or an
''' Annulla leaves it; Salva commits through the binding source and the table adapter manager before
''' reloading.
''' </summary>
Public Class Banche

    Private Sub Banche_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The Jet connection string is built from PathArchivio and DBName on each load, before the
        ' first Fill uses it.
        BancheTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & _
          PathArchivio & DBName & "'"

        BancheTableAdapter.Fill(Me.BaseDataSet.Banche)
        SetEditMode(False)
        SetbuttonState()

    End Sub

    Private Sub BtnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuovo.Click

        Dim DataView1 As New DataView(Me.BaseDataSet.Banche)
        DataView1.Table = Me.BaseDataSet.Tables("banche")
        ' Only codes starting with "ba" are candidates, sorted so that the highest code comes
        ' last.
        DataView1.RowFilter = "codice like 'ba%'"
        DataView1.Sort = "codice"
        Dim Zeri As String
        Zeri = Nothing
        Dim i As Integer
        ' Walks the view from the last row backward. If no 4-character code yields a number, the
        ' loop runs to its end and leaves i at Count + 1.
        For i = 1 To DataView1.Count
            If Len(Trim(DataView1(DataView1.Count - i)("codice"))) = 4 Then
                Try
                    ' Pads the incremented suffix to two digits, e.g. "BA07" gives 8 and one "0",
                    ' so "BA08". A non-numeric suffix throws, and the loop tries the next lower
                    ' code; a result over 99 throws and stops the search, so no code is proposed.
                    Zeri = New String("0"c, 2 - Len(CStr(Mid(CStr(DataView1(DataView1.Count - i)("codice")), 3) + 1)))
                Catch
                    ' A numeric suffix here means the increment went past two digits, so the
                    ' search stops with Zeri still Nothing.
                    If IsNumeric(Mid(CStr(DataView1(DataView1.Count - i)("codice")), 3)) Then Exit For
                    Continue For
                End Try
                Exit For
            End If
        Next i

        BancheBindingSource.AddNew()
        BancheBindingSource.Position = BancheBindingSource.Count - 1
        ' When Zeri is set, it builds the next code; for example, "BA15" gives "BA16" with Zeri
        ' empty. A search stopped by overflow (i still inside the view) leaves the code blank for
        ' the user. When no code is usable, including an empty view, the code is "BA00".
        If Zeri IsNot Nothing Then
            CodiceTextBox.Text = "BA" & Zeri & Mid$(DataView1(DataView1.Count - i)("codice"), 3) + 1
        ElseIf i <= DataView1.Count Then
            CodiceTextBox.Text = ""
        Else
            CodiceTextBox.Text = "BA00"
        End If
        TabPage1.Focus()
        SetEditMode(True)
        CodiceTextBox.Focus()
    End Sub

    Private Sub SetEditMode(ByVal Enabled As Boolean)
        ' Walks the form's tab order from the first control reached in Panel2 until GetNextControl
        ' returns Nothing.
        Dim ctrl As Control = SplitContainer1.Panel2.GetNextControl(Me, True)
        Do Until ctrl Is Nothing
            If TypeOf ctrl Is TextBox Then
                ' Text boxes are read-only outside edit mode.
                DirectCast(ctrl, TextBox).ReadOnly = Not Enabled
                ' Keeps every box the same colour as CodiceTextBox, whether it is read-only or
                ' not.
                DirectCast(ctrl, TextBox).BackColor = CodiceTextBox.BackColor
            End If
            ctrl = Me.GetNextControl(ctrl, True)
        Loop
        BtnNuovo.Enabled = Not Enabled
        BtnModifica.Enabled = Not Enabled
        BtnElimina.Enabled = Not Enabled
        BtnSalva.Enabled = Enabled
        BtnAnnulla.Enabled = Enabled
        ' Disabling the grid stops the current row from changing while it is being edited.
        ClientiDataGridView.Enabled = Not Enabled
    End Sub

    Private Sub BtnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalva.Click
        ' An empty text box compares equal to Nothing, so a blank code is rejected before any
        ' save.
        If CodiceTextBox.Text = Nothing Then
            MsgBox("Inserire un codice.", MsgBoxStyle.Critical, Application.ProductName)
            Exit Sub
        End If
        Dim pos As Integer = BancheBindingSource.Position

        Try
            Me.Validate()
            Convalida(Me, Me.BancheBindingSource)
            Me.BancheBindingSource.EndEdit()
            ' Rows are written only after EndEdit commits the pending edit; the table is then
            ' refilled and the earlier position restored by index.
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            Me.BancheTableAdapter.Fill(Me.BaseDataSet.Banche)
            MDIParent1.TabControl1.Enabled = True
            BancheBindingSource.Position = pos
            SetEditMode(False)
        Catch ex As System.Data.DBConcurrencyException
            MessageBox.Show( _
                "Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da un altro utente.", "Accesso simultaneo", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' No catch block calls SetEditMode, so edit mode stays on after a failure and the user
            ' can correct the row and retry.
            Me.BancheTableAdapter.Fill(Me.BaseDataSet.Banche)
        Catch ex As Exception
            ' Error number 5, together with GiaPresente being true for the typed code, is reported
            ' as a duplicate code; any other failure shows the exception message.
            If Err.Number = 5 AndAlso GiaPresente(BaseDataSet.Banche, "codice", CodiceTextBox.Text) Then
                MsgBox("Il codice inserito '" & CodiceTextBox.Text & "' è già presente.", MsgBoxStyle.Critical)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
        Finally
        End Try
    End Sub

    Private Sub BtnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnnulla.Click
        BancheTableAdapter.Fill(Me.BaseDataSet.Banche)
        SetEditMode(False)
        SetbuttonState()
    End Sub

    Private Sub SetbuttonState()
        ' Salva and Annulla are always disabled here, while Modifica and Elimina need at least one
        ' row. BtnNuovo keeps whatever state SetEditMode last gave it.
        If BancheBindingSource.Count = 0 Then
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

    Private Sub BtnElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimina.Click
        ' Any answer other than No deletes the record; the box offers only Yes and No.
        If MsgBox("Eliminare il record selezionato?", MsgBoxStyle.Question + vbYesNo, Application.ProductName) <> MsgBoxResult.No Then
            Try
                Me.BancheBindingSource.RemoveCurrent()
                Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                ' On failure, the table is refilled from the database after the row was removed
                ' from the binding source.
                Me.BancheTableAdapter.Fill(Me.BaseDataSet.Banche)
            End Try
            SetbuttonState()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub BtnAdatta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdatta.Click
        Me.Close()
    End Sub

    Private Sub BtnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModifica.Click
        TabPage1.Focus()
        ' Edits the current row in place, without adding one as BtnNuovo does.
        SetEditMode(True)
        CodiceTextBox.Focus()
    End Sub

End Class
