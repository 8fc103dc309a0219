<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APrestazioni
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
        Dim CodiceLabel As System.Windows.Forms.Label
        Dim DescrizioneLabel As System.Windows.Forms.Label
        Dim Costo_orarioLabel As System.Windows.Forms.Label
        Dim Aliquota_IVALabel As System.Windows.Forms.Label
        Dim NoteLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APrestazioni))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.BtnNuovo = New System.Windows.Forms.ToolStripButton()
        Me.BtnModifica = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnSalva = New System.Windows.Forms.ToolStripButton()
        Me.BtnAnnulla = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnElimina = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnCerca = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnStampa = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ElencoToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchedaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnPersonalizza = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ElencoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchedaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ClientiDataGridView = New System.Windows.Forms.DataGridView()
        Me.CodiceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescrizioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.APrestazioniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet = New WindowApplication1.BaseDataSet()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Aliquota_IVATextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Aliquota_IVAComboBox = New System.Windows.Forms.ComboBox()
        Me.Costo_orarioTextBox = New System.Windows.Forms.TextBox()
        Me.DescrizioneTextBox = New System.Windows.Forms.TextBox()
        Me.CodiceTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.NoteTextBox = New System.Windows.Forms.TextBox()
        Me.APrestazioniTableAdapter = New WindowApplication1.BaseDataSetTableAdapters.APrestazioniTableAdapter()
        Me.TableAdapterManager = New WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.BtnSeleziona = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnFiltro = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnChiudi = New System.Windows.Forms.ToolStripButton()
        NoteLabel = New System.Windows.Forms.Label()
        CodiceLabel = New System.Windows.Forms.Label()
        DescrizioneLabel = New System.Windows.Forms.Label()
        Costo_orarioLabel = New System.Windows.Forms.Label()
        Aliquota_IVALabel = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.ClientiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.APrestazioniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'NoteLabel
        '
        NoteLabel.AutoSize = True
        NoteLabel.Location = New System.Drawing.Point(15, 15)
        NoteLabel.Name = "NoteLabel"
        NoteLabel.Size = New System.Drawing.Size(33, 13)
        NoteLabel.TabIndex = 0
        NoteLabel.Text = "Note:"
        '
        'CodiceLabel
        '
        CodiceLabel.AutoSize = True
        CodiceLabel.Location = New System.Drawing.Point(8, 18)
        CodiceLabel.Name = "CodiceLabel"
        CodiceLabel.Size = New System.Drawing.Size(43, 13)
        CodiceLabel.TabIndex = 0
        CodiceLabel.Text = "Codice:"
        AddHandler CodiceLabel.Click, AddressOf Me.CodiceLabel_Click
        '
        'DescrizioneLabel
        '
        DescrizioneLabel.AutoSize = True
        DescrizioneLabel.Location = New System.Drawing.Point(8, 44)
        DescrizioneLabel.Name = "DescrizioneLabel"
        DescrizioneLabel.Size = New System.Drawing.Size(65, 13)
        DescrizioneLabel.TabIndex = 2
        DescrizioneLabel.Text = "Descrizione:"
        '
        'Costo_orarioLabel
        '
        Costo_orarioLabel.AutoSize = True
        Costo_orarioLabel.Location = New System.Drawing.Point(8, 82)
        Costo_orarioLabel.Name = "Costo_orarioLabel"
        Costo_orarioLabel.Size = New System.Drawing.Size(63, 13)
        Costo_orarioLabel.TabIndex = 4
        Costo_orarioLabel.Text = "Costo base:"
        '
        'Aliquota_IVALabel
        '
        Aliquota_IVALabel.AutoSize = True
        Aliquota_IVALabel.Location = New System.Drawing.Point(8, 120)
        Aliquota_IVALabel.Name = "Aliquota_IVALabel"
        Aliquota_IVALabel.Size = New System.Drawing.Size(68, 13)
        Aliquota_IVALabel.TabIndex = 6
        Aliquota_IVALabel.Text = "Aliquota IVA:"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNuovo, Me.BtnModifica, Me.ToolStripSeparator3, Me.BtnSalva, Me.BtnAnnulla, Me.ToolStripSeparator4, Me.BtnElimina, Me.ToolStripSeparator1, Me.BtnCerca, Me.ToolStripSeparator2, Me.BtnStampa, Me.BtnPersonalizza})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(122, 612)
        Me.ToolStrip1.TabIndex = 10
        Me.ToolStrip1.Text = "Azioni"
        '
        'BtnNuovo
        '
        Me.BtnNuovo.Image = CType(resources.GetObject("BtnNuovo.Image"), System.Drawing.Image)
        Me.BtnNuovo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnNuovo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnNuovo.Name = "BtnNuovo"
        Me.BtnNuovo.Size = New System.Drawing.Size(119, 42)
        Me.BtnNuovo.Text = "Nuovo"
        '
        'BtnModifica
        '
        Me.BtnModifica.Image = CType(resources.GetObject("BtnModifica.Image"), System.Drawing.Image)
        Me.BtnModifica.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnModifica.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnModifica.Name = "BtnModifica"
        Me.BtnModifica.Size = New System.Drawing.Size(119, 38)
        Me.BtnModifica.Text = "Modifica"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(119, 6)
        '
        'BtnSalva
        '
        Me.BtnSalva.Image = CType(resources.GetObject("BtnSalva.Image"), System.Drawing.Image)
        Me.BtnSalva.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnSalva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnSalva.Name = "BtnSalva"
        Me.BtnSalva.Size = New System.Drawing.Size(119, 44)
        Me.BtnSalva.Text = "Salva"
        '
        'BtnAnnulla
        '
        Me.BtnAnnulla.Image = CType(resources.GetObject("BtnAnnulla.Image"), System.Drawing.Image)
        Me.BtnAnnulla.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnAnnulla.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnAnnulla.Name = "BtnAnnulla"
        Me.BtnAnnulla.Size = New System.Drawing.Size(119, 38)
        Me.BtnAnnulla.Text = "Annulla"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(119, 6)
        '
        'BtnElimina
        '
        Me.BtnElimina.Image = CType(resources.GetObject("BtnElimina.Image"), System.Drawing.Image)
        Me.BtnElimina.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnElimina.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnElimina.Name = "BtnElimina"
        Me.BtnElimina.Size = New System.Drawing.Size(119, 44)
        Me.BtnElimina.Text = "Elimina"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(119, 6)
        '
        'BtnCerca
        '
        Me.BtnCerca.Image = CType(resources.GetObject("BtnCerca.Image"), System.Drawing.Image)
        Me.BtnCerca.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnCerca.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnCerca.Name = "BtnCerca"
        Me.BtnCerca.Size = New System.Drawing.Size(119, 44)
        Me.BtnCerca.Text = "Filtro di ricerca"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(119, 6)
        '
        'BtnStampa
        '
        Me.BtnStampa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ElencoToolStripMenuItem2, Me.SchedaToolStripMenuItem1})
        Me.BtnStampa.Image = CType(resources.GetObject("BtnStampa.Image"), System.Drawing.Image)
        Me.BtnStampa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnStampa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnStampa.Name = "BtnStampa"
        Me.BtnStampa.Size = New System.Drawing.Size(119, 44)
        Me.BtnStampa.Text = "Stampa"
        Me.BtnStampa.Visible = False
        '
        'ElencoToolStripMenuItem2
        '
        Me.ElencoToolStripMenuItem2.Name = "ElencoToolStripMenuItem2"
        Me.ElencoToolStripMenuItem2.Size = New System.Drawing.Size(120, 22)
        Me.ElencoToolStripMenuItem2.Text = "Elenco"
        '
        'SchedaToolStripMenuItem1
        '
        Me.SchedaToolStripMenuItem1.Name = "SchedaToolStripMenuItem1"
        Me.SchedaToolStripMenuItem1.Size = New System.Drawing.Size(120, 22)
        Me.SchedaToolStripMenuItem1.Text = "Scheda"
        '
        'BtnPersonalizza
        '
        Me.BtnPersonalizza.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ElencoToolStripMenuItem, Me.SchedaToolStripMenuItem})
        Me.BtnPersonalizza.Image = CType(resources.GetObject("BtnPersonalizza.Image"), System.Drawing.Image)
        Me.BtnPersonalizza.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnPersonalizza.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnPersonalizza.Name = "BtnPersonalizza"
        Me.BtnPersonalizza.Size = New System.Drawing.Size(119, 44)
        Me.BtnPersonalizza.Text = "Personalizza"
        Me.BtnPersonalizza.Visible = False
        '
        'ElencoToolStripMenuItem
        '
        Me.ElencoToolStripMenuItem.Name = "ElencoToolStripMenuItem"
        Me.ElencoToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.ElencoToolStripMenuItem.Text = "Elenco"
        '
        'SchedaToolStripMenuItem
        '
        Me.SchedaToolStripMenuItem.Name = "SchedaToolStripMenuItem"
        Me.SchedaToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.SchedaToolStripMenuItem.Text = "Scheda"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(122, 0)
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
        Me.SplitContainer1.Size = New System.Drawing.Size(632, 612)
        Me.SplitContainer1.SplitterDistance = 166
        Me.SplitContainer1.TabIndex = 37
        Me.SplitContainer1.TabStop = False
        '
        'ClientiDataGridView
        '
        Me.ClientiDataGridView.AllowUserToAddRows = False
        Me.ClientiDataGridView.AllowUserToDeleteRows = False
        Me.ClientiDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientiDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.ClientiDataGridView.AutoGenerateColumns = False
        Me.ClientiDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ClientiDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.ClientiDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClientiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceDataGridViewTextBoxColumn, Me.DescrizioneDataGridViewTextBoxColumn})
        Me.ClientiDataGridView.DataSource = Me.APrestazioniBindingSource
        Me.ClientiDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientiDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ClientiDataGridView.Name = "ClientiDataGridView"
        Me.ClientiDataGridView.ReadOnly = True
        Me.ClientiDataGridView.RowHeadersVisible = False
        Me.ClientiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ClientiDataGridView.Size = New System.Drawing.Size(632, 166)
        Me.ClientiDataGridView.TabIndex = 32
        Me.ClientiDataGridView.TabStop = False
        '
        'CodiceDataGridViewTextBoxColumn
        '
        Me.CodiceDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CodiceDataGridViewTextBoxColumn.DataPropertyName = "Codice"
        Me.CodiceDataGridViewTextBoxColumn.HeaderText = "Codice"
        Me.CodiceDataGridViewTextBoxColumn.Name = "CodiceDataGridViewTextBoxColumn"
        Me.CodiceDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodiceDataGridViewTextBoxColumn.Width = 65
        '
        'DescrizioneDataGridViewTextBoxColumn
        '
        Me.DescrizioneDataGridViewTextBoxColumn.DataPropertyName = "Descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn.HeaderText = "Descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn.Name = "DescrizioneDataGridViewTextBoxColumn"
        Me.DescrizioneDataGridViewTextBoxColumn.ReadOnly = True
        '
        'APrestazioniBindingSource
        '
        Me.APrestazioniBindingSource.DataMember = "APrestazioni"
        Me.APrestazioniBindingSource.DataSource = Me.BaseDataSet
        '
        'BaseDataSet
        '
        Me.BaseDataSet.DataSetName = "BaseDataSet"
        Me.BaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(632, 442)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Aliquota_IVATextBox)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Aliquota_IVALabel)
        Me.TabPage1.Controls.Add(Me.Aliquota_IVAComboBox)
        Me.TabPage1.Controls.Add(Costo_orarioLabel)
        Me.TabPage1.Controls.Add(Me.Costo_orarioTextBox)
        Me.TabPage1.Controls.Add(DescrizioneLabel)
        Me.TabPage1.Controls.Add(Me.DescrizioneTextBox)
        Me.TabPage1.Controls.Add(CodiceLabel)
        Me.TabPage1.Controls.Add(Me.CodiceTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(624, 416)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dettagli"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.Location = New System.Drawing.Point(272, 117)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 23)
        Me.Button1.TabIndex = 57
        Me.Button1.Text = "Aliquote IVA..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Aliquota_IVATextBox
        '
        Me.Aliquota_IVATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.APrestazioniBindingSource, "Aliquota IVA", True))
        Me.Aliquota_IVATextBox.Location = New System.Drawing.Point(105, 117)
        Me.Aliquota_IVATextBox.Name = "Aliquota_IVATextBox"
        Me.Aliquota_IVATextBox.Size = New System.Drawing.Size(161, 20)
        Me.Aliquota_IVATextBox.TabIndex = 45
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ListView1)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 163)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(607, 142)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Prezzi finali"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.ListView1.Location = New System.Drawing.Point(6, 18)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(595, 116)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Tariffa"
        Me.ColumnHeader1.Width = 346
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Prezzo IVA esclusa"
        Me.ColumnHeader2.Width = 117
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Prezzo IVA inclusa"
        Me.ColumnHeader3.Width = 104
        '
        'Aliquota_IVAComboBox
        '
        Me.Aliquota_IVAComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.APrestazioniBindingSource, "Aliquota IVA", True))
        Me.Aliquota_IVAComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Aliquota_IVAComboBox.FormattingEnabled = True
        Me.Aliquota_IVAComboBox.Location = New System.Drawing.Point(105, 117)
        Me.Aliquota_IVAComboBox.Name = "Aliquota_IVAComboBox"
        Me.Aliquota_IVAComboBox.Size = New System.Drawing.Size(161, 21)
        Me.Aliquota_IVAComboBox.TabIndex = 7
        '
        'Costo_orarioTextBox
        '
        Me.Costo_orarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.APrestazioniBindingSource, "Costo orario", True))
        Me.Costo_orarioTextBox.Location = New System.Drawing.Point(106, 79)
        Me.Costo_orarioTextBox.Name = "Costo_orarioTextBox"
        Me.Costo_orarioTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Costo_orarioTextBox.TabIndex = 5
        Me.Costo_orarioTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DescrizioneTextBox
        '
        Me.DescrizioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.APrestazioniBindingSource, "Descrizione", True))
        Me.DescrizioneTextBox.Location = New System.Drawing.Point(105, 41)
        Me.DescrizioneTextBox.Name = "DescrizioneTextBox"
        Me.DescrizioneTextBox.Size = New System.Drawing.Size(448, 20)
        Me.DescrizioneTextBox.TabIndex = 3
        '
        'CodiceTextBox
        '
        Me.CodiceTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.CodiceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.APrestazioniBindingSource, "Codice", True))
        Me.CodiceTextBox.Location = New System.Drawing.Point(105, 15)
        Me.CodiceTextBox.Name = "CodiceTextBox"
        Me.CodiceTextBox.ReadOnly = True
        Me.CodiceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CodiceTextBox.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(NoteLabel)
        Me.TabPage2.Controls.Add(Me.NoteTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(624, 416)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Annotazioni"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'NoteTextBox
        '
        Me.NoteTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NoteTextBox.Location = New System.Drawing.Point(18, 31)
        Me.NoteTextBox.Multiline = True
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NoteTextBox.Size = New System.Drawing.Size(596, 330)
        Me.NoteTextBox.TabIndex = 20
        '
        'APrestazioniTableAdapter
        '
        Me.APrestazioniTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AArticoliTableAdapter = Nothing
        Me.TableAdapterManager.AAziendaTableAdapter = Nothing
        Me.TableAdapterManager.AppuntamentiTableAdapter = Nothing
        Me.TableAdapterManager.APrestazioniTableAdapter = Me.APrestazioniTableAdapter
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
        Me.TableAdapterManager.SociTableAdapter = Nothing
        Me.TableAdapterManager.TabCausaliMagazzinoTableAdapter = Nothing
        Me.TableAdapterManager.TabellaIVATableAdapter = Nothing
        Me.TableAdapterManager.TariffeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VociBilancioTableAdapter = Nothing
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnSeleziona, Me.ToolStripSeparator7, Me.BtnFiltro, Me.ToolStripSeparator5, Me.BtnChiudi})
        Me.ToolStrip2.Location = New System.Drawing.Point(122, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(122, 612)
        Me.ToolStrip2.TabIndex = 38
        Me.ToolStrip2.Text = "Azioni"
        Me.ToolStrip2.Visible = False
        '
        'BtnSeleziona
        '
        Me.BtnSeleziona.Image = CType(resources.GetObject("BtnSeleziona.Image"), System.Drawing.Image)
        Me.BtnSeleziona.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnSeleziona.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnSeleziona.Name = "BtnSeleziona"
        Me.BtnSeleziona.Size = New System.Drawing.Size(119, 44)
        Me.BtnSeleziona.Text = "Seleziona"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(119, 6)
        '
        'BtnFiltro
        '
        Me.BtnFiltro.Image = CType(resources.GetObject("BtnFiltro.Image"), System.Drawing.Image)
        Me.BtnFiltro.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnFiltro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnFiltro.Name = "BtnFiltro"
        Me.BtnFiltro.Size = New System.Drawing.Size(119, 44)
        Me.BtnFiltro.Text = "Filtro di ricerca"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(119, 6)
        '
        'BtnChiudi
        '
        Me.BtnChiudi.Image = CType(resources.GetObject("BtnChiudi.Image"), System.Drawing.Image)
        Me.BtnChiudi.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnChiudi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnChiudi.Name = "BtnChiudi"
        Me.BtnChiudi.Size = New System.Drawing.Size(119, 43)
        Me.BtnChiudi.Text = "Chiudi"
        '
        'APrestazioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(754, 612)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "APrestazioni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Anagrafica servizi"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.ClientiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.APrestazioniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnNuovo As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnModifica As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnSalva As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnAnnulla As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnElimina As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnCerca As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnStampa As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ElencoToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchedaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnPersonalizza As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ElencoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchedaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ClientiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents BaseDataSet As WindowApplication1.BaseDataSet
    Friend WithEvents APrestazioniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents APrestazioniTableAdapter As WindowApplication1.BaseDataSetTableAdapters.APrestazioniTableAdapter
    Friend WithEvents TableAdapterManager As WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Costo_orarioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescrizioneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodiceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Aliquota_IVAComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents CodiceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescrizioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aliquota_IVATextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnSeleziona As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnFiltro As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnChiudi As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
