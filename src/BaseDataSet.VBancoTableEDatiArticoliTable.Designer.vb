Option Strict Off
Option Explicit On

Partial Public Class BaseDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Clienti")) Is Nothing) Then
                MyBase.Tables.Add(New ClientiDataTable(ds.Tables("Clienti")))
            End If
            If (Not (ds.Tables("Fornitori")) Is Nothing) Then
                MyBase.Tables.Add(New FornitoriDataTable(ds.Tables("Fornitori")))
            End If
            If (Not (ds.Tables("Collaboratori")) Is Nothing) Then
                MyBase.Tables.Add(New CollaboratoriDataTable(ds.Tables("Collaboratori")))
            End If
            If (Not (ds.Tables("AAzienda")) Is Nothing) Then
                MyBase.Tables.Add(New AAziendaDataTable(ds.Tables("AAzienda")))
            End If
            If (Not (ds.Tables("Listini")) Is Nothing) Then
                MyBase.Tables.Add(New ListiniDataTable(ds.Tables("Listini")))
            End If
            If (Not (ds.Tables("Promozioni")) Is Nothing) Then
                MyBase.Tables.Add(New PromozioniDataTable(ds.Tables("Promozioni")))
            End If
            If (Not (ds.Tables("AArticoli")) Is Nothing) Then
                MyBase.Tables.Add(New AArticoliDataTable(ds.Tables("AArticoli")))
            End If
            If (Not (ds.Tables("Articoli-Fornitori")) Is Nothing) Then
                MyBase.Tables.Add(New _Articoli_FornitoriDataTable(ds.Tables("Articoli-Fornitori")))
            End If
            If (Not (ds.Tables("TabellaIVA")) Is Nothing) Then
                MyBase.Tables.Add(New TabellaIVADataTable(ds.Tables("TabellaIVA")))
            End If
            If (Not (ds.Tables("Magazzini")) Is Nothing) Then
                MyBase.Tables.Add(New MagazziniDataTable(ds.Tables("Magazzini")))
            End If
            If (Not (ds.Tables("Magazzino")) Is Nothing) Then
                MyBase.Tables.Add(New MagazzinoDataTable(ds.Tables("Magazzino")))
            End If
            If (Not (ds.Tables("DatiArticoli")) Is Nothing) Then
                MyBase.Tables.Add(New DatiArticoliDataTable(ds.Tables("DatiArticoli")))
            End If
            If (Not (ds.Tables("TabCausaliMagazzino")) Is Nothing) Then
                MyBase.Tables.Add(New TabCausaliMagazzinoDataTable(ds.Tables("TabCausaliMagazzino")))
            End If
            If (Not (ds.Tables("CondizioniPagamento")) Is Nothing) Then
                MyBase.Tables.Add(New CondizioniPagamentoDataTable(ds.Tables("CondizioniPagamento")))
            End If
            If (Not (ds.Tables("APrestazioni")) Is Nothing) Then
                MyBase.Tables.Add(New APrestazioniDataTable(ds.Tables("APrestazioni")))
            End If
            If (Not (ds.Tables("Tariffe")) Is Nothing) Then
                MyBase.Tables.Add(New TariffeDataTable(ds.Tables("Tariffe")))
            End If
            If (Not (ds.Tables("DConformita")) Is Nothing) Then
                MyBase.Tables.Add(New DConformitaDataTable(ds.Tables("DConformita")))
            End If
            If (Not (ds.Tables("Lavorazioni")) Is Nothing) Then
                MyBase.Tables.Add(New LavorazioniDataTable(ds.Tables("Lavorazioni")))
            End If
            If (Not (ds.Tables("RCTecnico")) Is Nothing) Then
                MyBase.Tables.Add(New RCTecnicoDataTable(ds.Tables("RCTecnico")))
            End If
            If (Not (ds.Tables("Password")) Is Nothing) Then
                MyBase.Tables.Add(New PasswordDataTable(ds.Tables("Password")))
            End If
            If (Not (ds.Tables("Banche")) Is Nothing) Then
                MyBase.Tables.Add(New BancheDataTable(ds.Tables("Banche")))
            End If
            If (Not (ds.Tables("OperazioniCassa")) Is Nothing) Then
                MyBase.Tables.Add(New OperazioniCassaDataTable(ds.Tables("OperazioniCassa")))
            End If
            If (Not (ds.Tables("Scadenzario")) Is Nothing) Then
                MyBase.Tables.Add(New ScadenzarioDataTable(ds.Tables("Scadenzario")))
            End If
            If (Not (ds.Tables("VociBilancio")) Is Nothing) Then
                MyBase.Tables.Add(New VociBilancioDataTable(ds.Tables("VociBilancio")))
            End If
            If (Not (ds.Tables("Appuntamenti")) Is Nothing) Then
                MyBase.Tables.Add(New AppuntamentiDataTable(ds.Tables("Appuntamenti")))
            End If
            If (Not (ds.Tables("Soci")) Is Nothing) Then
                MyBase.Tables.Add(New SociDataTable(ds.Tables("Soci")))
            End If
            If (Not (ds.Tables("Beni")) Is Nothing) Then
                MyBase.Tables.Add(New BeniDataTable(ds.Tables("Beni")))
            End If
            If (Not (ds.Tables("Documenti")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentiDataTable(ds.Tables("Documenti")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableClienti = CType(MyBase.Tables("Clienti"),ClientiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClienti) Is Nothing) Then
                Me.tableClienti.InitVars
            End If
        End If
        Me.tableFornitori = CType(MyBase.Tables("Fornitori"),FornitoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFornitori) Is Nothing) Then
                Me.tableFornitori.InitVars
            End If
        End If
        Me.tableCollaboratori = CType(MyBase.Tables("Collaboratori"),CollaboratoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCollaboratori) Is Nothing) Then
                Me.tableCollaboratori.InitVars
            End If
        End If
        Me.tableAAzienda = CType(MyBase.Tables("AAzienda"),AAziendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAAzienda) Is Nothing) Then
                Me.tableAAzienda.InitVars
            End If
        End If
        Me.tableListini = CType(MyBase.Tables("Listini"),ListiniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListini) Is Nothing) Then
                Me.tableListini.InitVars
            End If
        End If
        Me.tablePromozioni = CType(MyBase.Tables("Promozioni"),PromozioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePromozioni) Is Nothing) Then
                Me.tablePromozioni.InitVars
            End If
        End If
        Me.tableAArticoli = CType(MyBase.Tables("AArticoli"),AArticoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAArticoli) Is Nothing) Then
                Me.tableAArticoli.InitVars
            End If
        End If
        Me._tableArticoli_Fornitori = CType(MyBase.Tables("Articoli-Fornitori"),_Articoli_FornitoriDataTable)
        If (initTable = true) Then
            If (Not (Me._tableArticoli_Fornitori) Is Nothing) Then
                Me._tableArticoli_Fornitori.InitVars
            End If
        End If
        Me.tableTabellaIVA = CType(MyBase.Tables("TabellaIVA"),TabellaIVADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabellaIVA) Is Nothing) Then
                Me.tableTabellaIVA.InitVars
            End If
        End If
        Me.tableMagazzini = CType(MyBase.Tables("Magazzini"),MagazziniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMagazzini) Is Nothing) Then
                Me.tableMagazzini.InitVars
            End If
        End If
        Me.tableMagazzino = CType(MyBase.Tables("Magazzino"),MagazzinoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMagazzino) Is Nothing) Then
                Me.tableMagazzino.InitVars
            End If
        End If
        Me.tableDatiArticoli = CType(MyBase.Tables("DatiArticoli"),DatiArticoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiArticoli) Is Nothing) Then
                Me.tableDatiArticoli.InitVars
            End If
        End If
        Me.tableTabCausaliMagazzino = CType(MyBase.Tables("TabCausaliMagazzino"),TabCausaliMagazzinoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabCausaliMagazzino) Is Nothing) Then
                Me.tableTabCausaliMagazzino.InitVars
            End If
        End If
        Me.tableCondizioniPagamento = CType(MyBase.Tables("CondizioniPagamento"),CondizioniPagamentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCondizioniPagamento) Is Nothing) Then
                Me.tableCondizioniPagamento.InitVars
            End If
        End If
        Me.tableAPrestazioni = CType(MyBase.Tables("APrestazioni"),APrestazioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAPrestazioni) Is Nothing) Then
                Me.tableAPrestazioni.InitVars
            End If
        End If
        Me.tableTariffe = CType(MyBase.Tables("Tariffe"),TariffeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTariffe) Is Nothing) Then
                Me.tableTariffe.InitVars
            End If
        End If
        Me.tableDConformita = CType(MyBase.Tables("DConformita"),DConformitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDConformita) Is Nothing) Then
                Me.tableDConformita.InitVars
            End If
        End If
        Me.tableLavorazioni = CType(MyBase.Tables("Lavorazioni"),LavorazioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLavorazioni) Is Nothing) Then
                Me.tableLavorazioni.InitVars
            End If
        End If
        Me.tableRCTecnico = CType(MyBase.Tables("RCTecnico"),RCTecnicoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRCTecnico) Is Nothing) Then
                Me.tableRCTecnico.InitVars
            End If
        End If
        Me.tablePassword = CType(MyBase.Tables("Password"),PasswordDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePassword) Is Nothing) Then
                Me.tablePassword.InitVars
            End If
        End If
        Me.tableBanche = CType(MyBase.Tables("Banche"),BancheDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBanche) Is Nothing) Then
                Me.tableBanche.InitVars
            End If
        End If
        Me.tableOperazioniCassa = CType(MyBase.Tables("OperazioniCassa"),OperazioniCassaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperazioniCassa) Is Nothing) Then
                Me.tableOperazioniCassa.InitVars
            End If
        End If
        Me.tableScadenzario = CType(MyBase.Tables("Scadenzario"),ScadenzarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScadenzario) Is Nothing) Then
                Me.tableScadenzario.InitVars
            End If
        End If
        Me.tableVociBilancio = CType(MyBase.Tables("VociBilancio"),VociBilancioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVociBilancio) Is Nothing) Then
                Me.tableVociBilancio.InitVars
            End If
        End If
        Me.tableAppuntamenti = CType(MyBase.Tables("Appuntamenti"),AppuntamentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppuntamenti) Is Nothing) Then
                Me.tableAppuntamenti.InitVars
            End If
        End If
        Me.tableSoci = CType(MyBase.Tables("Soci"),SociDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSoci) Is Nothing) Then
                Me.tableSoci.InitVars
            End If
        End If
        Me.tableBeni = CType(MyBase.Tables("Beni"),BeniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBeni) Is Nothing) Then
                Me.tableBeni.InitVars
            End If
        End If
        Me.tableDocumenti = CType(MyBase.Tables("Documenti"),DocumentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumenti) Is Nothing) Then
                Me.tableDocumenti.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "BaseDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BaseDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableClienti = New ClientiDataTable
        MyBase.Tables.Add(Me.tableClienti)
        Me.tableFornitori = New FornitoriDataTable
        MyBase.Tables.Add(Me.tableFornitori)
        Me.tableCollaboratori = New CollaboratoriDataTable
        MyBase.Tables.Add(Me.tableCollaboratori)
        Me.tableAAzienda = New AAziendaDataTable
        MyBase.Tables.Add(Me.tableAAzienda)
        Me.tableListini = New ListiniDataTable
        MyBase.Tables.Add(Me.tableListini)
        Me.tablePromozioni = New PromozioniDataTable
        MyBase.Tables.Add(Me.tablePromozioni)
        Me.tableAArticoli = New AArticoliDataTable
        MyBase.Tables.Add(Me.tableAArticoli)
        Me._tableArticoli_Fornitori = New _Articoli_FornitoriDataTable
        MyBase.Tables.Add(Me._tableArticoli_Fornitori)
        Me.tableTabellaIVA = New TabellaIVADataTable
        MyBase.Tables.Add(Me.tableTabellaIVA)
        Me.tableMagazzini = New MagazziniDataTable
        MyBase.Tables.Add(Me.tableMagazzini)
        Me.tableMagazzino = New MagazzinoDataTable
        MyBase.Tables.Add(Me.tableMagazzino)
        Me.tableDatiArticoli = New DatiArticoliDataTable
        MyBase.Tables.Add(Me.tableDatiArticoli)
        Me.tableTabCausaliMagazzino = New TabCausaliMagazzinoDataTable
        MyBase.Tables.Add(Me.tableTabCausaliMagazzino)
        Me.tableCondizioniPagamento = New CondizioniPagamentoDataTable
        MyBase.Tables.Add(Me.tableCondizioniPagamento)
        Me.tableAPrestazioni = New APrestazioniDataTable
        MyBase.Tables.Add(Me.tableAPrestazioni)
        Me.tableTariffe = New TariffeDataTable
        MyBase.Tables.Add(Me.tableTariffe)
        Me.tableDConformita = New DConformitaDataTable
        MyBase.Tables.Add(Me.tableDConformita)
        Me.tableLavorazioni = New LavorazioniDataTable
        MyBase.Tables.Add(Me.tableLavorazioni)
        Me.tableRCTecnico = New RCTecnicoDataTable
        MyBase.Tables.Add(Me.tableRCTecnico)
        Me.tablePassword = New PasswordDataTable
        MyBase.Tables.Add(Me.tablePassword)
        Me.tableBanche = New BancheDataTable
        MyBase.Tables.Add(Me.tableBanche)
        Me.tableOperazioniCassa = New OperazioniCassaDataTable
        MyBase.Tables.Add(Me.tableOperazioniCassa)
        Me.tableScadenzario = New ScadenzarioDataTable
        MyBase.Tables.Add(Me.tableScadenzario)
        Me.tableVociBilancio = New VociBilancioDataTable
        MyBase.Tables.Add(Me.tableVociBilancio)
        Me.tableAppuntamenti = New AppuntamentiDataTable
        MyBase.Tables.Add(Me.tableAppuntamenti)
        Me.tableSoci = New SociDataTable
        MyBase.Tables.Add(Me.tableSoci)
        Me.tableBeni = New BeniDataTable
        MyBase.Tables.Add(Me.tableBeni)
        Me.tableDocumenti = New DocumentiDataTable
        MyBase.Tables.Add(Me.tableDocumenti)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClienti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFornitori() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCollaboratori() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAAzienda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListini() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePromozioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAArticoli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_Articoli_Fornitori() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTabellaIVA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMagazzini() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMagazzino() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDatiArticoli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTabCausaliMagazzino() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCondizioniPagamento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAPrestazioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTariffe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDConformita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLavorazioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRCTecnico() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePassword() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBanche() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOperazioniCassa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeScadenzario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVociBilancio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAppuntamenti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSoci() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBeni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDocumenti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As BaseDataSet = New BaseDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Class VBancoDataTable
        
        Public Sub New()
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DatiArticoliDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiArticoliRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnMarca As Global.System.Data.DataColumn
        
        Private columnUM As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DatiArticoli"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiArticoliRowChanging As DatiArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiArticoliRowChanged As DatiArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiArticoliRowDeleting As DatiArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiArticoliRowDeleted As DatiArticoliRowChangeEventHandler
        
    End Class
    
    
End Class
