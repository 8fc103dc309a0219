Namespace BaseDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _aArticoliTableAdapter As AArticoliTableAdapter
        
        Private _aAziendaTableAdapter As AAziendaTableAdapter
        
        Private _appuntamentiTableAdapter As AppuntamentiTableAdapter
        
        Private _aPrestazioniTableAdapter As APrestazioniTableAdapter
        
        Private _articoli_FornitoriTableAdapter As Articoli_FornitoriTableAdapter
        
        Private _bancheTableAdapter As BancheTableAdapter
        
        Private _beniTableAdapter As BeniTableAdapter
        
        Private _clientiTableAdapter As ClientiTableAdapter
        
        Private _collaboratoriTableAdapter As CollaboratoriTableAdapter
        
        Private _condizioniPagamentoTableAdapter As CondizioniPagamentoTableAdapter
        
        Private _datiArticoliTableAdapter As DatiArticoliTableAdapter
        
        Private _dConformitaTableAdapter As DConformitaTableAdapter
        
        Private _documentiTableAdapter As DocumentiTableAdapter
        
        Private _fornitoriTableAdapter As FornitoriTableAdapter
        
        Private _lavorazioniTableAdapter As LavorazioniTableAdapter
        
        Private _listiniTableAdapter As ListiniTableAdapter
        
        Private _magazziniTableAdapter As MagazziniTableAdapter
        
        Private _magazzinoTableAdapter As MagazzinoTableAdapter
        
        Private _operazioniCassaTableAdapter As OperazioniCassaTableAdapter
        
        Private _passwordTableAdapter As PasswordTableAdapter
        
        Private _promozioniTableAdapter As PromozioniTableAdapter
        
        Private _rCTecnicoTableAdapter As RCTecnicoTableAdapter
        
        Private _scadenzarioTableAdapter As ScadenzarioTableAdapter
        
        Private _sociTableAdapter As SociTableAdapter
        
        Private _tabCausaliMagazzinoTableAdapter As TabCausaliMagazzinoTableAdapter
        
        Private _tabellaIVATableAdapter As TabellaIVATableAdapter
        
        Private _tariffeTableAdapter As TariffeTableAdapter
        
        Private _vociBilancioTableAdapter As VociBilancioTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property AArticoliTableAdapter() As AArticoliTableAdapter
            Get
                Return Me._aArticoliTableAdapter
            End Get
            Set
                Me._aArticoliTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property AAziendaTableAdapter() As AAziendaTableAdapter
            Get
                Return Me._aAziendaTableAdapter
            End Get
            Set
                Me._aAziendaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property AppuntamentiTableAdapter() As AppuntamentiTableAdapter
            Get
                Return Me._appuntamentiTableAdapter
            End Get
            Set
                Me._appuntamentiTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property APrestazioniTableAdapter() As APrestazioniTableAdapter
            Get
                Return Me._aPrestazioniTableAdapter
            End Get
            Set
                Me._aPrestazioniTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Articoli_FornitoriTableAdapter() As Articoli_FornitoriTableAdapter
            Get
                Return Me._articoli_FornitoriTableAdapter
            End Get
            Set
                Me._articoli_FornitoriTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property BancheTableAdapter() As BancheTableAdapter
            Get
                Return Me._bancheTableAdapter
            End Get
            Set
                Me._bancheTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property BeniTableAdapter() As BeniTableAdapter
            Get
                Return Me._beniTableAdapter
            End Get
            Set
                Me._beniTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ClientiTableAdapter() As ClientiTableAdapter
            Get
                Return Me._clientiTableAdapter
            End Get
            Set
                Me._clientiTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CollaboratoriTableAdapter() As CollaboratoriTableAdapter
            Get
                Return Me._collaboratoriTableAdapter
            End Get
            Set
                Me._collaboratoriTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CondizioniPagamentoTableAdapter() As CondizioniPagamentoTableAdapter
            Get
                Return Me._condizioniPagamentoTableAdapter
            End Get
            Set
                Me._condizioniPagamentoTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DatiArticoliTableAdapter() As DatiArticoliTableAdapter
            Get
                Return Me._datiArticoliTableAdapter
            End Get
            Set
                Me._datiArticoliTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DConformitaTableAdapter() As DConformitaTableAdapter
            Get
                Return Me._dConformitaTableAdapter
            End Get
            Set
                Me._dConformitaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DocumentiTableAdapter() As DocumentiTableAdapter
            Get
                Return Me._documentiTableAdapter
            End Get
            Set
                Me._documentiTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property FornitoriTableAdapter() As FornitoriTableAdapter
            Get
                Return Me._fornitoriTableAdapter
            End Get
            Set
                Me._fornitoriTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property LavorazioniTableAdapter() As LavorazioniTableAdapter
            Get
                Return Me._lavorazioniTableAdapter
            End Get
            Set
                Me._lavorazioniTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ListiniTableAdapter() As ListiniTableAdapter
            Get
                Return Me._listiniTableAdapter
            End Get
            Set
                Me._listiniTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MagazziniTableAdapter() As MagazziniTableAdapter
            Get
                Return Me._magazziniTableAdapter
            End Get
            Set
                Me._magazziniTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MagazzinoTableAdapter() As MagazzinoTableAdapter
            Get
                Return Me._magazzinoTableAdapter
            End Get
            Set
                Me._magazzinoTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property OperazioniCassaTableAdapter() As OperazioniCassaTableAdapter
            Get
                Return Me._operazioniCassaTableAdapter
            End Get
            Set
                Me._operazioniCassaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PasswordTableAdapter() As PasswordTableAdapter
            Get
                Return Me._passwordTableAdapter
            End Get
            Set
                Me._passwordTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PromozioniTableAdapter() As PromozioniTableAdapter
            Get
                Return Me._promozioniTableAdapter
            End Get
            Set
                Me._promozioniTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property RCTecnicoTableAdapter() As RCTecnicoTableAdapter
            Get
                Return Me._rCTecnicoTableAdapter
            End Get
            Set
                Me._rCTecnicoTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ScadenzarioTableAdapter() As ScadenzarioTableAdapter
            Get
                Return Me._scadenzarioTableAdapter
            End Get
            Set
                Me._scadenzarioTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SociTableAdapter() As SociTableAdapter
            Get
                Return Me._sociTableAdapter
            End Get
            Set
                Me._sociTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TabCausaliMagazzinoTableAdapter() As TabCausaliMagazzinoTableAdapter
            Get
                Return Me._tabCausaliMagazzinoTableAdapter
            End Get
            Set
                Me._tabCausaliMagazzinoTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TabellaIVATableAdapter() As TabellaIVATableAdapter
            Get
                Return Me._tabellaIVATableAdapter
            End Get
            Set
                Me._tabellaIVATableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TariffeTableAdapter() As TariffeTableAdapter
            Get
                Return Me._tariffeTableAdapter
            End Get
            Set
                Me._tariffeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property VociBilancioTableAdapter() As VociBilancioTableAdapter
            Get
                Return Me._vociBilancioTableAdapter
            End Get
            Set
                Me._vociBilancioTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        '''<summary>
        '''Update rows of the given state in every table whose TableAdapter is set.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateRows(ByVal dataSet As BaseDataSet, ByVal state As Global.System.Data.DataViewRowState) As Integer
            Dim result As Integer = 0
            If (Not (Me._clientiTableAdapter) Is Nothing) Then
                result = (result + Me._clientiTableAdapter.Update(dataSet.Clienti.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._fornitoriTableAdapter) Is Nothing) Then
                result = (result + Me._fornitoriTableAdapter.Update(dataSet.Fornitori.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._collaboratoriTableAdapter) Is Nothing) Then
                result = (result + Me._collaboratoriTableAdapter.Update(dataSet.Collaboratori.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._aAziendaTableAdapter) Is Nothing) Then
                result = (result + Me._aAziendaTableAdapter.Update(dataSet.AAzienda.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._listiniTableAdapter) Is Nothing) Then
                result = (result + Me._listiniTableAdapter.Update(dataSet.Listini.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._promozioniTableAdapter) Is Nothing) Then
                result = (result + Me._promozioniTableAdapter.Update(dataSet.Promozioni.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._aArticoliTableAdapter) Is Nothing) Then
                result = (result + Me._aArticoliTableAdapter.Update(dataSet.AArticoli.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._articoli_FornitoriTableAdapter) Is Nothing) Then
                result = (result + Me._articoli_FornitoriTableAdapter.Update(dataSet._Articoli_Fornitori.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tabellaIVATableAdapter) Is Nothing) Then
                result = (result + Me._tabellaIVATableAdapter.Update(dataSet.TabellaIVA.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._magazziniTableAdapter) Is Nothing) Then
                result = (result + Me._magazziniTableAdapter.Update(dataSet.Magazzini.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._magazzinoTableAdapter) Is Nothing) Then
                result = (result + Me._magazzinoTableAdapter.Update(dataSet.Magazzino.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._datiArticoliTableAdapter) Is Nothing) Then
                result = (result + Me._datiArticoliTableAdapter.Update(dataSet.DatiArticoli.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tabCausaliMagazzinoTableAdapter) Is Nothing) Then
                result = (result + Me._tabCausaliMagazzinoTableAdapter.Update(dataSet.TabCausaliMagazzino.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._condizioniPagamentoTableAdapter) Is Nothing) Then
                result = (result + Me._condizioniPagamentoTableAdapter.Update(dataSet.CondizioniPagamento.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._aPrestazioniTableAdapter) Is Nothing) Then
                result = (result + Me._aPrestazioniTableAdapter.Update(dataSet.APrestazioni.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._tariffeTableAdapter) Is Nothing) Then
                result = (result + Me._tariffeTableAdapter.Update(dataSet.Tariffe.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._dConformitaTableAdapter) Is Nothing) Then
                result = (result + Me._dConformitaTableAdapter.Update(dataSet.DConformita.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._lavorazioniTableAdapter) Is Nothing) Then
                result = (result + Me._lavorazioniTableAdapter.Update(dataSet.Lavorazioni.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._rCTecnicoTableAdapter) Is Nothing) Then
                result = (result + Me._rCTecnicoTableAdapter.Update(dataSet.RCTecnico.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._passwordTableAdapter) Is Nothing) Then
                result = (result + Me._passwordTableAdapter.Update(dataSet.Password.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._bancheTableAdapter) Is Nothing) Then
                result = (result + Me._bancheTableAdapter.Update(dataSet.Banche.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._operazioniCassaTableAdapter) Is Nothing) Then
                result = (result + Me._operazioniCassaTableAdapter.Update(dataSet.OperazioniCassa.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._scadenzarioTableAdapter) Is Nothing) Then
                result = (result + Me._scadenzarioTableAdapter.Update(dataSet.Scadenzario.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._vociBilancioTableAdapter) Is Nothing) Then
                result = (result + Me._vociBilancioTableAdapter.Update(dataSet.VociBilancio.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._appuntamentiTableAdapter) Is Nothing) Then
                result = (result + Me._appuntamentiTableAdapter.Update(dataSet.Appuntamenti.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._sociTableAdapter) Is Nothing) Then
                result = (result + Me._sociTableAdapter.Update(dataSet.Soci.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._beniTableAdapter) Is Nothing) Then
                result = (result + Me._beniTableAdapter.Update(dataSet.Beni.Select(Nothing, Nothing, state)))
            End If
            If (Not (Me._documentiTableAdapter) Is Nothing) Then
                result = (result + Me._documentiTableAdapter.Update(dataSet.Documenti.Select(Nothing, Nothing, state)))
            End If
            Return result
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As BaseDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.ModifiedCurrent))
                    result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Added))
                Else
                    result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Added))
                    result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.ModifiedCurrent))
                End If
                result = (result + Me.UpdateRows(dataSet, Global.System.Data.DataViewRowState.Deleted))
            Catch ex As Global.System.Exception
                If (Not (backupDataSet) Is Nothing) Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                End If
                Throw
            End Try
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
