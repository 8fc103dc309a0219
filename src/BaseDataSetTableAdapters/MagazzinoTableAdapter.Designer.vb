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
    Partial Public Class MagazzinoTableAdapter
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
            tableMapping.DataSetTable = "Magazzino"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Magazzino WHERE ((ID = ?))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Magazzino (Data, Movimento, Causale, Quantita, Magazzino, Articolo, "& _ 
                "[Codice articolo], [Codice a barre], Fornitore, [Codice fornitore], QImpegnata, "& _ 
                "Taglia, Colore, Note) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Data", Global.System.Data.OleDb.OleDbType.[Date], 0, "Data"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Movimento", Global.System.Data.OleDb.OleDbType.WChar, 0, "Movimento"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Causale", Global.System.Data.OleDb.OleDbType.WChar, 0, "Causale"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Quantita", Global.System.Data.OleDb.OleDbType.WChar, 0, "Quantita"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Magazzino", Global.System.Data.OleDb.OleDbType.WChar, 0, "Magazzino"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Articolo", Global.System.Data.OleDb.OleDbType.WChar, 0, "Articolo"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Codice_articolo", Global.System.Data.OleDb.OleDbType.WChar, 0, "Codice articolo"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Codice_a_barre", Global.System.Data.OleDb.OleDbType.WChar, 0, "Codice a barre"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fornitore", Global.System.Data.OleDb.OleDbType.WChar, 0, "Fornitore"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Codice_fornitore", Global.System.Data.OleDb.OleDbType.WChar, 0, "Codice fornitore"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("QImpegnata", Global.System.Data.OleDb.OleDbType.[Integer], 0, "QImpegnata"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Taglia", Global.System.Data.OleDb.OleDbType.WChar, 0, "Taglia"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Colore", Global.System.Data.OleDb.OleDbType.WChar, 0, "Colore"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Note", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, "Note"))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE Magazzino SET Data = ?, Movimento = ?, Causale = ?, Quantita = ?, Magazzi"& _ 
                "no = ?, Articolo = ?, [Codice articolo] = ?, [Codice a barre] = ?, Fornitore = ?"& _ 
                ", [Codice fornitore] = ?, QImpegnata = ?, Taglia = ?, Colore = ?, Note = ? WHERE"& _ 
                " ((ID = ?))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Data", Global.System.Data.OleDb.OleDbType.[Date], 0, "Data"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Movimento", Global.System.Data.OleDb.OleDbType.WChar, 0, "Movimento"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Causale", Global.System.Data.OleDb.OleDbType.WChar, 0, "Causale"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Quantita", Global.System.Data.OleDb.OleDbType.WChar, 0, "Quantita"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Magazzino", Global.System.Data.OleDb.OleDbType.WChar, 0, "Magazzino"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Articolo", Global.System.Data.OleDb.OleDbType.WChar, 0, "Articolo"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Codice_articolo", Global.System.Data.OleDb.OleDbType.WChar, 0, "Codice articolo"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Codice_a_barre", Global.System.Data.OleDb.OleDbType.WChar, 0, "Codice a barre"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fornitore", Global.System.Data.OleDb.OleDbType.WChar, 0, "Fornitore"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Codice_fornitore", Global.System.Data.OleDb.OleDbType.WChar, 0, "Codice fornitore"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("QImpegnata", Global.System.Data.OleDb.OleDbType.[Integer], 0, "QImpegnata"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Taglia", Global.System.Data.OleDb.OleDbType.WChar, 0, "Taglia"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Colore", Global.System.Data.OleDb.OleDbType.WChar, 0, "Colore"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Note", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, "Note"))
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
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, Data, Movimento, Causale, Quantita, Magazzino, Articolo, [Codice arti"& _ 
                "colo], [Codice a barre], Fornitore, [Codice fornitore], QImpegnata, Taglia, Colo"& _ 
                "re, Note FROM Magazzino"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "select magazzino,[codice articolo],articolo,sum(qt) as Giacenza, sum(qi) as Impe"& _ 
                "gnato from (select magazzino,[codice articolo],articolo,sum(quantita) as qt,movi"& _ 
                "mento,sum(qimpegnata) as qi from magazzino where (movimento='carico' or moviment"& _ 
                "o='Impegno') group by magazzino,articolo,movimento,quantita,qimpegnata,[codice a"& _ 
                "rticolo] union select magazzino,[codice articolo], articolo,sum(-quantita) as qt"& _ 
                ",movimento,sum(qimpegnata) as qi from magazzino where movimento='scarico' group "& _ 
                "by magazzino,articolo,movimento,quantita,qimpegnata,[codice articolo]) group by "& _ 
                "magazzino,articolo,[codice articolo]"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "select magazzino,[codice articolo],articolo,sum(qt) as Giacenza, sum(qi) as Impe"& _ 
                "gnato from (select magazzino,[codice articolo],articolo,sum(quantita) as qt,movi"& _ 
                "mento,sum(qimpegnata) as qi from magazzino where (movimento='carico' or moviment"& _ 
                "o='Impegno') and data<=? group by magazzino,articolo,movimento,quantita,qimpegna"& _ 
                "ta,[codice articolo] union select magazzino,[codice articolo], articolo,sum(-qua"& _ 
                "ntita) as qt,movimento,sum(qimpegnata) as qi from magazzino where movimento='sca"& _ 
                "rico' and data<=? group by magazzino,articolo,movimento,quantita,qimpegnata,[cod"& _ 
                "ice articolo]) group by magazzino,articolo,[codice articolo]"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Data", Global.System.Data.OleDb.OleDbType.[Date], 0, "Data"))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Data1", Global.System.Data.OleDb.OleDbType.[Date], 0, "Data"))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "select magazzino,[codice articolo],articolo,sum(qt) as Giacenza, sum(qi) as Impe"& _ 
                "gnato from (select magazzino,[codice articolo],articolo,sum(quantita) as qt,movi"& _ 
                "mento,sum(qimpegnata) as qi from magazzino where (movimento='carico' or moviment"& _ 
                "o='Impegno') and data>=? and data<=? group by magazzino,articolo,movimento,quant"& _ 
                "ita,qimpegnata,[codice articolo] union select magazzino,[codice articolo], artic"& _ 
                "olo,sum(-quantita) as qt,movimento,sum(qimpegnata) as qi from magazzino where mo"& _ 
                "vimento='scarico' and data>=? and data<=? group by magazzino,articolo,movimento,"& _ 
                "quantita,qimpegnata,[codice articolo]) group by magazzino,articolo,[codice artic"& _ 
                "olo]"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Data", Global.System.Data.OleDb.OleDbType.[Date], 0, "Data"))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Data1", Global.System.Data.OleDb.OleDbType.[Date], 0, "Data"))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Data2", Global.System.Data.OleDb.OleDbType.[Date], 0, "Data"))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Data3", Global.System.Data.OleDb.OleDbType.[Date], 0, "Data"))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "select g.magazzino,g.articolo,g.giacenza,g.impegnato,a.[giacenza minima] from (s"& _ 
                "elect magazzino,[codice articolo],articolo,sum(qt) as giacenza, sum(qi) as impeg"& _ 
                "nato from (select magazzino,[codice articolo],articolo,sum(quantita) as qt,movim"& _ 
                "ento,sum(qimpegnata) as qi from magazzino where (movimento='carico' or movimento"& _ 
                "='Impegno') group by magazzino,articolo,movimento,quantita,qimpegnata,[codice ar"& _ 
                "ticolo] union select magazzino,[codice articolo], articolo,sum(-quantita) as qt,"& _ 
                "movimento,sum(qimpegnata) as qi from magazzino where movimento='scarico' group b"& _ 
                "y magazzino,articolo,movimento,quantita,qimpegnata,[codice articolo]) group by m"& _ 
                "agazzino,articolo,[codice articolo]) as g inner join aarticoli as a on g.[codice"& _ 
                " articolo]=a.codice where g.giacenza-a.[giacenza minima]<=0"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "select g.magazzino,g.[codice articolo],g.articolo,g.giacenza,g.giacenza*sum(a.va"& _ 
                "lore) as valore from (select magazzino,[codice articolo],articolo,sum(qt) as gia"& _ 
                "cenza, sum(qi) as impegnato from (select magazzino,[codice articolo],articolo,su"& _ 
                "m(quantita) as qt,movimento,sum(qimpegnata) as qi from magazzino where (moviment"& _ 
                "o='carico' or movimento='Impegno') group by magazzino,articolo,movimento,quantit"& _ 
                "a,qimpegnata,[codice articolo] union select magazzino,[codice articolo], articol"& _ 
                "o,sum(-quantita) as qt,movimento,sum(qimpegnata) as qi from magazzino where movi"& _ 
                "mento='scarico' group by magazzino,articolo,movimento,quantita,qimpegnata,[codic"& _ 
                "e articolo]) group by magazzino,articolo,[codice articolo]) as g left join aarti"& _ 
                "coli as a on g.[codice articolo]=a.codice group by g.magazzino,g.[codice articol"& _ 
                "o],g.articolo,g.giacenza"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "select v.magazzino,sum(v.valore) as valore from (select g.magazzino,g.[codice ar"& _ 
                "ticolo],g.articolo,g.giacenza,g.giacenza*sum(a.valore) as valore from (select ma"& _ 
                "gazzino,[codice articolo],articolo,sum(qt) as giacenza, sum(qi) as impegnato fro"& _ 
                "m (select magazzino,[codice articolo],articolo,sum(quantita) as qt,movimento,sum"& _ 
                "(qimpegnata) as qi from magazzino where (movimento='carico' or movimento='Impegn"& _ 
                "o') group by magazzino,articolo,movimento,quantita,qimpegnata,[codice articolo] "& _ 
                "union select magazzino,[codice articolo], articolo,sum(-quantita) as qt,moviment"& _ 
                "o,sum(qimpegnata) as qi from magazzino where movimento='scarico' group by magazz"& _ 
                "ino,articolo,movimento,quantita,qimpegnata,[codice articolo]) group by magazzino"& _ 
                ",articolo,[codice articolo]) as g left join aarticoli as a on g.[codice articolo"& _ 
                "]=a.codice group by g.magazzino,g.[codice articolo],g.articolo,g.giacenza) as v "& _ 
                "group by v.magazzino"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As BaseDataSet.MagazzinoDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByInventario(ByVal dataTable As BaseDataSet.MagazzinoDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByInventarioDataSingola(ByVal dataTable As BaseDataSet.MagazzinoDataTable, ByVal Data As Date, ByVal Data1 As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Data,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Data1,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByInventarioDataDoppia(ByVal dataTable As BaseDataSet.MagazzinoDataTable, ByVal Data As Date, ByVal Data1 As Date, ByVal Data2 As Date, ByVal Data3 As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Data,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Data1,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Data2,Date)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Data3,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySottoscorta(ByVal dataTable As BaseDataSet.MagazzinoDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByValore(ByVal dataTable As BaseDataSet.MagazzinoDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTotaleMagazzini(ByVal dataTable As BaseDataSet.MagazzinoDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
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
