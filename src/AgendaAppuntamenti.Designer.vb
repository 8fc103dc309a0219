<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AgendaAppuntamenti
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataLabel As System.Windows.Forms.Label
        Dim OraLabel As System.Windows.Forms.Label
        Dim ClienteLabel As System.Windows.Forms.Label
        Dim CollaboratoreLabel As System.Windows.Forms.Label
        Dim AnnotazioniLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AgendaAppuntamenti))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.BtnNuovo = New System.Windows.Forms.ToolStripButton()
        Me.BtnModifica = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnSalva = New System.Windows.Forms.ToolStripButton()
        Me.BtnAnnulla = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnElimina = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnAdatta = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ClientiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OraDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CollaboratoreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AppuntamentiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet = New WindowApplication1.BaseDataSet()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.AnnotazioniTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CollaboratoreTextBox = New System.Windows.Forms.TextBox()
        Me.ClienteTextBox = New System.Windows.Forms.TextBox()
        Me.OraDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DataDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.AppuntamentiTableAdapter = New WindowApplication1.BaseDataSetTableAdapters.AppuntamentiTableAdapter()
        Me.TableAdapterManager = New WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataTextBox = New System.Windows.Forms.TextBox()
        Me.OraTextBox = New System.Windows.Forms.TextBox()
        DataLabel = New System.Windows.Forms.Label()
        OraLabel = New System.Windows.Forms.Label()
        ClienteLabel = New System.Windows.Forms.Label()
        CollaboratoreLabel = New System.Windows.Forms.Label()
        AnnotazioniLabel = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.ClientiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppuntamentiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataLabel
        '
        DataLabel.AutoSize = True
        DataLabel.Location = New System.Drawing.Point(8, 10)
        DataLabel.Name = "DataLabel"
        DataLabel.Size = New System.Drawing.Size(33, 13)
        DataLabel.TabIndex = 0
        DataLabel.Text = "Data:"
        '
        'OraLabel
        '
        OraLabel.AutoSize = True
        OraLabel.Location = New System.Drawing.Point(188, 10)
        OraLabel.Name = "OraLabel"
        OraLabel.Size = New System.Drawing.Size(27, 13)
        OraLabel.TabIndex = 2
        OraLabel.Text = "Ora:"
        '
        'ClienteLabel
        '
        ClienteLabel.AutoSize = True
        ClienteLabel.Location = New System.Drawing.Point(8, 50)
        ClienteLabel.Name = "ClienteLabel"
        ClienteLabel.Size = New System.Drawing.Size(42, 13)
        ClienteLabel.TabIndex = 4
        ClienteLabel.Text = "Cliente:"
        '
        'CollaboratoreLabel
        '
        CollaboratoreLabel.AutoSize = True
        CollaboratoreLabel.Location = New System.Drawing.Point(8, 76)
        CollaboratoreLabel.Name = "CollaboratoreLabel"
        CollaboratoreLabel.Size = New System.Drawing.Size(49, 13)
        CollaboratoreLabel.TabIndex = 6
        CollaboratoreLabel.Text = "Tecnico:"
        '
        'AnnotazioniLabel
        '
        AnnotazioniLabel.AutoSize = True
        AnnotazioniLabel.Location = New System.Drawing.Point(8, 115)
        AnnotazioniLabel.Name = "AnnotazioniLabel"
        AnnotazioniLabel.Size = New System.Drawing.Size(65, 13)
        AnnotazioniLabel.TabIndex = 10
        AnnotazioniLabel.Text = "Annotazioni:"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNuovo, Me.BtnModifica, Me.ToolStripSeparator3, Me.BtnSalva, Me.BtnAnnulla, Me.ToolStripSeparator1, Me.BtnElimina, Me.ToolStripSeparator2, Me.BtnAdatta, Me.ToolStripSeparator4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(91, 385)
        Me.ToolStrip1.TabIndex = 71
        Me.ToolStrip1.Text = "Azioni"
        '
        'BtnNuovo
        '
        Me.BtnNuovo.Image = CType(resources.GetObject("BtnNuovo.Image"), System.Drawing.Image)
        Me.BtnNuovo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnNuovo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnNuovo.Name = "BtnNuovo"
        Me.BtnNuovo.Size = New System.Drawing.Size(88, 42)
        Me.BtnNuovo.Text = "Nuovo"
        '
        'BtnModifica
        '
        Me.BtnModifica.Image = CType(resources.GetObject("BtnModifica.Image"), System.Drawing.Image)
        Me.BtnModifica.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnModifica.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnModifica.Name = "BtnModifica"
        Me.BtnModifica.Size = New System.Drawing.Size(88, 38)
        Me.BtnModifica.Text = "Modifica"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(88, 6)
        '
        'BtnSalva
        '
        Me.BtnSalva.Image = CType(resources.GetObject("BtnSalva.Image"), System.Drawing.Image)
        Me.BtnSalva.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnSalva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnSalva.Name = "BtnSalva"
        Me.BtnSalva.Size = New System.Drawing.Size(88, 44)
        Me.BtnSalva.Text = "Salva"
        '
        'BtnAnnulla
        '
        Me.BtnAnnulla.Image = CType(resources.GetObject("BtnAnnulla.Image"), System.Drawing.Image)
        Me.BtnAnnulla.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnAnnulla.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnAnnulla.Name = "BtnAnnulla"
        Me.BtnAnnulla.Size = New System.Drawing.Size(88, 38)
        Me.BtnAnnulla.Text = "Annulla"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(88, 6)
        '
        'BtnElimina
        '
        Me.BtnElimina.Image = CType(resources.GetObject("BtnElimina.Image"), System.Drawing.Image)
        Me.BtnElimina.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnElimina.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnElimina.Name = "BtnElimina"
        Me.BtnElimina.Size = New System.Drawing.Size(88, 44)
        Me.BtnElimina.Text = "Elimina"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(88, 6)
        '
        'BtnAdatta
        '
        Me.BtnAdatta.Image = CType(resources.GetObject("BtnAdatta.Image"), System.Drawing.Image)
        Me.BtnAdatta.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnAdatta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnAdatta.Name = "BtnAdatta"
        Me.BtnAdatta.Size = New System.Drawing.Size(88, 43)
        Me.BtnAdatta.Text = "Chiudi"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(88, 6)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(91, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ClientiDataGridView)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(534, 385)
        Me.SplitContainer1.SplitterDistance = 183
        Me.SplitContainer1.TabIndex = 72
        Me.SplitContainer1.TabStop = False
        '
        'ClientiDataGridView
        '
        Me.ClientiDataGridView.AllowUserToAddRows = False
        Me.ClientiDataGridView.AllowUserToDeleteRows = False
        Me.ClientiDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientiDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ClientiDataGridView.AutoGenerateColumns = False
        Me.ClientiDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ClientiDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.ClientiDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClientiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataDataGridViewTextBoxColumn, Me.OraDataGridViewTextBoxColumn, Me.ClienteDataGridViewTextBoxColumn, Me.CollaboratoreDataGridViewTextBoxColumn})
        Me.ClientiDataGridView.DataSource = Me.AppuntamentiBindingSource
        Me.ClientiDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientiDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ClientiDataGridView.Name = "ClientiDataGridView"
        Me.ClientiDataGridView.ReadOnly = True
        Me.ClientiDataGridView.RowHeadersVisible = False
        Me.ClientiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ClientiDataGridView.Size = New System.Drawing.Size(534, 183)
        Me.ClientiDataGridView.TabIndex = 32
        Me.ClientiDataGridView.TabStop = False
        '
        'DataDataGridViewTextBoxColumn
        '
        Me.DataDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataDataGridViewTextBoxColumn.DataPropertyName = "Data"
        Me.DataDataGridViewTextBoxColumn.HeaderText = "Data"
        Me.DataDataGridViewTextBoxColumn.Name = "DataDataGridViewTextBoxColumn"
        Me.DataDataGridViewTextBoxColumn.ReadOnly = True
        Me.DataDataGridViewTextBoxColumn.Width = 55
        '
        'OraDataGridViewTextBoxColumn
        '
        Me.OraDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.OraDataGridViewTextBoxColumn.DataPropertyName = "Ora"
        Me.OraDataGridViewTextBoxColumn.HeaderText = "Ora"
        Me.OraDataGridViewTextBoxColumn.Name = "OraDataGridViewTextBoxColumn"
        Me.OraDataGridViewTextBoxColumn.ReadOnly = True
        Me.OraDataGridViewTextBoxColumn.Width = 49
        '
        'ClienteDataGridViewTextBoxColumn
        '
        Me.ClienteDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ClienteDataGridViewTextBoxColumn.DataPropertyName = "Cliente"
        Me.ClienteDataGridViewTextBoxColumn.HeaderText = "Cliente"
        Me.ClienteDataGridViewTextBoxColumn.Name = "ClienteDataGridViewTextBoxColumn"
        Me.ClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CollaboratoreDataGridViewTextBoxColumn
        '
        Me.CollaboratoreDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CollaboratoreDataGridViewTextBoxColumn.DataPropertyName = "Collaboratore"
        Me.CollaboratoreDataGridViewTextBoxColumn.HeaderText = "Tecnico"
        Me.CollaboratoreDataGridViewTextBoxColumn.Name = "CollaboratoreDataGridViewTextBoxColumn"
        Me.CollaboratoreDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AppuntamentiBindingSource
        '
        Me.AppuntamentiBindingSource.DataMember = "Appuntamenti"
        Me.AppuntamentiBindingSource.DataSource = Me.BaseDataSet
        '
        'BaseDataSet
        '
        Me.BaseDataSet.DataSetName = "BaseDataSet"
        Me.BaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(534, 198)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.OraTextBox)
        Me.TabPage1.Controls.Add(Me.DataTextBox)
        Me.TabPage1.Controls.Add(AnnotazioniLabel)
        Me.TabPage1.Controls.Add(Me.AnnotazioniTextBox)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(CollaboratoreLabel)
        Me.TabPage1.Controls.Add(Me.CollaboratoreTextBox)
        Me.TabPage1.Controls.Add(ClienteLabel)
        Me.TabPage1.Controls.Add(Me.ClienteTextBox)
        Me.TabPage1.Controls.Add(OraLabel)
        Me.TabPage1.Controls.Add(Me.OraDateTimePicker)
        Me.TabPage1.Controls.Add(DataLabel)
        Me.TabPage1.Controls.Add(Me.DataDateTimePicker)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(526, 172)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dettagli"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'AnnotazioniTextBox
        '
        Me.AnnotazioniTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AppuntamentiBindingSource, "Annotazioni", True))
        Me.AnnotazioniTextBox.Location = New System.Drawing.Point(79, 112)
        Me.AnnotazioniTextBox.Multiline = True
        Me.AnnotazioniTextBox.Name = "AnnotazioniTextBox"
        Me.AnnotazioniTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AnnotazioniTextBox.Size = New System.Drawing.Size(347, 52)
        Me.AnnotazioniTextBox.TabIndex = 11
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.Location = New System.Drawing.Point(351, 70)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(113, 23)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Seleziona tecnico..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.Location = New System.Drawing.Point(351, 45)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Seleziona cliente..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CollaboratoreTextBox
        '
        Me.CollaboratoreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AppuntamentiBindingSource, "Collaboratore", True))
        Me.CollaboratoreTextBox.Location = New System.Drawing.Point(63, 73)
        Me.CollaboratoreTextBox.MaxLength = 255
        Me.CollaboratoreTextBox.Name = "CollaboratoreTextBox"
        Me.CollaboratoreTextBox.Size = New System.Drawing.Size(282, 20)
        Me.CollaboratoreTextBox.TabIndex = 7
        '
        'ClienteTextBox
        '
        Me.ClienteTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.ClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AppuntamentiBindingSource, "Cliente", True))
        Me.ClienteTextBox.Location = New System.Drawing.Point(63, 47)
        Me.ClienteTextBox.MaxLength = 255
        Me.ClienteTextBox.Name = "ClienteTextBox"
        Me.ClienteTextBox.ReadOnly = True
        Me.ClienteTextBox.Size = New System.Drawing.Size(282, 20)
        Me.ClienteTextBox.TabIndex = 5
        '
        'OraDateTimePicker
        '
        Me.OraDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AppuntamentiBindingSource, "Ora", True))
        Me.OraDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.OraDateTimePicker.Location = New System.Drawing.Point(221, 6)
        Me.OraDateTimePicker.Name = "OraDateTimePicker"
        Me.OraDateTimePicker.ShowUpDown = True
        Me.OraDateTimePicker.Size = New System.Drawing.Size(77, 20)
        Me.OraDateTimePicker.TabIndex = 3
        '
        'DataDateTimePicker
        '
        Me.DataDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AppuntamentiBindingSource, "Data", True))
        Me.DataDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DataDateTimePicker.Location = New System.Drawing.Point(63, 6)
        Me.DataDateTimePicker.Name = "DataDateTimePicker"
        Me.DataDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.DataDateTimePicker.TabIndex = 1
        '
        'AppuntamentiTableAdapter
        '
        Me.AppuntamentiTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AArticoliTableAdapter = Nothing
        Me.TableAdapterManager.AAziendaTableAdapter = Nothing
        Me.TableAdapterManager.AppuntamentiTableAdapter = Me.AppuntamentiTableAdapter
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
        Me.TableAdapterManager.MagazzinoTableAdapter = Nothing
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
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(4, 307)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(85, 20)
        Me.DateTimePicker1.TabIndex = 73
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 291)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Data:"
        '
        'DataTextBox
        '
        Me.DataTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AppuntamentiBindingSource, "Data", True))
        Me.DataTextBox.Location = New System.Drawing.Point(63, 7)
        Me.DataTextBox.Name = "DataTextBox"
        Me.DataTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DataTextBox.TabIndex = 13
        '
        'OraTextBox
        '
        Me.OraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AppuntamentiBindingSource, "Ora", True))
        Me.OraTextBox.Location = New System.Drawing.Point(221, 7)
        Me.OraTextBox.Name = "OraTextBox"
        Me.OraTextBox.Size = New System.Drawing.Size(77, 20)
        Me.OraTextBox.TabIndex = 14
        '
        'AgendaAppuntamenti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(625, 385)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AgendaAppuntamenti"
        Me.Text = "Agenda appuntamenti"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.ClientiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppuntamentiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnNuovo As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnModifica As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnSalva As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnAnnulla As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnElimina As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnAdatta As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ClientiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents BaseDataSet As WindowApplication1.BaseDataSet
    Friend WithEvents AppuntamentiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AppuntamentiTableAdapter As WindowApplication1.BaseDataSetTableAdapters.AppuntamentiTableAdapter
    Friend WithEvents TableAdapterManager As WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DataDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OraDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClienteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CollaboratoreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OraDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AnnotazioniTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CollaboratoreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataTextBox As System.Windows.Forms.TextBox
End Class
