Namespace BaseDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class DConformitaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "DConformita"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM DConformita WHERE ((ID = ?))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO DConformita (Sottoscritto, [Ragione sociale], Via, N, Comune, Provin"& _ 
                "cia, Telefono, [Partita IVA], CCIAA, [Albo Provincia], [Albo N], DSchematica, [I"& _ 
                "nteso come], [Commissionato da], IComune, IProvincia, IVia, [IN], IScala, IPiano"& _ 
                ", IInterno, IProprieta, Adibito, Progetto, Norma, [Allegati facoltativi], Data, "& _ 
                "Settore, NCCIAA, [Allegati obbligatori], All1, All2, All3, All4, All5, All6, Ins"& _ 
                "tallatoComponenti, ControllatoImpianto, NImpianto, Trasformazione, Ampliamento, "& _ 
                "Manutenzione, CheckProgetto, CheckNTecnica, Altro, Industriale, Civile, Commerci"& _ 
                "o, AltriUsi, Registro, Albo) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Sottoscritto", Global.System.Data.OleDb.OleDbType.WChar, 0, "Sottoscritto"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Ragione_sociale", Global.System.Data.OleDb.OleDbType.WChar, 0, "Ragione sociale"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Via", Global.System.Data.OleDb.OleDbType.WChar, 0, "Via"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N", Global.System.Data.OleDb.OleDbType.WChar, 0, "N"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Comune", Global.System.Data.OleDb.OleDbType.WChar, 0, "Comune"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Provincia", Global.System.Data.OleDb.OleDbType.WChar, 0, "Provincia"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Telefono", Global.System.Data.OleDb.OleDbType.WChar, 0, "Telefono"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Partita_IVA", Global.System.Data.OleDb.OleDbType.WChar, 0, "Partita IVA"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CCIAA", Global.System.Data.OleDb.OleDbType.WChar, 0, "CCIAA"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Albo_Provincia", Global.System.Data.OleDb.OleDbType.WChar, 0, "Albo Provincia"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Albo_N", Global.System.Data.OleDb.OleDbType.WChar, 0, "Albo N"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DSchematica", Global.System.Data.OleDb.OleDbType.WChar, 0, "DSchematica"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Inteso_come", Global.System.Data.OleDb.OleDbType.WChar, 0, "Inteso come"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Commissionato_da", Global.System.Data.OleDb.OleDbType.WChar, 0, "Commissionato da"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IComune", Global.System.Data.OleDb.OleDbType.WChar, 0, "IComune"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IProvincia", Global.System.Data.OleDb.OleDbType.WChar, 0, "IProvincia"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IVia", Global.System.Data.OleDb.OleDbType.WChar, 0, "IVia"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IN", Global.System.Data.OleDb.OleDbType.WChar, 0, "IN"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IScala", Global.System.Data.OleDb.OleDbType.WChar, 0, "IScala"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IPiano", Global.System.Data.OleDb.OleDbType.WChar, 0, "IPiano"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IInterno", Global.System.Data.OleDb.OleDbType.WChar, 0, "IInterno"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IProprieta", Global.System.Data.OleDb.OleDbType.WChar, 0, "IProprieta"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Adibito", Global.System.Data.OleDb.OleDbType.WChar, 0, "Adibito"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Progetto", Global.System.Data.OleDb.OleDbType.WChar, 0, "Progetto"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Norma", Global.System.Data.OleDb.OleDbType.WChar, 0, "Norma"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Allegati_facoltativi", Global.System.Data.OleDb.OleDbType.WChar, 0, "Allegati facoltativi"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Data", Global.System.Data.OleDb.OleDbType.[Date], 0, "Data"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Settore", Global.System.Data.OleDb.OleDbType.WChar, 0, "Settore"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NCCIAA", Global.System.Data.OleDb.OleDbType.WChar, 0, "NCCIAA"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Allegati_obbligatori", Global.System.Data.OleDb.OleDbType.WChar, 0, "Allegati obbligatori"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("All1", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "All1"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("All2", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "All2"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("All3", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "All3"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("All4", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "All4"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("All5", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "All5"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("All6", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "All6"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("InstallatoComponenti", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "InstallatoComponenti"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ControllatoImpianto", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "ControllatoImpianto"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NImpianto", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "NImpianto"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Trasformazione", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Trasformazione"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Ampliamento", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Ampliamento"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Manutenzione", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Manutenzione"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CheckProgetto", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "CheckProgetto"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CheckNTecnica", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "CheckNTecnica"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Altro", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Altro"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Industriale", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Industriale"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Civile", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Civile"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Commercio", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Commercio"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AltriUsi", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "AltriUsi"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Registro", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Registro"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Albo", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Albo"))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE DConformita SET Sottoscritto = ?, [Ragione sociale] = ?, Via = ?, N = ?, "& _ 
                "Comune = ?, Provincia = ?, Telefono = ?, [Partita IVA] = ?, CCIAA = ?, [Albo Pro"& _ 
                "vincia] = ?, [Albo N] = ?, DSchematica = ?, [Inteso come] = ?, [Commissionato da"& _ 
                "] = ?, IComune = ?, IProvincia = ?, IVia = ?, [IN] = ?, IScala = ?, IPiano = ?, "& _ 
                "IInterno = ?, IProprieta = ?, Adibito = ?, Progetto = ?, Norma = ?, [Allegati fa"& _ 
                "coltativi] = ?, Data = ?, Settore = ?, NCCIAA = ?, [Allegati obbligatori] = ?, A"& _ 
                "ll1 = ?, All2 = ?, All3 = ?, All4 = ?, All5 = ?, All6 = ?, InstallatoComponenti "& _ 
                "= ?, ControllatoImpianto = ?, NImpianto = ?, Trasformazione = ?, Ampliamento = ?"& _ 
                ", Manutenzione = ?, CheckProgetto = ?, CheckNTecnica = ?, Altro = ?, Industriale"& _ 
                " = ?, Civile = ?, Commercio = ?, AltriUsi = ?, Registro = ?, Albo = ? WHERE ((ID"& _ 
                " = ?))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Sottoscritto", Global.System.Data.OleDb.OleDbType.WChar, 0, "Sottoscritto"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Ragione_sociale", Global.System.Data.OleDb.OleDbType.WChar, 0, "Ragione sociale"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Via", Global.System.Data.OleDb.OleDbType.WChar, 0, "Via"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("N", Global.System.Data.OleDb.OleDbType.WChar, 0, "N"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Comune", Global.System.Data.OleDb.OleDbType.WChar, 0, "Comune"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Provincia", Global.System.Data.OleDb.OleDbType.WChar, 0, "Provincia"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Telefono", Global.System.Data.OleDb.OleDbType.WChar, 0, "Telefono"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Partita_IVA", Global.System.Data.OleDb.OleDbType.WChar, 0, "Partita IVA"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CCIAA", Global.System.Data.OleDb.OleDbType.WChar, 0, "CCIAA"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Albo_Provincia", Global.System.Data.OleDb.OleDbType.WChar, 0, "Albo Provincia"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Albo_N", Global.System.Data.OleDb.OleDbType.WChar, 0, "Albo N"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DSchematica", Global.System.Data.OleDb.OleDbType.WChar, 0, "DSchematica"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Inteso_come", Global.System.Data.OleDb.OleDbType.WChar, 0, "Inteso come"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Commissionato_da", Global.System.Data.OleDb.OleDbType.WChar, 0, "Commissionato da"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IComune", Global.System.Data.OleDb.OleDbType.WChar, 0, "IComune"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IProvincia", Global.System.Data.OleDb.OleDbType.WChar, 0, "IProvincia"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IVia", Global.System.Data.OleDb.OleDbType.WChar, 0, "IVia"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IN", Global.System.Data.OleDb.OleDbType.WChar, 0, "IN"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IScala", Global.System.Data.OleDb.OleDbType.WChar, 0, "IScala"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IPiano", Global.System.Data.OleDb.OleDbType.WChar, 0, "IPiano"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IInterno", Global.System.Data.OleDb.OleDbType.WChar, 0, "IInterno"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IProprieta", Global.System.Data.OleDb.OleDbType.WChar, 0, "IProprieta"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Adibito", Global.System.Data.OleDb.OleDbType.WChar, 0, "Adibito"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Progetto", Global.System.Data.OleDb.OleDbType.WChar, 0, "Progetto"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Norma", Global.System.Data.OleDb.OleDbType.WChar, 0, "Norma"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Allegati_facoltativi", Global.System.Data.OleDb.OleDbType.WChar, 0, "Allegati facoltativi"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Data", Global.System.Data.OleDb.OleDbType.[Date], 0, "Data"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Settore", Global.System.Data.OleDb.OleDbType.WChar, 0, "Settore"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NCCIAA", Global.System.Data.OleDb.OleDbType.WChar, 0, "NCCIAA"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Allegati_obbligatori", Global.System.Data.OleDb.OleDbType.WChar, 0, "Allegati obbligatori"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("All1", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "All1"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("All2", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "All2"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("All3", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "All3"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("All4", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "All4"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("All5", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "All5"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("All6", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "All6"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("InstallatoComponenti", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "InstallatoComponenti"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ControllatoImpianto", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "ControllatoImpianto"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NImpianto", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "NImpianto"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Trasformazione", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Trasformazione"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Ampliamento", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Ampliamento"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Manutenzione", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Manutenzione"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CheckProgetto", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "CheckProgetto"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CheckNTecnica", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "CheckNTecnica"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Altro", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Altro"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Industriale", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Industriale"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Civile", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Civile"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Commercio", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Commercio"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AltriUsi", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "AltriUsi"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Registro", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Registro"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Albo", Global.System.Data.OleDb.OleDbType.[Boolean], 0, "Albo"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, Sottoscritto, [Ragione sociale], Via, N, Comune, Provincia, Telefono,"& _ 
                " [Partita IVA], CCIAA, [Albo Provincia], [Albo N], DSchematica, [Inteso come], ["& _ 
                "Commissionato da], IComune, IProvincia, IVia, [IN], IScala, IPiano, IInterno, IP"& _ 
                "roprieta, Adibito, Progetto, Norma, [Allegati facoltativi], Data, Settore, NCCIA"& _ 
                "A, [Allegati obbligatori], All1, All2, All3, All4, All5, All6, InstallatoCompone"& _ 
                "nti, ControllatoImpianto, NImpianto, Trasformazione, Ampliamento, Manutenzione, "& _ 
                "CheckProgetto, CheckNTecnica, Altro, Industriale, Civile, Commercio, AltriUsi, R"& _ 
                "egistro, Albo FROM DConformita"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As BaseDataSet.DConformitaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
End Namespace
