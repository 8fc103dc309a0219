<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sottoscorta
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sottoscorta))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.BtnCerca = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnStampa = New System.Windows.Forms.ToolStripButton()
        Me.BtnPersonalizza = New System.Windows.Forms.ToolStripButton()
        Me.MagazzinoDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MovimentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CausaleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantitaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MagazzinoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArticoloDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceArticoloDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceABarreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FornitoreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceFornitoreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QImpegnataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MagazzinoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet = New WindowApplication1.BaseDataSet()
        Me.MagazzinoTableAdapter = New WindowApplication1.BaseDataSetTableAdapters.MagazzinoTableAdapter()
        Me.TableAdapterManager = New WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.MagazzinoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MagazzinoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnCerca, Me.ToolStripSeparator2, Me.BtnStampa, Me.BtnPersonalizza})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(110, 313)
        Me.ToolStrip1.TabIndex = 35
        Me.ToolStrip1.Text = "Azioni"
        '
        'BtnCerca
        '
        Me.BtnCerca.Image = CType(resources.GetObject("BtnCerca.Image"), System.Drawing.Image)
        Me.BtnCerca.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnCerca.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnCerca.Name = "BtnCerca"
        Me.BtnCerca.Size = New System.Drawing.Size(119, 44)
        Me.BtnCerca.Text = "Filtro di ricerca"
        Me.BtnCerca.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(107, 6)
        Me.ToolStripSeparator2.Visible = False
        '
        'BtnStampa
        '
        Me.BtnStampa.Image = CType(resources.GetObject("BtnStampa.Image"), System.Drawing.Image)
        Me.BtnStampa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnStampa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnStampa.Name = "BtnStampa"
        Me.BtnStampa.Size = New System.Drawing.Size(107, 44)
        Me.BtnStampa.Text = "Stampa"
        '
        'BtnPersonalizza
        '
        Me.BtnPersonalizza.Image = CType(resources.GetObject("BtnPersonalizza.Image"), System.Drawing.Image)
        Me.BtnPersonalizza.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnPersonalizza.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnPersonalizza.Name = "BtnPersonalizza"
        Me.BtnPersonalizza.Size = New System.Drawing.Size(107, 44)
        Me.BtnPersonalizza.Text = "Personalizza"
        '
        'MagazzinoDataGridView
        '
        Me.MagazzinoDataGridView.AllowUserToAddRows = False
        Me.MagazzinoDataGridView.AllowUserToDeleteRows = False
        Me.MagazzinoDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MagazzinoDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.MagazzinoDataGridView.AutoGenerateColumns = False
        Me.MagazzinoDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MagazzinoDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.MagazzinoDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MagazzinoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.DataDataGridViewTextBoxColumn, Me.MovimentoDataGridViewTextBoxColumn, Me.CausaleDataGridViewTextBoxColumn, Me.QuantitaDataGridViewTextBoxColumn, Me.MagazzinoDataGridViewTextBoxColumn, Me.ArticoloDataGridViewTextBoxColumn, Me.CodiceArticoloDataGridViewTextBoxColumn, Me.CodiceABarreDataGridViewTextBoxColumn, Me.FornitoreDataGridViewTextBoxColumn, Me.CodiceFornitoreDataGridViewTextBoxColumn, Me.QImpegnataDataGridViewTextBoxColumn})
        Me.MagazzinoDataGridView.DataSource = Me.MagazzinoBindingSource
        Me.MagazzinoDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MagazzinoDataGridView.Location = New System.Drawing.Point(110, 0)
        Me.MagazzinoDataGridView.Name = "MagazzinoDataGridView"
        Me.MagazzinoDataGridView.ReadOnly = True
        Me.MagazzinoDataGridView.RowHeadersVisible = False
        Me.MagazzinoDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MagazzinoDataGridView.Size = New System.Drawing.Size(553, 313)
        Me.MagazzinoDataGridView.TabIndex = 36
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
        'MagazzinoTableAdapter
        '
        Me.MagazzinoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AArticoliTableAdapter = Nothing
        Me.TableAdapterManager.AAziendaTableAdapter = Nothing
        Me.TableAdapterManager.Articoli_FornitoriTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientiTableAdapter = Nothing
        Me.TableAdapterManager.CollaboratoriTableAdapter = Nothing
        Me.TableAdapterManager.CondizioniPagamentoTableAdapter = Nothing
        Me.TableAdapterManager.DatiArticoliTableAdapter = Nothing
        Me.TableAdapterManager.DocumentiTableAdapter = Nothing
        Me.TableAdapterManager.FornitoriTableAdapter = Nothing
        Me.TableAdapterManager.ListiniTableAdapter = Nothing
        Me.TableAdapterManager.MagazziniTableAdapter = Nothing
        Me.TableAdapterManager.MagazzinoTableAdapter = Me.MagazzinoTableAdapter
        Me.TableAdapterManager.TabCausaliMagazzinoTableAdapter = Nothing
        Me.TableAdapterManager.TabellaIVATableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Sottoscorta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(663, 313)
        Me.ControlBox = False
        Me.Controls.Add(Me.MagazzinoDataGridView)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "Sottoscorta"
        Me.Text = "Sottoscorta"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.MagazzinoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MagazzinoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnCerca As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnStampa As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnPersonalizza As System.Windows.Forms.ToolStripButton
    Friend WithEvents MagazzinoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BaseDataSet As WindowApplication1.BaseDataSet
    Friend WithEvents MagazzinoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MagazzinoTableAdapter As WindowApplication1.BaseDataSetTableAdapters.MagazzinoTableAdapter
    Friend WithEvents TableAdapterManager As WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager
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
    Friend WithEvents TagliaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColoreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
