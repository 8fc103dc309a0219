Partial Public Class BaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RCTecnicoDataTable
        Inherits Global.System.Data.TypedTableBase(Of RCTecnicoRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnComune = New Global.System.Data.DataColumn("Comune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComune)
            Me.columnVia = New Global.System.Data.DataColumn("Via", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVia)
            Me.columnNc = New Global.System.Data.DataColumn("Nc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNc)
            Me.columnPiano = New Global.System.Data.DataColumn("Piano", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPiano)
            Me.columnInterno = New Global.System.Data.DataColumn("Interno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterno)
            Me.columnCap = New Global.System.Data.DataColumn("Cap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCap)
            Me.columnResponsabile = New Global.System.Data.DataColumn("Responsabile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsabile)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnProprietario = New Global.System.Data.DataColumn("Proprietario", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProprietario)
            Me.columnOccupante = New Global.System.Data.DataColumn("Occupante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOccupante)
            Me.columnTerzo = New Global.System.Data.DataColumn("Terzo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerzo)
            Me.columnCostruttore = New Global.System.Data.DataColumn("Costruttore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostruttore)
            Me.columnModello = New Global.System.Data.DataColumn("Modello", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModello)
            Me.columnMarcatura = New Global.System.Data.DataColumn("Marcatura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcatura)
            Me.columnMatr = New Global.System.Data.DataColumn("Matr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatr)
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnRiscaldamento = New Global.System.Data.DataColumn("Riscaldamento", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiscaldamento)
            Me.columnAcqua = New Global.System.Data.DataColumn("Acqua", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcqua)
            Me.columnPot = New Global.System.Data.DataColumn("Pot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPot)
            Me.columnTipoB = New Global.System.Data.DataColumn("TipoB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoB)
            Me.columnTipoC = New Global.System.Data.DataColumn("TipoC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoC)
            Me.columnTNaturale = New Global.System.Data.DataColumn("TNaturale", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNaturale)
            Me.columnTForzato = New Global.System.Data.DataColumn("TForzato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTForzato)
            Me.columnGas = New Global.System.Data.DataColumn("Gas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGas)
            Me.columnGpl = New Global.System.Data.DataColumn("Gpl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGpl)
            Me.columnKerosene = New Global.System.Data.DataColumn("Kerosene", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKerosene)
            Me.columnAltri = New Global.System.Data.DataColumn("Altri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltri)
            Me.columnData_Installazione = New Global.System.Data.DataColumn("Data Installazione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_Installazione)
            Me.columnData_controllo = New Global.System.Data.DataColumn("Data controllo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_controllo)
            Me.columnLocale = New Global.System.Data.DataColumn("Locale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocale)
            Me.columnDconformita = New Global.System.Data.DataColumn("Dconformita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDconformita)
            Me.columnLibretto_impianto = New Global.System.Data.DataColumn("Libretto impianto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibretto_impianto)
            Me.columnLibretto_uso = New Global.System.Data.DataColumn("Libretto uso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibretto_uso)
            Me.columnIdoneita = New Global.System.Data.DataColumn("Idoneita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdoneita)
            Me.columnAdeguate = New Global.System.Data.DataColumn("Adeguate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdeguate)
            Me.columnAperture = New Global.System.Data.DataColumn("Aperture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAperture)
            Me.columnPendenza = New Global.System.Data.DataColumn("Pendenza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendenza)
            Me.columnSezioni = New Global.System.Data.DataColumn("Sezioni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSezioni)
            Me.columnCurve = New Global.System.Data.DataColumn("Curve", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurve)
            Me.columnLunghezza = New Global.System.Data.DataColumn("Lunghezza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunghezza)
            Me.columnBuono_stato = New Global.System.Data.DataColumn("Buono stato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuono_stato)
            Me.columnScarico_camino = New Global.System.Data.DataColumn("Scarico camino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScarico_camino)
            Me.columnScarico_canna = New Global.System.Data.DataColumn("Scarico canna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScarico_canna)
            Me.columnScarico_parete = New Global.System.Data.DataColumn("Scarico parete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScarico_parete)
            Me.columnRiflussi = New Global.System.Data.DataColumn("Riflussi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiflussi)
            Me.columnPerdite = New Global.System.Data.DataColumn("Perdite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerdite)
            Me.columnUgelli = New Global.System.Data.DataColumn("Ugelli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgelli)
            Me.columnDispositivo_rompitiraggio = New Global.System.Data.DataColumn("Dispositivo rompitiraggio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispositivo_rompitiraggio)
            Me.columnScambiatore = New Global.System.Data.DataColumn("Scambiatore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScambiatore)
            Me.columnAccensione = New Global.System.Data.DataColumn("Accensione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccensione)
            Me.columnDispositivi_comando = New Global.System.Data.DataColumn("Dispositivi comando", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispositivi_comando)
            Me.columnAssenza_perdite = New Global.System.Data.DataColumn("Assenza perdite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssenza_perdite)
            Me.columnValvola_sicurezza = New Global.System.Data.DataColumn("Valvola sicurezza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValvola_sicurezza)
            Me.columnVaso_espansione = New Global.System.Data.DataColumn("Vaso espansione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVaso_espansione)
            Me.columnDispositivi_sicurezza = New Global.System.Data.DataColumn("Dispositivi sicurezza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispositivi_sicurezza)
            Me.columnOrgani_soggetti = New Global.System.Data.DataColumn("Organi soggetti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrgani_soggetti)
            Me.columnCircuito_aria = New Global.System.Data.DataColumn("Circuito aria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCircuito_aria)
            Me.columnGuarnizione = New Global.System.Data.DataColumn("Guarnizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuarnizione)
            Me.columnControllo_fughe = New Global.System.Data.DataColumn("Controllo fughe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControllo_fughe)
            Me.columnVerifica_visiva = New Global.System.Data.DataColumn("Verifica visiva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerifica_visiva)
            Me.columnVerifica_efficienza = New Global.System.Data.DataColumn("Verifica efficienza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerifica_efficienza)
            Me.columnTemp_fumi = New Global.System.Data.DataColumn("Temp fumi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp_fumi)
            Me.columnTemp_amb = New Global.System.Data.DataColumn("Temp amb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp_amb)
            Me.columno2 = New Global.System.Data.DataColumn("o2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columno2)
            Me.columnCo2 = New Global.System.Data.DataColumn("Co2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCo2)
            Me.columnBacharach = New Global.System.Data.DataColumn("Bacharach", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBacharach)
            Me.columnCO = New Global.System.Data.DataColumn("CO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO)
            Me.columnRendto_combustione = New Global.System.Data.DataColumn("Rendto combustione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRendto_combustione)
            Me.columnTiraggio = New Global.System.Data.DataColumn("Tiraggio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiraggio)
            Me.columnOsservazioni = New Global.System.Data.DataColumn("Osservazioni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsservazioni)
            Me.columnRaccomandazioni = New Global.System.Data.DataColumn("Raccomandazioni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaccomandazioni)
            Me.columnPuo_funzionare = New Global.System.Data.DataColumn("Puo funzionare", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuo_funzionare)
            Me.columnPrescrizioni = New Global.System.Data.DataColumn("Prescrizioni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrescrizioni)
            Me.columnNome_cognome = New Global.System.Data.DataColumn("Nome cognome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome_cognome)
            Me.columnRagione_sociale = New Global.System.Data.DataColumn("Ragione sociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagione_sociale)
            Me.columnIndirizzo2 = New Global.System.Data.DataColumn("Indirizzo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo2)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnEstremi = New Global.System.Data.DataColumn("Estremi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstremi)
            Me.columnOra_arrivo = New Global.System.Data.DataColumn("Ora arrivo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOra_arrivo)
            Me.columnOra_partenza = New Global.System.Data.DataColumn("Ora partenza", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOra_partenza)
            Me.columnNote1 = New Global.System.Data.DataColumn("Note1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote1)
            Me.columnNote2 = New Global.System.Data.DataColumn("Note2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote2)
            Me.columnNote3 = New Global.System.Data.DataColumn("Note3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote3)
            Me.columnN = New Global.System.Data.DataColumn("N", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN)
            Me.columnRend_effettuato = New Global.System.Data.DataColumn("Rend effettuato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRend_effettuato)
            Me.columnRend_noneffettuato = New Global.System.Data.DataColumn("Rend noneffettuato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRend_noneffettuato)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, True))
            Me.columnID.AutoIncrement = True
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = False
            Me.columnID.Unique = True
            Me.columnComune.MaxLength = 255
            Me.columnVia.MaxLength = 255
            Me.columnNc.MaxLength = 255
            Me.columnPiano.MaxLength = 255
            Me.columnInterno.MaxLength = 255
            Me.columnCap.MaxLength = 255
            Me.columnResponsabile.MaxLength = 255
            Me.columnTel.MaxLength = 255
            Me.columnIndirizzo.MaxLength = 255
            Me.columnCostruttore.MaxLength = 255
            Me.columnModello.MaxLength = 255
            Me.columnMarcatura.MaxLength = 255
            Me.columnMatr.MaxLength = 255
            Me.columnAnno.MaxLength = 255
            Me.columnPot.MaxLength = 255
            Me.columnAltri.MaxLength = 255
            Me.columnLocale.MaxLength = 255
            Me.columnDconformita.MaxLength = 255
            Me.columnLibretto_impianto.MaxLength = 255
            Me.columnLibretto_uso.MaxLength = 255
            Me.columnIdoneita.MaxLength = 255
            Me.columnAdeguate.MaxLength = 255
            Me.columnAperture.MaxLength = 255
            Me.columnPendenza.MaxLength = 255
            Me.columnSezioni.MaxLength = 255
            Me.columnCurve.MaxLength = 255
            Me.columnLunghezza.MaxLength = 255
            Me.columnBuono_stato.MaxLength = 50
            Me.columnScarico_camino.MaxLength = 50
            Me.columnScarico_canna.MaxLength = 50
            Me.columnScarico_parete.MaxLength = 50
            Me.columnRiflussi.MaxLength = 50
            Me.columnPerdite.MaxLength = 50
            Me.columnUgelli.MaxLength = 50
            Me.columnDispositivo_rompitiraggio.MaxLength = 50
            Me.columnScambiatore.MaxLength = 50
            Me.columnAccensione.MaxLength = 50
            Me.columnDispositivi_comando.MaxLength = 50
            Me.columnAssenza_perdite.MaxLength = 50
            Me.columnValvola_sicurezza.MaxLength = 50
            Me.columnVaso_espansione.MaxLength = 50
            Me.columnDispositivi_sicurezza.MaxLength = 50
            Me.columnOrgani_soggetti.MaxLength = 50
            Me.columnCircuito_aria.MaxLength = 50
            Me.columnGuarnizione.MaxLength = 50
            Me.columnControllo_fughe.MaxLength = 50
            Me.columnVerifica_visiva.MaxLength = 50
            Me.columnVerifica_efficienza.MaxLength = 50
            Me.columnTemp_fumi.MaxLength = 255
            Me.columnTemp_amb.MaxLength = 255
            Me.columno2.MaxLength = 255
            Me.columnCo2.MaxLength = 255
            Me.columnBacharach.MaxLength = 255
            Me.columnCO.MaxLength = 255
            Me.columnRendto_combustione.MaxLength = 255
            Me.columnTiraggio.MaxLength = 255
            Me.columnOsservazioni.MaxLength = 536870910
            Me.columnRaccomandazioni.MaxLength = 536870910
            Me.columnPrescrizioni.MaxLength = 536870910
            Me.columnNome_cognome.MaxLength = 255
            Me.columnRagione_sociale.MaxLength = 255
            Me.columnIndirizzo2.MaxLength = 255
            Me.columnTelefono.MaxLength = 255
            Me.columnEstremi.MaxLength = 255
            Me.columnNote1.MaxLength = 255
            Me.columnNote2.MaxLength = 255
            Me.columnNote3.MaxLength = 255
            Me.columnN.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewRCTecnicoRow() As RCTecnicoRow
            Return CType(Me.NewRow,RCTecnicoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RCTecnicoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RCTecnicoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RCTecnicoRowChanged(Me, New RCTecnicoRowChangeEvent(CType(e.Row,RCTecnicoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RCTecnicoRowChanging(Me, New RCTecnicoRowChangeEvent(CType(e.Row,RCTecnicoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RCTecnicoRowDeleted(Me, New RCTecnicoRowChangeEvent(CType(e.Row,RCTecnicoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RCTecnicoRowDeleting(Me, New RCTecnicoRowChangeEvent(CType(e.Row,RCTecnicoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveRCTecnicoRow(ByVal row As RCTecnicoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BaseDataSet = New BaseDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RCTecnicoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PasswordDataTable
        Inherits Global.System.Data.TypedTableBase(Of PasswordRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnUtente As Global.System.Data.DataColumn
        
        Private columnPwd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Password"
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
        Public ReadOnly Property UtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PwdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPwd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PasswordRow
            Get
                Return CType(Me.Rows(index),PasswordRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PasswordRowChanging As PasswordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PasswordRowChanged As PasswordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PasswordRowDeleting As PasswordRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PasswordRowDeleted As PasswordRowChangeEventHandler
        
    End Class
    
End Class
