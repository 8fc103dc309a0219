<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ABeni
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
    'Può essere modificata mediante Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NoteLabel As System.Windows.Forms.Label
        Dim CodiceLabel As System.Windows.Forms.Label
        Dim DescrizioneLabel As System.Windows.Forms.Label
        Dim Conferito_aLabel As System.Windows.Forms.Label
        Dim ValoreLabel As System.Windows.Forms.Label
        Dim CategoriaLabel As System.Windows.Forms.Label
        Dim NoteLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ABeni))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.CategoriaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet = New WindowApplication1.BaseDataSet()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.NoteTextBox1 = New System.Windows.Forms.TextBox()
        Me.CategoriaTextBox = New System.Windows.Forms.TextBox()
        Me.ValoreTextBox = New System.Windows.Forms.TextBox()
        Me.Conferito_aTextBox = New System.Windows.Forms.TextBox()
        Me.DescrizioneTextBox = New System.Windows.Forms.TextBox()
        Me.CodiceTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.NoteTextBox = New System.Windows.Forms.TextBox()
        Me.BeniTableAdapter = New WindowApplication1.BaseDataSetTableAdapters.BeniTableAdapter()
        Me.TableAdapterManager = New WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager()
        NoteLabel = New System.Windows.Forms.Label()
        CodiceLabel = New System.Windows.Forms.Label()
        DescrizioneLabel = New System.Windows.Forms.Label()
        Conferito_aLabel = New System.Windows.Forms.Label()
        ValoreLabel = New System.Windows.Forms.Label()
        CategoriaLabel = New System.Windows.Forms.Label()
        NoteLabel1 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.ClientiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BeniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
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
        CodiceLabel.Location = New System.Drawing.Point(6, 13)
        CodiceLabel.Name = "CodiceLabel"
        CodiceLabel.Size = New System.Drawing.Size(43, 13)
        CodiceLabel.TabIndex = 36
        CodiceLabel.Text = "Codice:"
        '
        'DescrizioneLabel
        '
        DescrizioneLabel.AutoSize = True
        DescrizioneLabel.Location = New System.Drawing.Point(6, 47)
        DescrizioneLabel.Name = "DescrizioneLabel"
        DescrizioneLabel.Size = New System.Drawing.Size(65, 13)
        DescrizioneLabel.TabIndex = 37
        DescrizioneLabel.Text = "Descrizione:"
        '
        'Conferito_aLabel
        '
        Conferito_aLabel.AutoSize = True
        Conferito_aLabel.Location = New System.Drawing.Point(6, 86)
        Conferito_aLabel.Name = "Conferito_aLabel"
        Conferito_aLabel.Size = New System.Drawing.Size(61, 13)
        Conferito_aLabel.TabIndex = 38
        Conferito_aLabel.Text = "Conferito a:"
        '
        'ValoreLabel
        '
        ValoreLabel.AutoSize = True
        ValoreLabel.Location = New System.Drawing.Point(6, 127)
        ValoreLabel.Name = "ValoreLabel"
        ValoreLabel.Size = New System.Drawing.Size(40, 13)
        ValoreLabel.TabIndex = 39
        ValoreLabel.Text = "Valore:"
        '
        'CategoriaLabel
        '
        CategoriaLabel.AutoSize = True
        CategoriaLabel.Location = New System.Drawing.Point(6, 167)
        CategoriaLabel.Name = "CategoriaLabel"
        CategoriaLabel.Size = New System.Drawing.Size(55, 13)
        CategoriaLabel.TabIndex = 40
        CategoriaLabel.Text = "Categoria:"
        '
        'NoteLabel1
        '
        NoteLabel1.AutoSize = True
        NoteLabel1.Location = New System.Drawing.Point(6, 210)
        NoteLabel1.Name = "NoteLabel1"
        NoteLabel1.Size = New System.Drawing.Size(33, 13)
        NoteLabel1.TabIndex = 41
        NoteLabel1.Text = "Note:"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNuovo, Me.BtnModifica, Me.ToolStripSeparator3, Me.BtnSalva, Me.BtnAnnulla, Me.ToolStripSeparator4, Me.BtnElimina, Me.ToolStripSeparator1, Me.BtnCerca, Me.ToolStripSeparator2, Me.BtnStampa, Me.BtnPersonalizza})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(130, 406)
        Me.ToolStrip1.TabIndex = 10
        Me.ToolStrip1.Text = "Azioni"
        '
        'BtnNuovo
        '
        Me.BtnNuovo.Image = CType(resources.GetObject("BtnNuovo.Image"), System.Drawing.Image)
        Me.BtnNuovo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnNuovo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnNuovo.Name = "BtnNuovo"
        Me.BtnNuovo.Size = New System.Drawing.Size(127, 42)
        Me.BtnNuovo.Text = "Nuovo"
        '
        'BtnModifica
        '
        Me.BtnModifica.Image = CType(resources.GetObject("BtnModifica.Image"), System.Drawing.Image)
        Me.BtnModifica.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnModifica.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnModifica.Name = "BtnModifica"
        Me.BtnModifica.Size = New System.Drawing.Size(127, 38)
        Me.BtnModifica.Text = "Modifica"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(127, 6)
        '
        'BtnSalva
        '
        Me.BtnSalva.Image = CType(resources.GetObject("BtnSalva.Image"), System.Drawing.Image)
        Me.BtnSalva.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnSalva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnSalva.Name = "BtnSalva"
        Me.BtnSalva.Size = New System.Drawing.Size(127, 44)
        Me.BtnSalva.Text = "Salva"
        '
        'BtnAnnulla
        '
        Me.BtnAnnulla.Image = CType(resources.GetObject("BtnAnnulla.Image"), System.Drawing.Image)
        Me.BtnAnnulla.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnAnnulla.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnAnnulla.Name = "BtnAnnulla"
        Me.BtnAnnulla.Size = New System.Drawing.Size(127, 38)
        Me.BtnAnnulla.Text = "Annulla"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(127, 6)
        '
        'BtnElimina
        '
        Me.BtnElimina.Image = CType(resources.GetObject("BtnElimina.Image"), System.Drawing.Image)
        Me.BtnElimina.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnElimina.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnElimina.Name = "BtnElimina"
        Me.BtnElimina.Size = New System.Drawing.Size(127, 44)
        Me.BtnElimina.Text = "Elimina"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(127, 6)
        '
        'BtnCerca
        '
        Me.BtnCerca.Image = CType(resources.GetObject("BtnCerca.Image"), System.Drawing.Image)
        Me.BtnCerca.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnCerca.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnCerca.Name = "BtnCerca"
        Me.BtnCerca.Size = New System.Drawing.Size(127, 44)
        Me.BtnCerca.Text = "Filtro di ricerca"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(127, 6)
        '
        'BtnStampa
        '
        Me.BtnStampa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ElencoToolStripMenuItem2, Me.SchedaToolStripMenuItem1})
        Me.BtnStampa.Image = CType(resources.GetObject("BtnStampa.Image"), System.Drawing.Image)
        Me.BtnStampa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnStampa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnStampa.Name = "BtnStampa"
        Me.BtnStampa.Size = New System.Drawing.Size(127, 44)
        Me.BtnStampa.Text = "Stampa"
        Me.BtnStampa.Visible = False
        '
        'ElencoToolStripMenuItem2
        '
        Me.ElencoToolStripMenuItem2.Name = "ElencoToolStripMenuItem2"
        Me.ElencoToolStripMenuItem2.Size = New System.Drawing.Size(112, 22)
        Me.ElencoToolStripMenuItem2.Text = "Elenco"
        '
        'SchedaToolStripMenuItem1
        '
        Me.SchedaToolStripMenuItem1.Name = "SchedaToolStripMenuItem1"
        Me.SchedaToolStripMenuItem1.Size = New System.Drawing.Size(112, 22)
        Me.SchedaToolStripMenuItem1.Text = "Scheda"
        '
        'BtnPersonalizza
        '
        Me.BtnPersonalizza.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ElencoToolStripMenuItem, Me.SchedaToolStripMenuItem})
        Me.BtnPersonalizza.Image = CType(resources.GetObject("BtnPersonalizza.Image"), System.Drawing.Image)
        Me.BtnPersonalizza.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnPersonalizza.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnPersonalizza.Name = "BtnPersonalizza"
        Me.BtnPersonalizza.Size = New System.Drawing.Size(127, 44)
        Me.BtnPersonalizza.Text = "Personalizza"
        Me.BtnPersonalizza.Visible = False
        '
        'ElencoToolStripMenuItem
        '
        Me.ElencoToolStripMenuItem.Name = "ElencoToolStripMenuItem"
        Me.ElencoToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.ElencoToolStripMenuItem.Text = "Elenco"
        '
        'SchedaToolStripMenuItem
        '
        Me.SchedaToolStripMenuItem.Name = "SchedaToolStripMenuItem"
        Me.SchedaToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.SchedaToolStripMenuItem.Text = "Scheda"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(130, 0)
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
        Me.SplitContainer1.Size = New System.Drawing.Size(614, 406)
        Me.SplitContainer1.SplitterDistance = 109
        Me.SplitContainer1.TabIndex = 38
        Me.SplitContainer1.TabStop = False
        '
        'ClientiDataGridView
        '
        Me.ClientiDataGridView.AllowUserToAddRows = False
        Me.ClientiDataGridView.AllowUserToDeleteRows = False
        Me.ClientiDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientiDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.ClientiDataGridView.AutoGenerateColumns = False
        Me.ClientiDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.ClientiDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClientiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceDataGridViewTextBoxColumn, Me.DescrizioneDataGridViewTextBoxColumn, Me.CategoriaDataGridViewTextBoxColumn})
        Me.ClientiDataGridView.DataSource = Me.BeniBindingSource
        Me.ClientiDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientiDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ClientiDataGridView.Name = "ClientiDataGridView"
        Me.ClientiDataGridView.ReadOnly = True
        Me.ClientiDataGridView.RowHeadersVisible = False
        Me.ClientiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ClientiDataGridView.Size = New System.Drawing.Size(614, 109)
        Me.ClientiDataGridView.TabIndex = 33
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
        Me.DescrizioneDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DescrizioneDataGridViewTextBoxColumn.DataPropertyName = "Descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn.HeaderText = "Descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn.Name = "DescrizioneDataGridViewTextBoxColumn"
        Me.DescrizioneDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescrizioneDataGridViewTextBoxColumn.Width = 87
        '
        'CategoriaDataGridViewTextBoxColumn
        '
        Me.CategoriaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CategoriaDataGridViewTextBoxColumn.DataPropertyName = "Categoria"
        Me.CategoriaDataGridViewTextBoxColumn.HeaderText = "Categoria"
        Me.CategoriaDataGridViewTextBoxColumn.Name = "CategoriaDataGridViewTextBoxColumn"
        Me.CategoriaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BeniBindingSource
        '
        Me.BeniBindingSource.DataMember = "Beni"
        Me.BeniBindingSource.DataSource = Me.BaseDataSet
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
        Me.TabControl1.Size = New System.Drawing.Size(614, 293)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(NoteLabel1)
        Me.TabPage1.Controls.Add(Me.NoteTextBox1)
        Me.TabPage1.Controls.Add(CategoriaLabel)
        Me.TabPage1.Controls.Add(Me.CategoriaTextBox)
        Me.TabPage1.Controls.Add(ValoreLabel)
        Me.TabPage1.Controls.Add(Me.ValoreTextBox)
        Me.TabPage1.Controls.Add(Conferito_aLabel)
        Me.TabPage1.Controls.Add(Me.Conferito_aTextBox)
        Me.TabPage1.Controls.Add(DescrizioneLabel)
        Me.TabPage1.Controls.Add(Me.DescrizioneTextBox)
        Me.TabPage1.Controls.Add(CodiceLabel)
        Me.TabPage1.Controls.Add(Me.CodiceTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(606, 267)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dettagli"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(528, 81)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 43
        Me.Button1.Text = "Soci..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'NoteTextBox1
        '
        Me.NoteTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BeniBindingSource, "Note", True))
        Me.NoteTextBox1.Location = New System.Drawing.Point(73, 207)
        Me.NoteTextBox1.Multiline = True
        Me.NoteTextBox1.Name = "NoteTextBox1"
        Me.NoteTextBox1.Size = New System.Drawing.Size(449, 142)
        Me.NoteTextBox1.TabIndex = 42
        '
        'CategoriaTextBox
        '
        Me.CategoriaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BeniBindingSource, "Categoria", True))
        Me.CategoriaTextBox.Location = New System.Drawing.Point(73, 164)
        Me.CategoriaTextBox.Name = "CategoriaTextBox"
        Me.CategoriaTextBox.Size = New System.Drawing.Size(371, 20)
        Me.CategoriaTextBox.TabIndex = 41
        '
        'ValoreTextBox
        '
        Me.ValoreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BeniBindingSource, "Valore", True))
        Me.ValoreTextBox.Location = New System.Drawing.Point(73, 124)
        Me.ValoreTextBox.Name = "ValoreTextBox"
        Me.ValoreTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ValoreTextBox.TabIndex = 40
        '
        'Conferito_aTextBox
        '
        Me.Conferito_aTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BeniBindingSource, "Conferito a", True))
        Me.Conferito_aTextBox.Location = New System.Drawing.Point(77, 83)
        Me.Conferito_aTextBox.Name = "Conferito_aTextBox"
        Me.Conferito_aTextBox.Size = New System.Drawing.Size(445, 20)
        Me.Conferito_aTextBox.TabIndex = 39
        '
        'DescrizioneTextBox
        '
        Me.DescrizioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BeniBindingSource, "Descrizione", True))
        Me.DescrizioneTextBox.Location = New System.Drawing.Point(77, 44)
        Me.DescrizioneTextBox.Name = "DescrizioneTextBox"
        Me.DescrizioneTextBox.Size = New System.Drawing.Size(445, 20)
        Me.DescrizioneTextBox.TabIndex = 38
        '
        'CodiceTextBox
        '
        Me.CodiceTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.CodiceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BeniBindingSource, "Codice", True))
        Me.CodiceTextBox.Location = New System.Drawing.Point(77, 10)
        Me.CodiceTextBox.Name = "CodiceTextBox"
        Me.CodiceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CodiceTextBox.TabIndex = 37
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(NoteLabel)
        Me.TabPage2.Controls.Add(Me.NoteTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(614, 267)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Annotazioni"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'NoteTextBox
        '
        Me.NoteTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NoteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BeniBindingSource, "Note", True))
        Me.NoteTextBox.Location = New System.Drawing.Point(18, 31)
        Me.NoteTextBox.Multiline = True
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NoteTextBox.Size = New System.Drawing.Size(596, 334)
        Me.NoteTextBox.TabIndex = 20
        '
        'BeniTableAdapter
        '
        Me.BeniTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.BeniTableAdapter = Me.BeniTableAdapter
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
        'ABeni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 406)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "ABeni"
        Me.Text = "Anagrafica beni"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.ClientiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BeniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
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
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BaseDataSet As WindowApplication1.BaseDataSet
    Friend WithEvents BeniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BeniTableAdapter As WindowApplication1.BaseDataSetTableAdapters.BeniTableAdapter
    Friend WithEvents TableAdapterManager As WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents NoteTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CategoriaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValoreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Conferito_aTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescrizioneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodiceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodiceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescrizioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoriaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
