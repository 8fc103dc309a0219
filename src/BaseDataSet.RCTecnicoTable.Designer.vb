Partial Public Class BaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RCTecnicoDataTable
        Inherits Global.System.Data.TypedTableBase(Of RCTecnicoRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnComune As Global.System.Data.DataColumn
        
        Private columnVia As Global.System.Data.DataColumn
        
        Private columnNc As Global.System.Data.DataColumn
        
        Private columnPiano As Global.System.Data.DataColumn
        
        Private columnInterno As Global.System.Data.DataColumn
        
        Private columnCap As Global.System.Data.DataColumn
        
        Private columnResponsabile As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnProprietario As Global.System.Data.DataColumn
        
        Private columnOccupante As Global.System.Data.DataColumn
        
        Private columnTerzo As Global.System.Data.DataColumn
        
        Private columnCostruttore As Global.System.Data.DataColumn
        
        Private columnModello As Global.System.Data.DataColumn
        
        Private columnMarcatura As Global.System.Data.DataColumn
        
        Private columnMatr As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnRiscaldamento As Global.System.Data.DataColumn
        
        Private columnAcqua As Global.System.Data.DataColumn
        
        Private columnPot As Global.System.Data.DataColumn
        
        Private columnTipoB As Global.System.Data.DataColumn
        
        Private columnTipoC As Global.System.Data.DataColumn
        
        Private columnTNaturale As Global.System.Data.DataColumn
        
        Private columnTForzato As Global.System.Data.DataColumn
        
        Private columnGas As Global.System.Data.DataColumn
        
        Private columnGpl As Global.System.Data.DataColumn
        
        Private columnKerosene As Global.System.Data.DataColumn
        
        Private columnAltri As Global.System.Data.DataColumn
        
        Private columnData_Installazione As Global.System.Data.DataColumn
        
        Private columnData_controllo As Global.System.Data.DataColumn
        
        Private columnLocale As Global.System.Data.DataColumn
        
        Private columnDconformita As Global.System.Data.DataColumn
        
        Private columnLibretto_impianto As Global.System.Data.DataColumn
        
        Private columnLibretto_uso As Global.System.Data.DataColumn
        
        Private columnIdoneita As Global.System.Data.DataColumn
        
        Private columnAdeguate As Global.System.Data.DataColumn
        
        Private columnAperture As Global.System.Data.DataColumn
        
        Private columnPendenza As Global.System.Data.DataColumn
        
        Private columnSezioni As Global.System.Data.DataColumn
        
        Private columnCurve As Global.System.Data.DataColumn
        
        Private columnLunghezza As Global.System.Data.DataColumn
        
        Private columnBuono_stato As Global.System.Data.DataColumn
        
        Private columnScarico_camino As Global.System.Data.DataColumn
        
        Private columnScarico_canna As Global.System.Data.DataColumn
        
        Private columnScarico_parete As Global.System.Data.DataColumn
        
        Private columnRiflussi As Global.System.Data.DataColumn
        
        Private columnPerdite As Global.System.Data.DataColumn
        
        Private columnUgelli As Global.System.Data.DataColumn
        
        Private columnDispositivo_rompitiraggio As Global.System.Data.DataColumn
        
        Private columnScambiatore As Global.System.Data.DataColumn
        
        Private columnAccensione As Global.System.Data.DataColumn
        
        Private columnDispositivi_comando As Global.System.Data.DataColumn
        
        Private columnAssenza_perdite As Global.System.Data.DataColumn
        
        Private columnValvola_sicurezza As Global.System.Data.DataColumn
        
        Private columnVaso_espansione As Global.System.Data.DataColumn
        
        Private columnDispositivi_sicurezza As Global.System.Data.DataColumn
        
        Private columnOrgani_soggetti As Global.System.Data.DataColumn
        
        Private columnCircuito_aria As Global.System.Data.DataColumn
        
        Private columnGuarnizione As Global.System.Data.DataColumn
        
        Private columnControllo_fughe As Global.System.Data.DataColumn
        
        Private columnVerifica_visiva As Global.System.Data.DataColumn
        
        Private columnVerifica_efficienza As Global.System.Data.DataColumn
        
        Private columnTemp_fumi As Global.System.Data.DataColumn
        
        Private columnTemp_amb As Global.System.Data.DataColumn
        
        Private columno2 As Global.System.Data.DataColumn
        
        Private columnCo2 As Global.System.Data.DataColumn
        
        Private columnBacharach As Global.System.Data.DataColumn
        
        Private columnCO As Global.System.Data.DataColumn
        
        Private columnRendto_combustione As Global.System.Data.DataColumn
        
        Private columnTiraggio As Global.System.Data.DataColumn
        
        Private columnOsservazioni As Global.System.Data.DataColumn
        
        Private columnRaccomandazioni As Global.System.Data.DataColumn
        
        Private columnPuo_funzionare As Global.System.Data.DataColumn
        
        Private columnPrescrizioni As Global.System.Data.DataColumn
        
        Private columnNome_cognome As Global.System.Data.DataColumn
        
        Private columnRagione_sociale As Global.System.Data.DataColumn
        
        Private columnIndirizzo2 As Global.System.Data.DataColumn
        
        Private columnTelefono As Global.System.Data.DataColumn
        
        Private columnEstremi As Global.System.Data.DataColumn
        
        Private columnOra_arrivo As Global.System.Data.DataColumn
        
        Private columnOra_partenza As Global.System.Data.DataColumn
        
        Private columnNote1 As Global.System.Data.DataColumn
        
        Private columnNote2 As Global.System.Data.DataColumn
        
        Private columnNote3 As Global.System.Data.DataColumn
        
        Private columnN As Global.System.Data.DataColumn
        
        Private columnRend_effettuato As Global.System.Data.DataColumn
        
        Private columnRend_noneffettuato As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dispositivo_rompitiraggioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispositivo_rompitiraggio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScambiatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScambiatore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dispositivi_comandoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispositivi_comando
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Assenza_perditeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssenza_perdite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Valvola_sicurezzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValvola_sicurezza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Vaso_espansioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVaso_espansione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dispositivi_sicurezzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispositivi_sicurezza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Organi_soggettiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrgani_soggetti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Circuito_ariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCircuito_aria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GuarnizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuarnizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Controllo_fugheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControllo_fughe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Verifica_visivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerifica_visiva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Verifica_efficienzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerifica_efficienza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Temp_fumiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp_fumi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Temp_ambColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp_amb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property o2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columno2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Co2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BacharachColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBacharach
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rendto_combustioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRendto_combustione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TiraggioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiraggio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OsservazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOsservazioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RaccomandazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaccomandazioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Puo_funzionareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuo_funzionare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrescrizioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrescrizioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nome_cognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome_cognome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ragione_socialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagione_sociale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Indirizzo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstremiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstremi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ora_arrivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOra_arrivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ora_partenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOra_partenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Note1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Note2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Note3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rend_effettuatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRend_effettuato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rend_noneffettuatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRend_noneffettuato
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RCTecnicoRow
            Get
                Return CType(Me.Rows(index),RCTecnicoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RCTecnicoRowChanging As RCTecnicoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RCTecnicoRowChanged As RCTecnicoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RCTecnicoRowDeleting As RCTecnicoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RCTecnicoRowDeleted As RCTecnicoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRCTecnicoRow(ByVal row As RCTecnicoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRCTecnicoRow( _
                    ByVal Comune As String,  _
                    ByVal Via As String,  _
                    ByVal Nc As String,  _
                    ByVal Piano As String,  _
                    ByVal Interno As String,  _
                    ByVal Cap As String,  _
                    ByVal Responsabile As String,  _
                    ByVal Tel As String,  _
                    ByVal Indirizzo As String,  _
                    ByVal Proprietario As Boolean,  _
                    ByVal Occupante As Boolean,  _
                    ByVal Terzo As Boolean,  _
                    ByVal Costruttore As String,  _
                    ByVal Modello As String,  _
                    ByVal Marcatura As String,  _
                    ByVal Matr As String,  _
                    ByVal Anno As String,  _
                    ByVal Riscaldamento As Boolean,  _
                    ByVal Acqua As Boolean,  _
                    ByVal Pot As String,  _
                    ByVal TipoB As Boolean,  _
                    ByVal TipoC As Boolean,  _
                    ByVal TNaturale As Boolean,  _
                    ByVal TForzato As Boolean,  _
                    ByVal Gas As Boolean,  _
                    ByVal Gpl As Boolean,  _
                    ByVal Kerosene As Boolean,  _
                    ByVal Altri As String,  _
                    ByVal Data_Installazione As Date,  _
                    ByVal Data_controllo As Date,  _
                    ByVal Locale As String,  _
                    ByVal Dconformita As String,  _
                    ByVal Libretto_impianto As String,  _
                    ByVal Libretto_uso As String,  _
                    ByVal Idoneita As String,  _
                    ByVal Adeguate As String,  _
                    ByVal Aperture As String,  _
                    ByVal Pendenza As String,  _
                    ByVal Sezioni As String,  _
                    ByVal Curve As String,  _
                    ByVal Lunghezza As String,  _
                    ByVal Buono_stato As String,  _
                    ByVal Scarico_camino As String,  _
                    ByVal Scarico_canna As String,  _
                    ByVal Scarico_parete As String,  _
                    ByVal Riflussi As String,  _
                    ByVal Perdite As String,  _
                    ByVal Ugelli As String,  _
                    ByVal Dispositivo_rompitiraggio As String,  _
                    ByVal Scambiatore As String,  _
                    ByVal Accensione As String,  _
                    ByVal Dispositivi_comando As String,  _
                    ByVal Assenza_perdite As String,  _
                    ByVal Valvola_sicurezza As String,  _
                    ByVal Vaso_espansione As String,  _
                    ByVal Dispositivi_sicurezza As String,  _
                    ByVal Organi_soggetti As String,  _
                    ByVal Circuito_aria As String,  _
                    ByVal Guarnizione As String,  _
                    ByVal Controllo_fughe As String,  _
                    ByVal Verifica_visiva As String,  _
                    ByVal Verifica_efficienza As String,  _
                    ByVal Temp_fumi As String,  _
                    ByVal Temp_amb As String,  _
                    ByVal o2 As String,  _
                    ByVal Co2 As String,  _
                    ByVal Bacharach As String,  _
                    ByVal CO As String,  _
                    ByVal Rendto_combustione As String,  _
                    ByVal Tiraggio As String,  _
                    ByVal Osservazioni As String,  _
                    ByVal Raccomandazioni As String,  _
                    ByVal Puo_funzionare As Boolean,  _
                    ByVal Prescrizioni As String,  _
                    ByVal Nome_cognome As String,  _
                    ByVal Ragione_sociale As String,  _
                    ByVal Indirizzo2 As String,  _
                    ByVal Telefono As String,  _
                    ByVal Estremi As String,  _
                    ByVal Ora_arrivo As Date,  _
                    ByVal Ora_partenza As Date,  _
                    ByVal Note1 As String,  _
                    ByVal Note2 As String,  _
                    ByVal Note3 As String,  _
                    ByVal N As String,  _
                    ByVal Rend_effettuato As Boolean,  _
                    ByVal Rend_noneffettuato As Boolean) As RCTecnicoRow
            Dim rowRCTecnicoRow As RCTecnicoRow = CType(Me.NewRow,RCTecnicoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Comune, Via, Nc, Piano, Interno, Cap, Responsabile, Tel, Indirizzo, Proprietario, Occupante, Terzo, Costruttore, Modello, Marcatura, Matr, Anno, Riscaldamento, Acqua, Pot, TipoB, TipoC, TNaturale, TForzato, Gas, Gpl, Kerosene, Altri, Data_Installazione, Data_controllo, Locale, Dconformita, Libretto_impianto, Libretto_uso, Idoneita, Adeguate, Aperture, Pendenza, Sezioni, Curve, Lunghezza, Buono_stato, Scarico_camino, Scarico_canna, Scarico_parete, Riflussi, Perdite, Ugelli, Dispositivo_rompitiraggio, Scambiatore, Accensione, Dispositivi_comando, Assenza_perdite, Valvola_sicurezza, Vaso_espansione, Dispositivi_sicurezza, Organi_soggetti, Circuito_aria, Guarnizione, Controllo_fughe, Verifica_visiva, Verifica_efficienza, Temp_fumi, Temp_amb, o2, Co2, Bacharach, CO, Rendto_combustione, Tiraggio, Osservazioni, Raccomandazioni, Puo_funzionare, Prescrizioni, Nome_cognome, Ragione_sociale, Indirizzo2, Telefono, Estremi, Ora_arrivo, Ora_partenza, Note1, Note2, Note3, N, Rend_effettuato, Rend_noneffettuato}
            rowRCTecnicoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRCTecnicoRow)
            Return rowRCTecnicoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As RCTecnicoRow
            Return CType(Me.Rows.Find(New Object() {ID}),RCTecnicoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RCTecnicoDataTable = CType(MyBase.Clone,RCTecnicoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RCTecnicoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnComune = MyBase.Columns("Comune")
            Me.columnVia = MyBase.Columns("Via")
            Me.columnNc = MyBase.Columns("Nc")
            Me.columnPiano = MyBase.Columns("Piano")
            Me.columnInterno = MyBase.Columns("Interno")
            Me.columnCap = MyBase.Columns("Cap")
            Me.columnResponsabile = MyBase.Columns("Responsabile")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnProprietario = MyBase.Columns("Proprietario")
            Me.columnOccupante = MyBase.Columns("Occupante")
            Me.columnTerzo = MyBase.Columns("Terzo")
            Me.columnCostruttore = MyBase.Columns("Costruttore")
            Me.columnModello = MyBase.Columns("Modello")
            Me.columnMarcatura = MyBase.Columns("Marcatura")
            Me.columnMatr = MyBase.Columns("Matr")
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnRiscaldamento = MyBase.Columns("Riscaldamento")
            Me.columnAcqua = MyBase.Columns("Acqua")
            Me.columnPot = MyBase.Columns("Pot")
            Me.columnTipoB = MyBase.Columns("TipoB")
            Me.columnTipoC = MyBase.Columns("TipoC")
            Me.columnTNaturale = MyBase.Columns("TNaturale")
            Me.columnTForzato = MyBase.Columns("TForzato")
            Me.columnGas = MyBase.Columns("Gas")
            Me.columnGpl = MyBase.Columns("Gpl")
            Me.columnKerosene = MyBase.Columns("Kerosene")
            Me.columnAltri = MyBase.Columns("Altri")
            Me.columnData_Installazione = MyBase.Columns("Data Installazione")
            Me.columnData_controllo = MyBase.Columns("Data controllo")
            Me.columnLocale = MyBase.Columns("Locale")
            Me.columnDconformita = MyBase.Columns("Dconformita")
            Me.columnLibretto_impianto = MyBase.Columns("Libretto impianto")
            Me.columnLibretto_uso = MyBase.Columns("Libretto uso")
            Me.columnIdoneita = MyBase.Columns("Idoneita")
            Me.columnAdeguate = MyBase.Columns("Adeguate")
            Me.columnAperture = MyBase.Columns("Aperture")
            Me.columnPendenza = MyBase.Columns("Pendenza")
            Me.columnSezioni = MyBase.Columns("Sezioni")
            Me.columnCurve = MyBase.Columns("Curve")
            Me.columnLunghezza = MyBase.Columns("Lunghezza")
            Me.columnBuono_stato = MyBase.Columns("Buono stato")
            Me.columnScarico_camino = MyBase.Columns("Scarico camino")
            Me.columnScarico_canna = MyBase.Columns("Scarico canna")
            Me.columnScarico_parete = MyBase.Columns("Scarico parete")
            Me.columnRiflussi = MyBase.Columns("Riflussi")
            Me.columnPerdite = MyBase.Columns("Perdite")
            Me.columnUgelli = MyBase.Columns("Ugelli")
            Me.columnDispositivo_rompitiraggio = MyBase.Columns("Dispositivo rompitiraggio")
            Me.columnScambiatore = MyBase.Columns("Scambiatore")
            Me.columnAccensione = MyBase.Columns("Accensione")
            Me.columnDispositivi_comando = MyBase.Columns("Dispositivi comando")
            Me.columnAssenza_perdite = MyBase.Columns("Assenza perdite")
            Me.columnValvola_sicurezza = MyBase.Columns("Valvola sicurezza")
            Me.columnVaso_espansione = MyBase.Columns("Vaso espansione")
            Me.columnDispositivi_sicurezza = MyBase.Columns("Dispositivi sicurezza")
            Me.columnOrgani_soggetti = MyBase.Columns("Organi soggetti")
            Me.columnCircuito_aria = MyBase.Columns("Circuito aria")
            Me.columnGuarnizione = MyBase.Columns("Guarnizione")
            Me.columnControllo_fughe = MyBase.Columns("Controllo fughe")
            Me.columnVerifica_visiva = MyBase.Columns("Verifica visiva")
            Me.columnVerifica_efficienza = MyBase.Columns("Verifica efficienza")
            Me.columnTemp_fumi = MyBase.Columns("Temp fumi")
            Me.columnTemp_amb = MyBase.Columns("Temp amb")
            Me.columno2 = MyBase.Columns("o2")
            Me.columnCo2 = MyBase.Columns("Co2")
            Me.columnBacharach = MyBase.Columns("Bacharach")
            Me.columnCO = MyBase.Columns("CO")
            Me.columnRendto_combustione = MyBase.Columns("Rendto combustione")
            Me.columnTiraggio = MyBase.Columns("Tiraggio")
            Me.columnOsservazioni = MyBase.Columns("Osservazioni")
            Me.columnRaccomandazioni = MyBase.Columns("Raccomandazioni")
            Me.columnPuo_funzionare = MyBase.Columns("Puo funzionare")
            Me.columnPrescrizioni = MyBase.Columns("Prescrizioni")
            Me.columnNome_cognome = MyBase.Columns("Nome cognome")
            Me.columnRagione_sociale = MyBase.Columns("Ragione sociale")
            Me.columnIndirizzo2 = MyBase.Columns("Indirizzo2")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnEstremi = MyBase.Columns("Estremi")
            Me.columnOra_arrivo = MyBase.Columns("Ora arrivo")
            Me.columnOra_partenza = MyBase.Columns("Ora partenza")
            Me.columnNote1 = MyBase.Columns("Note1")
            Me.columnNote2 = MyBase.Columns("Note2")
            Me.columnNote3 = MyBase.Columns("Note3")
            Me.columnN = MyBase.Columns("N")
            Me.columnRend_effettuato = MyBase.Columns("Rend effettuato")
            Me.columnRend_noneffettuato = MyBase.Columns("Rend noneffettuato")
        End Sub
        
    End Class
    
End Class
