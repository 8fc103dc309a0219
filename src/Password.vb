Imports System.Data.OleDb
Imports System.Data.SqlClient
''' <summary>
''' A password form that loads the single stored password from the Jet (Access) database file named
''' by PathArchivio and DBName and binds it to PwdTextBox. The form serves two purposes. Button1
''' acts as a login check against that bound value, and Button2 runs a change-password dialog that
''' writes the new value back through TableAdapterManager. GetPwd uses the same adapter connection
''' without needing the form to be loaded. It first brings older database files up to date by adding
''' any missing columns, then returns the stored password. Every save path runs the same sequence:
''' Validate, Convalida, EndEdit, then UpdateAll.
''' </summary>
Public Class Password

    Private Sub PasswordBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        ' Convalida runs before EndEdit so the pending row is checked before it is committed to
        ' the dataset and sent to the database by UpdateAll.
        Convalida(Me, Me.PasswordBindingSource)
        Me.PasswordBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

    End Sub

    Private Sub Password_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is rebuilt on every load, so a change to PathArchivio or DBName
        ' takes effect the next time the form opens.
        Me.PasswordTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"
        Me.PasswordTableAdapter.Fill(Me.BaseDataSet.Password)
        'Nelle mie aziende, se la password è vuota glie la faccio creare

        If PwdTextBox.Text = "" Then

            ' When no password is stored, the change-password dialog opens at once. Because
            ' PwdTextBox is empty, the old-password prompt is skipped. If the user leaves the new
            ' password empty, the Finally block in Button2_Click closes the form.
            Button2_Click(sender, e)
        End If
    End Sub

    Public Function GetPwd() As String
        Dim pwd As String

        Dim sqlcmd As OleDbCommand, sqlcmd1 As New OleDbCommand

        ' The connection string is set here as well, so GetPwd works even if Password_Load has
        ' never run.
        Me.PasswordTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & PathArchivio & DBName & "'"

        sqlcmd = New OleDbCommand
        sqlcmd.Connection = PasswordTableAdapter.Connection
        ' One open connection serves every schema probe below. The outer Finally closes it even
        ' when an ALTER statement throws, and that exception then propagates out of GetPwd.
        sqlcmd.Connection.Open()
        Try

        'AGGIUNTA NUOVE COLONNE
        Dim datareader As OleDbDataReader
        ' Each probe selects one marker column. If the query fails, the Catch block assumes the
        ' column is missing and adds it. Each reader is closed straight away because an open
        ' DataReader blocks further commands on the same connection.
        Try
            sqlcmd.CommandText = "select BancaLabel from documenti;"
            datareader = sqlcmd.ExecuteReader
            datareader.Close()
        Catch
            sqlcmd.CommandText = "ALTER TABLE Documenti ADD BancaLabel varchar(255);"
            sqlcmd.ExecuteNonQuery()
        End Try


        Try
            sqlcmd.CommandText = "select bic from banche;"
            datareader = sqlcmd.ExecuteReader
            datareader.Close()
        Catch
            sqlcmd.CommandText = "ALTER TABLE Banche ADD BIC varchar(255);"
            sqlcmd.ExecuteNonQuery()
        End Try

        Try
            sqlcmd.CommandText = "select cf1 from rctecnico;"
            datareader = sqlcmd.ExecuteReader
            datareader.Close()
        Catch
            ' Only CF1 is probed, so if CF1 already exists, none of the other ten columns listed
            ' here are added even if they are missing.
            sqlcmd.CommandText = "ALTER TABLE RCTecnico ADD CF1 varchar(255), CF2 varchar(255), PropTxt varchar(255),Tel2 varchar(255),PTerm varchar(255),Stag1 varchar(255),Stag2 varchar(255),Con1 varchar (255), Con2 varchar(255),Vol varchar(255),Catasto varchar(255);"
            sqlcmd.ExecuteNonQuery()
        End Try

        Try
            sqlcmd.CommandText = "select Data from Promozioni;"
            datareader = sqlcmd.ExecuteReader
            datareader.Close()
        Catch
            ' RagSoc is added together with Data and is never probed on its own.
            sqlcmd.CommandText = "ALTER TABLE Promozioni ADD Data date, RagSoc varchar(255);"
            sqlcmd.ExecuteNonQuery()
        End Try

        Try
            sqlcmd.CommandText = "select [Note] from Promozioni;"
            datareader = sqlcmd.ExecuteReader
            datareader.Close()
        Catch
            ' Note is bracketed because it is a reserved word in Jet SQL. It is checked separately
            ' from the Data/RagSoc pair.
            sqlcmd.CommandText = "ALTER TABLE Promozioni ADD [Note] Memo;"
            sqlcmd.ExecuteNonQuery()
        End Try

        Try
            sqlcmd.CommandText = "select Annotazioni from Scadenzario;"
            datareader = sqlcmd.ExecuteReader
            datareader.Close()
        Catch
            sqlcmd.CommandText = "ALTER TABLE Scadenzario ADD Annotazioni memo;"
            sqlcmd.ExecuteNonQuery()
        End Try

        Try
            sqlcmd.CommandText = "select CheckNumerazioneAggiuntiva from documenti;"
            datareader = sqlcmd.ExecuteReader
            datareader.Close()
        Catch
            ' NumerazioneAggiuntiva depends on the CheckNumerazioneAggiuntiva probe, so both are
            ' added together or not at all.
            sqlcmd.CommandText = "ALTER TABLE Documenti ADD CheckNumerazioneAggiuntiva yesno, NumerazioneAggiuntiva varchar(255);"
            sqlcmd.ExecuteNonQuery()
        End Try

        Try
            sqlcmd.CommandText = "select fino from Appuntamenti;"
            datareader = sqlcmd.ExecuteReader
            datareader.Close()
        Catch
            sqlcmd.CommandText = "ALTER TABLE Appuntamenti ADD Fino Date;"
            sqlcmd.ExecuteNonQuery()
        End Try

        Try
            sqlcmd.CommandText = "select CBarre from soci;"
            datareader = sqlcmd.ExecuteReader
            datareader.Close()
        Catch
            sqlcmd.CommandText = "ALTER TABLE soci ADD CBarre varchar(255);"
            sqlcmd.ExecuteNonQuery()
        End Try


        Finally
            sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try

        ' This reopens the adapter's connection, which the Finally block above has just closed, in
        ' order to read the password.
        sqlcmd1.Connection = PasswordTableAdapter.Connection
        sqlcmd1.Connection.Open()
        Try


        sqlcmd1.CommandText = "select * from [password]"

        Using datareader1 As OleDbDataReader = sqlcmd1.ExecuteReader
        ' Only the first row of the table is read. When the table is empty, the method returns an
        ' empty string rather than Nothing.
        If datareader1.Read() Then pwd = datareader1("pwd").ToString Else pwd = ""
        End Using
        Finally
            sqlcmd1.Connection.Close()
            sqlcmd1.Dispose()
        End Try

        Return pwd



    End Function


    ''' <summary>
    ''' The RCT1 table is created only if selecting from it fails. The schema is built in two steps:
    ''' CREATE TABLE with an ID counter column, then a separate ALTER that makes ID the primary key.
    ''' </summary>
    Private Sub AggiungiTabellaNuoviRDC()

        'QUesto lo devo fare in database da qua
        Dim sqlcmd As New OleDbCommand

        sqlcmd.Connection = PasswordTableAdapter.Connection

        sqlcmd.Connection.Open()

        Try
            sqlcmd.CommandText = "select * from RCT1;"
            Dim datareader As OleDbDataReader = sqlcmd.ExecuteReader
            datareader.Close()
        Catch
            sqlcmd.CommandText = "create table RCT1 ([ID] counter, [Pagina] varchar(255), [di] varchar(255),[ccatasto] varchar(255),[PTNominale] varchar(255),[Comune] varchar(255), [Prov] varchar(255), [Indirizzo] varchar(255), [N] varchar(255),[Palazzo] varchar(255),[Scala] varchar(255),[Interno] varchar(255),[Cognome] varchar(255),[Nome] varchar(255),[CF] varchar(255),[RSociale] varchar(255),[PIVA] varchar(255),[RIndizizzo] varchar(255),[RN] varchar(255),[RComune] varchar(255),[RProv] varchar(255),[Proprietario] yesno,[Occupante] yesno, [Amministratore] yesno, [Terzo] yesno,[IRagionesociale] varchar(255),[IPIVA] varchar(255),[IIndirizzo] varchar(255),[IN] varchar(255),[IComune] varchar(255),[IProv] varchar(255),[DCSi] yesno,[DCNO] yesno,[LibrettoSI] yesno,[LibrettoNO] yesno,[UMSI] yesno, [UMNO] yesno,[CompilatoSI] yesno, [CompilatoNO] yesno, [DurezzaDellAcqua] varchar(255),[NonRichiesto] yesno, [Assente] yesno, [Filtrazione] yesno, [Addolgimento] yesno, [CondizChimico] yesno,[NonRichiesto2] yesno, [Assente2] yesno, [Filtrazione2] yesno, [Addolcimento2] yesno, [CondiziChimico] yesno, [LocaleIdoneoSI] yesno, [LocaleIdoneoNO] yesno, [LocaleIdoneoNC] yesno,[GeneratoriIdoneiSI] yesno, [GeneratoriIdoneiNO] yesno, [GeneratoriIdoneiNC] yesno, [ApertureVentilazioneSI] yesno, [ApertureVentilazioneNO] yesno, [ApertureVentilazioneNC] yesno, [AdeguateDimensioniSI] yesno, [AdeguateDimensioniNO] yesno, [AdeguateDimensioniNC] yesno,[CanaleFumoSI] yesno, [CanalaFumoNO] yesno, [CanaleFumoNC] yesno,[SistemaRegolazioneSI] yesno,[SistemaRegolazioneNO] yesno, [SistemaRegolazioneNC] yesno,[AssendaPerditeSI] yesno,[AssenzaPerditeNO] yesno,[AssenzaPerditeNC] yesno,[IdoneaTenutaSI] yesno, [IdoneaTenutaNO] yesno, [IdoneaTenutaNC] yesno,[GT] varchar(255), [DataInstallazione] varchar(255),[Fabbricante] varchar(255),[Modello] varchar(255), [Matricola] varchar(255),[GruppoTermicoSingolo] yesno, [GruppoTermicoModulare] yesno,[TuboRadiante] yesno, [GeneratoreAriaCalda] yesno,[MaxFocolare] varchar(255),[NominaleUtile] varchar(255), [ClimatizzazioneInvernale] yesno,[ACS] yesno,[GPL] yesno,[Gas] yesno,[Gasolio] yesno, [AltroChk] yesno,[AltroTxt] varchar(255),[Naturale] yesno,[Forzata] yesno,[Depressione] varchar(255),[ComandoSI] yesno, [ComandoNO] yesno,[ComandoNC] yesno,[SicurezzaSI] yesno,[SicurezzaNO] yesno, [SicurezzaNC] yesno,[ValcolaSI] yesno,[ValvolaNO] yesno, [ValvolaNC] yesno,[ControllatoSI] yesno,[ControllatoNO] yesno,[ControllatoNC] yesno,[PresenzaSI] yesno, [PresenzaNO] yesno, [PresenzaNC] yesno,[RisultatiSI] yesno, [RisultatiNO] yesno,[RisultatiNC] yesno,[TFumi] varchar(255), [TAria] varchar(255), [O2] varchar(255), [CO2] varchar(255), [Bacharach] varchar(255), [COC] varchar(255),[RendimentoC] varchar(255), [RendimentoM] varchar(255), [ModuloT] varchar(255),[Adozione] yesno, [Isolamento] yesno, [Introduzione] yesno, [Sostituzione] yesno, [Osservazioni] varchar(255), [Raccomandazioni] varchar(255), [Prescrizioni] varchar(255),[FunzionaSI] yesno, [FunzionaNO] yesno,[ManutentivoEntro] varchar(255),[DataControllo] varchar(255),[OrarioArrivo] varchar(255), [OrarioPartenza] varchar(255), [NomeCognome] varchar(255))"
            sqlcmd.ExecuteNonQuery()
            sqlcmd.CommandText = "alter table RCT1 add primary key (ID)"
            sqlcmd.ExecuteNonQuery()
        End Try

        sqlcmd.Connection.Close()
        sqlcmd.Dispose()

    End Sub
    ''' <summary>
    ''' The old password is required only when one is already stored. An empty or cancelled
    ''' new-password entry removes the password and closes the form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim vecchiapwd As String
        Dim nuovapwd As String

        If PwdTextBox.Text <> "" Then

            vecchiapwd = InputBox("Vecchia password:", Application.ProductName)
            ' The typed old password must match the bound text exactly, otherwise the method exits
            ' without changing anything.
            If vecchiapwd <> PwdTextBox.Text Then
                MsgBox("Password errata", vbCritical, Application.ProductName)
                Exit Sub
            End If
        End If

        ' InputBox returns an empty string both on Cancel and on blank input, so either action
        ' clears the password.
        nuovapwd = InputBox("Nuova password (lasciare il campo vuoto per eliminare la password):", Application.ProductName)

        Try

            ' The value is written into the bound text box so that EndEdit pushes it into the
            ' Password row before UpdateAll saves it.
            PwdTextBox.Text = nuovapwd
            Me.Validate()
            Convalida(Me, Me.PasswordBindingSource)
            Me.PasswordBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

            Exit Try
        Catch ex As System.Data.DBConcurrencyException
            MessageBox.Show("Il record che si vuole aggiornare è stato nel frattempo modificato o eliminato da " & _
                "un altro utente.", "Accesso simultaneo", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Try
        Catch ex As Exception
            ' A failure is reported as a duplicate only when Err.Number is 5 and GiaPresente finds
            ' the value already in the pwd column. Every other failure shows the exception
            ' message.
            If Err.Number = 5 AndAlso GiaPresente(BaseDataSet.Password, "pwd", PwdTextBox.Text) Then
                MsgBox("La descrizione inserita è già presente.", MsgBoxStyle.Critical)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
        Finally
            ' Finally runs whatever the save outcome, so an empty new password closes and disposes
            ' the form even after a failed save.
            If nuovapwd = "" Then
                Me.Close()
                Me.Dispose()
            End If
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' TxtPwd holds the user's entry and PwdTextBox holds the stored value. When no password is
        ' stored, an empty entry also matches and the form closes.
        If TxtPwd.Text = PwdTextBox.Text Then
            Me.Close()
            Me.Dispose()
        Else
            MsgBox("Password errata.", MsgBoxStyle.Critical, Application.ProductName)
        End If
    End Sub
End Class
