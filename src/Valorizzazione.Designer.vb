<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Valorizzazione
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Valorizzazione))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.MagazzinoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet = New WindowApplication1.BaseDataSet
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.BtnCerca = New System.Windows.Forms.ToolStripButton
        Me.BtnStampa = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BtnPersonalizza = New System.Windows.Forms.ToolStripButton
        Me.MagazzinoTableAdapter = New WindowApplication1.BaseDataSetTableAdapters.MagazzinoTableAdapter
        Me.TableAdapterManager = New WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager
        Me.BaseDataSet1 = New WindowApplication1.BaseDataSet
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.MagazzinoDataGridView = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MovimentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CausaleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantitaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MagazzinoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ArticoloDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodiceArticoloDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodiceABarreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FornitoreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodiceFornitoreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QImpegnataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MovimentoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CausaleDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantitaDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MagazzinoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ArticoloDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodiceArticoloDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodiceABarreDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FornitoreDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodiceFornitoreDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QImpegnataDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.MagazzinoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.BaseDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.MagazzinoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MagazzinoBindingSource
        '
        Me.MagazzinoBindingSource.DataMember = "Magazzino"
        Me.MagazzinoBindingSource.DataSource = Me.BaseDataSet
        '
        'BaseDataSet
        '
        Me.BaseDataSet.DataSetName = "BaseDataSet"
        Me.BaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnCerca, Me.BtnStampa, Me.ToolStripSeparator2, Me.BtnPersonalizza})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(115, 326)
        Me.ToolStrip1.TabIndex = 36
        Me.ToolStrip1.Text = "Azioni"
        '
        'BtnCerca
        '
        Me.BtnCerca.Image = CType(resources.GetObject("BtnCerca.Image"), System.Drawing.Image)
        Me.BtnCerca.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnCerca.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnCerca.Name = "BtnCerca"
        Me.BtnCerca.Size = New System.Drawing.Size(127, 44)
        Me.BtnCerca.Text = "Filtro di ricerca"
        Me.BtnCerca.Visible = False
        '
        'BtnStampa
        '
        Me.BtnStampa.Image = CType(resources.GetObject("BtnStampa.Image"), System.Drawing.Image)
        Me.BtnStampa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnStampa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnStampa.Name = "BtnStampa"
        Me.BtnStampa.Size = New System.Drawing.Size(112, 44)
        Me.BtnStampa.Text = "Stampa"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(112, 6)
        Me.ToolStripSeparator2.Visible = False
        '
        'BtnPersonalizza
        '
        Me.BtnPersonalizza.Image = CType(resources.GetObject("BtnPersonalizza.Image"), System.Drawing.Image)
        Me.BtnPersonalizza.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnPersonalizza.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnPersonalizza.Name = "BtnPersonalizza"
        Me.BtnPersonalizza.Size = New System.Drawing.Size(112, 44)
        Me.BtnPersonalizza.Text = "Personalizza"
        '
        'MagazzinoTableAdapter
        '
        Me.MagazzinoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AArticoliTableAdapter = Nothing
        Me.TableAdapterManager.AAziendaTableAdapter = Nothing
        Me.TableAdapterManager.AppuntamentiTableAdapter = Nothing
        Me.TableAdapterManager.APrestazioniTableAdapter = Nothing
        Me.TableAdapterManager.Articoli_FornitoriTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BancheTableAdapter = Nothing
        Me.TableAdapterManager.ClientiTableAdapter = Nothing
        Me.TableAdapterManager.CollaboratoriTableAdapter = Nothing
        Me.TableAdapterManager.CondizioniPagamentoTableAdapter = Nothing
        Me.TableAdapterManager.DatiArticoliTableAdapter = Nothing
        Me.TableAdapterManager.DConformitaTableAdapter = Nothing
        Me.TableAdapterManager.DocumentiTableAdapter = Nothing
        Me.TableAdapterManager.FornitoriTableAdapter = Nothing
        Me.TableAdapterManager.LavorazioniTableAdapter = Nothing
        Me.TableAdapterManager.ListiniTableAdapter = Nothing
        Me.TableAdapterManager.MagazziniTableAdapter = Nothing
        Me.TableAdapterManager.MagazzinoTableAdapter = Me.MagazzinoTableAdapter
        Me.TableAdapterManager.OperazioniCassaTableAdapter = Nothing
        Me.TableAdapterManager.PasswordTableAdapter = Nothing
        Me.TableAdapterManager.PromozioniTableAdapter = Nothing
        Me.TableAdapterManager.RCTecnicoTableAdapter = Nothing
        Me.TableAdapterManager.ScadenzarioTableAdapter = Nothing
        Me.TableAdapterManager.TabCausaliMagazzinoTableAdapter = Nothing
        Me.TableAdapterManager.TabellaIVATableAdapter = Nothing
        Me.TableAdapterManager.TariffeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VociBilancioTableAdapter = Nothing
        '
        'BaseDataSet1
        '
        Me.BaseDataSet1.DataSetName = "BaseDataSet"
        Me.BaseDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Magazzino"
        Me.BindingSource1.DataSource = Me.BaseDataSet1
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(115, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Size = New System.Drawing.Size(550, 326)
        Me.SplitContainer1.SplitterDistance = 252
        Me.SplitContainer1.TabIndex = 39
        Me.SplitContainer1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MagazzinoDataGridView)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(550, 252)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dettagli"
        '
        'MagazzinoDataGridView
        '
        Me.MagazzinoDataGridView.AllowUserToAddRows = False
        Me.MagazzinoDataGridView.AllowUserToDeleteRows = False
        Me.MagazzinoDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MagazzinoDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.MagazzinoDataGridView.AutoGenerateColumns = False
        Me.MagazzinoDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MagazzinoDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.MagazzinoDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MagazzinoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.DataDataGridViewTextBoxColumn, Me.MovimentoDataGridViewTextBoxColumn, Me.CausaleDataGridViewTextBoxColumn, Me.QuantitaDataGridViewTextBoxColumn, Me.MagazzinoDataGridViewTextBoxColumn, Me.ArticoloDataGridViewTextBoxColumn, Me.CodiceArticoloDataGridViewTextBoxColumn, Me.CodiceABarreDataGridViewTextBoxColumn, Me.FornitoreDataGridViewTextBoxColumn, Me.CodiceFornitoreDataGridViewTextBoxColumn, Me.QImpegnataDataGridViewTextBoxColumn})
        Me.MagazzinoDataGridView.DataSource = Me.MagazzinoBindingSource
        Me.MagazzinoDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MagazzinoDataGridView.Location = New System.Drawing.Point(3, 16)
        Me.MagazzinoDataGridView.Name = "MagazzinoDataGridView"
        Me.MagazzinoDataGridView.ReadOnly = True
        Me.MagazzinoDataGridView.RowHeadersVisible = False
        Me.MagazzinoDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MagazzinoDataGridView.Size = New System.Drawing.Size(544, 233)
        Me.MagazzinoDataGridView.TabIndex = 38
        Me.MagazzinoDataGridView.TabStop = False
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataDataGridViewTextBoxColumn
        '
        Me.DataDataGridViewTextBoxColumn.DataPropertyName = "Data"
        Me.DataDataGridViewTextBoxColumn.HeaderText = "Data"
        Me.DataDataGridViewTextBoxColumn.Name = "DataDataGridViewTextBoxColumn"
        Me.DataDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MovimentoDataGridViewTextBoxColumn
        '
        Me.MovimentoDataGridViewTextBoxColumn.DataPropertyName = "Movimento"
        Me.MovimentoDataGridViewTextBoxColumn.HeaderText = "Movimento"
        Me.MovimentoDataGridViewTextBoxColumn.Name = "MovimentoDataGridViewTextBoxColumn"
        Me.MovimentoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CausaleDataGridViewTextBoxColumn
        '
        Me.CausaleDataGridViewTextBoxColumn.DataPropertyName = "Causale"
        Me.CausaleDataGridViewTextBoxColumn.HeaderText = "Causale"
        Me.CausaleDataGridViewTextBoxColumn.Name = "CausaleDataGridViewTextBoxColumn"
        Me.CausaleDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QuantitaDataGridViewTextBoxColumn
        '
        Me.QuantitaDataGridViewTextBoxColumn.DataPropertyName = "Quantita"
        Me.QuantitaDataGridViewTextBoxColumn.HeaderText = "Quantita"
        Me.QuantitaDataGridViewTextBoxColumn.Name = "QuantitaDataGridViewTextBoxColumn"
        Me.QuantitaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MagazzinoDataGridViewTextBoxColumn
        '
        Me.MagazzinoDataGridViewTextBoxColumn.DataPropertyName = "Magazzino"
        Me.MagazzinoDataGridViewTextBoxColumn.HeaderText = "Magazzino"
        Me.MagazzinoDataGridViewTextBoxColumn.Name = "MagazzinoDataGridViewTextBoxColumn"
        Me.MagazzinoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ArticoloDataGridViewTextBoxColumn
        '
        Me.ArticoloDataGridViewTextBoxColumn.DataPropertyName = "Articolo"
        Me.ArticoloDataGridViewTextBoxColumn.HeaderText = "Articolo"
        Me.ArticoloDataGridViewTextBoxColumn.Name = "ArticoloDataGridViewTextBoxColumn"
        Me.ArticoloDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CodiceArticoloDataGridViewTextBoxColumn
        '
        Me.CodiceArticoloDataGridViewTextBoxColumn.DataPropertyName = "Codice articolo"
        Me.CodiceArticoloDataGridViewTextBoxColumn.HeaderText = "Codice articolo"
        Me.CodiceArticoloDataGridViewTextBoxColumn.Name = "CodiceArticoloDataGridViewTextBoxColumn"
        Me.CodiceArticoloDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CodiceABarreDataGridViewTextBoxColumn
        '
        Me.CodiceABarreDataGridViewTextBoxColumn.DataPropertyName = "Codice a barre"
        Me.CodiceABarreDataGridViewTextBoxColumn.HeaderText = "Codice a barre"
        Me.CodiceABarreDataGridViewTextBoxColumn.Name = "CodiceABarreDataGridViewTextBoxColumn"
        Me.CodiceABarreDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FornitoreDataGridViewTextBoxColumn
        '
        Me.FornitoreDataGridViewTextBoxColumn.DataPropertyName = "Fornitore"
        Me.FornitoreDataGridViewTextBoxColumn.HeaderText = "Fornitore"
        Me.FornitoreDataGridViewTextBoxColumn.Name = "FornitoreDataGridViewTextBoxColumn"
        Me.FornitoreDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CodiceFornitoreDataGridViewTextBoxColumn
        '
        Me.CodiceFornitoreDataGridViewTextBoxColumn.DataPropertyName = "Codice fornitore"
        Me.CodiceFornitoreDataGridViewTextBoxColumn.HeaderText = "Codice fornitore"
        Me.CodiceFornitoreDataGridViewTextBoxColumn.Name = "CodiceFornitoreDataGridViewTextBoxColumn"
        Me.CodiceFornitoreDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QImpegnataDataGridViewTextBoxColumn
        '
        Me.QImpegnataDataGridViewTextBoxColumn.DataPropertyName = "QImpegnata"
        Me.QImpegnataDataGridViewTextBoxColumn.HeaderText = "QImpegnata"
        Me.QImpegnataDataGridViewTextBoxColumn.Name = "QImpegnataDataGridViewTextBoxColumn"
        Me.QImpegnataDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(550, 70)
        Me.GroupBox2.TabIndex = 40
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Totale"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.DataDataGridViewTextBoxColumn1, Me.MovimentoDataGridViewTextBoxColumn1, Me.CausaleDataGridViewTextBoxColumn1, Me.QuantitaDataGridViewTextBoxColumn1, Me.MagazzinoDataGridViewTextBoxColumn1, Me.ArticoloDataGridViewTextBoxColumn1, Me.CodiceArticoloDataGridViewTextBoxColumn1, Me.CodiceABarreDataGridViewTextBoxColumn1, Me.FornitoreDataGridViewTextBoxColumn1, Me.CodiceFornitoreDataGridViewTextBoxColumn1, Me.QImpegnataDataGridViewTextBoxColumn1})
        Me.DataGridView1.DataSource = Me.BindingSource1
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 16)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(544, 51)
        Me.DataGridView1.TabIndex = 39
        Me.DataGridView1.TabStop = False
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataDataGridViewTextBoxColumn1
        '
        Me.DataDataGridViewTextBoxColumn1.DataPropertyName = "Data"
        Me.DataDataGridViewTextBoxColumn1.HeaderText = "Data"
        Me.DataDataGridViewTextBoxColumn1.Name = "DataDataGridViewTextBoxColumn1"
        Me.DataDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'MovimentoDataGridViewTextBoxColumn1
        '
        Me.MovimentoDataGridViewTextBoxColumn1.DataPropertyName = "Movimento"
        Me.MovimentoDataGridViewTextBoxColumn1.HeaderText = "Movimento"
        Me.MovimentoDataGridViewTextBoxColumn1.Name = "MovimentoDataGridViewTextBoxColumn1"
        Me.MovimentoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CausaleDataGridViewTextBoxColumn1
        '
        Me.CausaleDataGridViewTextBoxColumn1.DataPropertyName = "Causale"
        Me.CausaleDataGridViewTextBoxColumn1.HeaderText = "Causale"
        Me.CausaleDataGridViewTextBoxColumn1.Name = "CausaleDataGridViewTextBoxColumn1"
        Me.CausaleDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'QuantitaDataGridViewTextBoxColumn1
        '
        Me.QuantitaDataGridViewTextBoxColumn1.DataPropertyName = "Quantita"
        Me.QuantitaDataGridViewTextBoxColumn1.HeaderText = "Quantita"
        Me.QuantitaDataGridViewTextBoxColumn1.Name = "QuantitaDataGridViewTextBoxColumn1"
        Me.QuantitaDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'MagazzinoDataGridViewTextBoxColumn1
        '
        Me.MagazzinoDataGridViewTextBoxColumn1.DataPropertyName = "Magazzino"
        Me.MagazzinoDataGridViewTextBoxColumn1.HeaderText = "Magazzino"
        Me.MagazzinoDataGridViewTextBoxColumn1.Name = "MagazzinoDataGridViewTextBoxColumn1"
        Me.MagazzinoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ArticoloDataGridViewTextBoxColumn1
        '
        Me.ArticoloDataGridViewTextBoxColumn1.DataPropertyName = "Articolo"
        Me.ArticoloDataGridViewTextBoxColumn1.HeaderText = "Articolo"
        Me.ArticoloDataGridViewTextBoxColumn1.Name = "ArticoloDataGridViewTextBoxColumn1"
        Me.ArticoloDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CodiceArticoloDataGridViewTextBoxColumn1
        '
        Me.CodiceArticoloDataGridViewTextBoxColumn1.DataPropertyName = "Codice articolo"
        Me.CodiceArticoloDataGridViewTextBoxColumn1.HeaderText = "Codice articolo"
        Me.CodiceArticoloDataGridViewTextBoxColumn1.Name = "CodiceArticoloDataGridViewTextBoxColumn1"
        Me.CodiceArticoloDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CodiceABarreDataGridViewTextBoxColumn1
        '
        Me.CodiceABarreDataGridViewTextBoxColumn1.DataPropertyName = "Codice a barre"
        Me.CodiceABarreDataGridViewTextBoxColumn1.HeaderText = "Codice a barre"
        Me.CodiceABarreDataGridViewTextBoxColumn1.Name = "CodiceABarreDataGridViewTextBoxColumn1"
        Me.CodiceABarreDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'FornitoreDataGridViewTextBoxColumn1
        '
        Me.FornitoreDataGridViewTextBoxColumn1.DataPropertyName = "Fornitore"
        Me.FornitoreDataGridViewTextBoxColumn1.HeaderText = "Fornitore"
        Me.FornitoreDataGridViewTextBoxColumn1.Name = "FornitoreDataGridViewTextBoxColumn1"
        Me.FornitoreDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CodiceFornitoreDataGridViewTextBoxColumn1
        '
        Me.CodiceFornitoreDataGridViewTextBoxColumn1.DataPropertyName = "Codice fornitore"
        Me.CodiceFornitoreDataGridViewTextBoxColumn1.HeaderText = "Codice fornitore"
        Me.CodiceFornitoreDataGridViewTextBoxColumn1.Name = "CodiceFornitoreDataGridViewTextBoxColumn1"
        Me.CodiceFornitoreDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'QImpegnataDataGridViewTextBoxColumn1
        '
        Me.QImpegnataDataGridViewTextBoxColumn1.DataPropertyName = "QImpegnata"
        Me.QImpegnataDataGridViewTextBoxColumn1.HeaderText = "QImpegnata"
        Me.QImpegnataDataGridViewTextBoxColumn1.Name = "QImpegnataDataGridViewTextBoxColumn1"
        Me.QImpegnataDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Valorizzazione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(665, 326)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "Valorizzazione"
        Me.Text = "Valorizzazione"
        CType(Me.MagazzinoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.BaseDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.MagazzinoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnCerca As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnStampa As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnPersonalizza As System.Windows.Forms.ToolStripButton
    Friend WithEvents BaseDataSet As WindowApplication1.BaseDataSet
    Friend WithEvents MagazzinoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MagazzinoTableAdapter As WindowApplication1.BaseDataSetTableAdapters.MagazzinoTableAdapter
    Friend WithEvents TableAdapterManager As WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BaseDataSet1 As WindowApplication1.BaseDataSet
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MagazzinoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MovimentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CausaleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantitaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MagazzinoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArticoloDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceArticoloDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceABarreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FornitoreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceFornitoreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QImpegnataDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MovimentoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CausaleDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantitaDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MagazzinoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArticoloDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceArticoloDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceABarreDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FornitoreDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceFornitoreDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QImpegnataDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
