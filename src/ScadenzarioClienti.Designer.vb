<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScadenzarioClienti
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ScadenzarioClienti))
        Dim NoteLabel As System.Windows.Forms.Label
        Dim DocumentoLabel As System.Windows.Forms.Label
        Dim NumeroLabel As System.Windows.Forms.Label
        Dim ImportoLabel As System.Windows.Forms.Label
        Dim ScadenzaLabel As System.Windows.Forms.Label
        Dim NRataLabel As System.Windows.Forms.Label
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
        Me.BtnAdatta = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ClientiDataGridView = New System.Windows.Forms.DataGridView()
        Me.Pagato = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ScadenzaTextBox = New System.Windows.Forms.TextBox()
        Me.LblDst = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.NRataTextBox = New System.Windows.Forms.TextBox()
        Me.ClienteFornitoreTextBox = New System.Windows.Forms.TextBox()
        Me.DestinatarioTextBox = New System.Windows.Forms.TextBox()
        Me.ScadenzaDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ImportoTextBox = New System.Windows.Forms.TextBox()
        Me.NumeroTextBox = New System.Windows.Forms.TextBox()
        Me.DocumentoTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.NoteTextBox = New System.Windows.Forms.TextBox()
        Me.DocumentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumeroDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScadenzaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DestinatarioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NRataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScadenzarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet = New WindowApplication1.BaseDataSet()
        Me.ScadenzarioTableAdapter = New WindowApplication1.BaseDataSetTableAdapters.ScadenzarioTableAdapter()
        Me.TableAdapterManager = New WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager()
        NoteLabel = New System.Windows.Forms.Label()
        DocumentoLabel = New System.Windows.Forms.Label()
        NumeroLabel = New System.Windows.Forms.Label()
        ImportoLabel = New System.Windows.Forms.Label()
        ScadenzaLabel = New System.Windows.Forms.Label()
        NRataLabel = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.ClientiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.ScadenzarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NoteLabel
        '
        NoteLabel.AutoSize = True
        NoteLabel.Location = New System.Drawing.Point(6, 15)
        NoteLabel.Name = "NoteLabel"
        NoteLabel.Size = New System.Drawing.Size(33, 13)
        NoteLabel.TabIndex = 0
        NoteLabel.Text = "Note:"
        '
        'DocumentoLabel
        '
        DocumentoLabel.AutoSize = True
        DocumentoLabel.Location = New System.Drawing.Point(10, 18)
        DocumentoLabel.Name = "DocumentoLabel"
        DocumentoLabel.Size = New System.Drawing.Size(65, 13)
        DocumentoLabel.TabIndex = 0
        DocumentoLabel.Text = "Documento:"
        '
        'NumeroLabel
        '
        NumeroLabel.AutoSize = True
        NumeroLabel.Location = New System.Drawing.Point(10, 44)
        NumeroLabel.Name = "NumeroLabel"
        NumeroLabel.Size = New System.Drawing.Size(47, 13)
        NumeroLabel.TabIndex = 2
        NumeroLabel.Text = "Numero:"
        '
        'ImportoLabel
        '
        ImportoLabel.AutoSize = True
        ImportoLabel.Location = New System.Drawing.Point(10, 70)
        ImportoLabel.Name = "ImportoLabel"
        ImportoLabel.Size = New System.Drawing.Size(45, 13)
        ImportoLabel.TabIndex = 4
        ImportoLabel.Text = "Importo:"
        '
        'ScadenzaLabel
        '
        ScadenzaLabel.AutoSize = True
        ScadenzaLabel.Location = New System.Drawing.Point(10, 172)
        ScadenzaLabel.Name = "ScadenzaLabel"
        ScadenzaLabel.Size = New System.Drawing.Size(58, 13)
        ScadenzaLabel.TabIndex = 6
        ScadenzaLabel.Text = "Scadenza:"
        '
        'NRataLabel
        '
        NRataLabel.AutoSize = True
        NRataLabel.Location = New System.Drawing.Point(10, 96)
        NRataLabel.Name = "NRataLabel"
        NRataLabel.Size = New System.Drawing.Size(48, 13)
        NRataLabel.TabIndex = 12
        NRataLabel.Text = "Rata N°:"
        AddHandler NRataLabel.Click, AddressOf Me.NRataLabel_Click
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNuovo, Me.BtnModifica, Me.ToolStripSeparator3, Me.BtnSalva, Me.BtnAnnulla, Me.ToolStripSeparator4, Me.BtnElimina, Me.ToolStripSeparator1, Me.BtnCerca, Me.ToolStripSeparator2, Me.BtnAdatta})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(122, 465)
        Me.ToolStrip1.TabIndex = 12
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
        'BtnAdatta
        '
        Me.BtnAdatta.Image = CType(resources.GetObject("BtnAdatta.Image"), System.Drawing.Image)
        Me.BtnAdatta.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnAdatta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnAdatta.Name = "BtnAdatta"
        Me.BtnAdatta.Size = New System.Drawing.Size(119, 43)
        Me.BtnAdatta.Text = "Chiudi"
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
        Me.SplitContainer1.Size = New System.Drawing.Size(566, 465)
        Me.SplitContainer1.SplitterDistance = 124
        Me.SplitContainer1.TabIndex = 38
        Me.SplitContainer1.TabStop = False
        '
        'ClientiDataGridView
        '
        Me.ClientiDataGridView.AllowUserToAddRows = False
        Me.ClientiDataGridView.AllowUserToDeleteRows = False
        Me.ClientiDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientiDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.ClientiDataGridView.AutoGenerateColumns = False
        Me.ClientiDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ClientiDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.ClientiDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClientiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DocumentoDataGridViewTextBoxColumn, Me.NumeroDataGridViewTextBoxColumn, Me.ImportoDataGridViewTextBoxColumn, Me.ScadenzaDataGridViewTextBoxColumn, Me.DestinatarioDataGridViewTextBoxColumn, Me.NRataDataGridViewTextBoxColumn, Me.Pagato})
        Me.ClientiDataGridView.DataSource = Me.ScadenzarioBindingSource
        Me.ClientiDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientiDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ClientiDataGridView.Name = "ClientiDataGridView"
        Me.ClientiDataGridView.RowHeadersVisible = False
        Me.ClientiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ClientiDataGridView.Size = New System.Drawing.Size(566, 124)
        Me.ClientiDataGridView.TabIndex = 32
        Me.ClientiDataGridView.TabStop = False
        '
        'Pagato
        '
        Me.Pagato.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Pagato.DataPropertyName = "Pagato"
        Me.Pagato.HeaderText = "Pagato"
        Me.Pagato.Name = "Pagato"
        Me.Pagato.Width = 47
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(566, 337)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.ScadenzaTextBox)
        Me.TabPage1.Controls.Add(Me.LblDst)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(NRataLabel)
        Me.TabPage1.Controls.Add(Me.NRataTextBox)
        Me.TabPage1.Controls.Add(Me.ClienteFornitoreTextBox)
        Me.TabPage1.Controls.Add(Me.DestinatarioTextBox)
        Me.TabPage1.Controls.Add(ScadenzaLabel)
        Me.TabPage1.Controls.Add(Me.ScadenzaDateTimePicker)
        Me.TabPage1.Controls.Add(ImportoLabel)
        Me.TabPage1.Controls.Add(Me.ImportoTextBox)
        Me.TabPage1.Controls.Add(NumeroLabel)
        Me.TabPage1.Controls.Add(Me.NumeroTextBox)
        Me.TabPage1.Controls.Add(DocumentoLabel)
        Me.TabPage1.Controls.Add(Me.DocumentoTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(558, 311)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dettagli"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ScadenzaTextBox
        '
        Me.ScadenzaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScadenzarioBindingSource, "Scadenza", True))
        Me.ScadenzaTextBox.Location = New System.Drawing.Point(81, 169)
        Me.ScadenzaTextBox.Name = "ScadenzaTextBox"
        Me.ScadenzaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ScadenzaTextBox.TabIndex = 16
        '
        'LblDst
        '
        Me.LblDst.AutoSize = True
        Me.LblDst.Location = New System.Drawing.Point(10, 132)
        Me.LblDst.Name = "LblDst"
        Me.LblDst.Size = New System.Drawing.Size(39, 13)
        Me.LblDst.TabIndex = 15
        Me.LblDst.Text = "Label1"
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.Location = New System.Drawing.Point(331, 127)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(129, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Seleziona destinatario..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'NRataTextBox
        '
        Me.NRataTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScadenzarioBindingSource, "NRata", True))
        Me.NRataTextBox.Location = New System.Drawing.Point(81, 93)
        Me.NRataTextBox.MaxLength = 10
        Me.NRataTextBox.Name = "NRataTextBox"
        Me.NRataTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NRataTextBox.TabIndex = 3
        '
        'ClienteFornitoreTextBox
        '
        Me.ClienteFornitoreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScadenzarioBindingSource, "ClienteFornitore", True))
        Me.ClienteFornitoreTextBox.Location = New System.Drawing.Point(430, -27)
        Me.ClienteFornitoreTextBox.Name = "ClienteFornitoreTextBox"
        Me.ClienteFornitoreTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ClienteFornitoreTextBox.TabIndex = 11
        Me.ClienteFornitoreTextBox.TabStop = False
        '
        'DestinatarioTextBox
        '
        Me.DestinatarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScadenzarioBindingSource, "Destinatario", True))
        Me.DestinatarioTextBox.Location = New System.Drawing.Point(81, 129)
        Me.DestinatarioTextBox.MaxLength = 255
        Me.DestinatarioTextBox.Name = "DestinatarioTextBox"
        Me.DestinatarioTextBox.Size = New System.Drawing.Size(244, 20)
        Me.DestinatarioTextBox.TabIndex = 4
        '
        'ScadenzaDateTimePicker
        '
        Me.ScadenzaDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScadenzarioBindingSource, "Scadenza", True))
        Me.ScadenzaDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ScadenzaDateTimePicker.Location = New System.Drawing.Point(81, 168)
        Me.ScadenzaDateTimePicker.Name = "ScadenzaDateTimePicker"
        Me.ScadenzaDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.ScadenzaDateTimePicker.TabIndex = 6
        '
        'ImportoTextBox
        '
        Me.ImportoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScadenzarioBindingSource, "Importo", True))
        Me.ImportoTextBox.Location = New System.Drawing.Point(81, 67)
        Me.ImportoTextBox.MaxLength = 50
        Me.ImportoTextBox.Name = "ImportoTextBox"
        Me.ImportoTextBox.Size = New System.Drawing.Size(86, 20)
        Me.ImportoTextBox.TabIndex = 2
        '
        'NumeroTextBox
        '
        Me.NumeroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScadenzarioBindingSource, "Numero", True))
        Me.NumeroTextBox.Location = New System.Drawing.Point(81, 41)
        Me.NumeroTextBox.MaxLength = 50
        Me.NumeroTextBox.Name = "NumeroTextBox"
        Me.NumeroTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NumeroTextBox.TabIndex = 1
        '
        'DocumentoTextBox
        '
        Me.DocumentoTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.DocumentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScadenzarioBindingSource, "Documento", True))
        Me.DocumentoTextBox.Location = New System.Drawing.Point(81, 15)
        Me.DocumentoTextBox.MaxLength = 255
        Me.DocumentoTextBox.Name = "DocumentoTextBox"
        Me.DocumentoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.DocumentoTextBox.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(NoteLabel)
        Me.TabPage2.Controls.Add(Me.NoteTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(558, 311)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Annotazioni"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'NoteTextBox
        '
        Me.NoteTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NoteTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.NoteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScadenzarioBindingSource, "Annotazioni", True))
        Me.NoteTextBox.Location = New System.Drawing.Point(6, 31)
        Me.NoteTextBox.Multiline = True
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NoteTextBox.Size = New System.Drawing.Size(544, 272)
        Me.NoteTextBox.TabIndex = 20
        '
        'DocumentoDataGridViewTextBoxColumn
        '
        Me.DocumentoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DocumentoDataGridViewTextBoxColumn.DataPropertyName = "Documento"
        Me.DocumentoDataGridViewTextBoxColumn.HeaderText = "Documento"
        Me.DocumentoDataGridViewTextBoxColumn.Name = "DocumentoDataGridViewTextBoxColumn"
        Me.DocumentoDataGridViewTextBoxColumn.ReadOnly = True
        Me.DocumentoDataGridViewTextBoxColumn.Width = 87
        '
        'NumeroDataGridViewTextBoxColumn
        '
        Me.NumeroDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.NumeroDataGridViewTextBoxColumn.DataPropertyName = "Numero"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.NumeroDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.NumeroDataGridViewTextBoxColumn.HeaderText = "Numero"
        Me.NumeroDataGridViewTextBoxColumn.Name = "NumeroDataGridViewTextBoxColumn"
        Me.NumeroDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumeroDataGridViewTextBoxColumn.Width = 69
        '
        'ImportoDataGridViewTextBoxColumn
        '
        Me.ImportoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ImportoDataGridViewTextBoxColumn.DataPropertyName = "Importo"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.NullValue = Nothing
        Me.ImportoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.ImportoDataGridViewTextBoxColumn.HeaderText = "Importo"
        Me.ImportoDataGridViewTextBoxColumn.Name = "ImportoDataGridViewTextBoxColumn"
        Me.ImportoDataGridViewTextBoxColumn.ReadOnly = True
        Me.ImportoDataGridViewTextBoxColumn.Width = 67
        '
        'ScadenzaDataGridViewTextBoxColumn
        '
        Me.ScadenzaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ScadenzaDataGridViewTextBoxColumn.DataPropertyName = "Scadenza"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.ScadenzaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.ScadenzaDataGridViewTextBoxColumn.HeaderText = "Scadenza"
        Me.ScadenzaDataGridViewTextBoxColumn.Name = "ScadenzaDataGridViewTextBoxColumn"
        Me.ScadenzaDataGridViewTextBoxColumn.ReadOnly = True
        Me.ScadenzaDataGridViewTextBoxColumn.Width = 80
        '
        'DestinatarioDataGridViewTextBoxColumn
        '
        Me.DestinatarioDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DestinatarioDataGridViewTextBoxColumn.DataPropertyName = "Destinatario"
        Me.DestinatarioDataGridViewTextBoxColumn.HeaderText = "Cliente"
        Me.DestinatarioDataGridViewTextBoxColumn.Name = "DestinatarioDataGridViewTextBoxColumn"
        Me.DestinatarioDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NRataDataGridViewTextBoxColumn
        '
        Me.NRataDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.NRataDataGridViewTextBoxColumn.DataPropertyName = "NRata"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.NRataDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.NRataDataGridViewTextBoxColumn.HeaderText = "N° rata"
        Me.NRataDataGridViewTextBoxColumn.Name = "NRataDataGridViewTextBoxColumn"
        Me.NRataDataGridViewTextBoxColumn.ReadOnly = True
        Me.NRataDataGridViewTextBoxColumn.Width = 65
        '
        'ScadenzarioBindingSource
        '
        Me.ScadenzarioBindingSource.DataMember = "Scadenzario"
        Me.ScadenzarioBindingSource.DataSource = Me.BaseDataSet
        '
        'BaseDataSet
        '
        Me.BaseDataSet.DataSetName = "BaseDataSet"
        Me.BaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ScadenzarioTableAdapter
        '
        Me.ScadenzarioTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AArticoliTableAdapter = Nothing
        Me.TableAdapterManager.AAziendaTableAdapter = Nothing
        Me.TableAdapterManager.AppuntamentiTableAdapter = Nothing
        Me.TableAdapterManager.Articoli_FornitoriTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BancheTableAdapter = Nothing
        Me.TableAdapterManager.ClientiTableAdapter = Nothing
        Me.TableAdapterManager.CollaboratoriTableAdapter = Nothing
        Me.TableAdapterManager.CondizioniPagamentoTableAdapter = Nothing
        Me.TableAdapterManager.DatiArticoliTableAdapter = Nothing
        Me.TableAdapterManager.DocumentiTableAdapter = Nothing
        Me.TableAdapterManager.FornitoriTableAdapter = Nothing
        Me.TableAdapterManager.ListiniTableAdapter = Nothing
        Me.TableAdapterManager.MagazziniTableAdapter = Nothing
        Me.TableAdapterManager.MagazzinoTableAdapter = Nothing
        Me.TableAdapterManager.OperazioniCassaTableAdapter = Nothing
        Me.TableAdapterManager.ScadenzarioTableAdapter = Me.ScadenzarioTableAdapter
        Me.TableAdapterManager.TabCausaliMagazzinoTableAdapter = Nothing
        Me.TableAdapterManager.TabellaIVATableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VociBilancioTableAdapter = Nothing
        '
        'ScadenzarioClienti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(688, 465)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ScadenzarioClienti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scadenze clienti"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.ClientiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.ScadenzarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents BaseDataSet As WindowApplication1.BaseDataSet
    Friend WithEvents ScadenzarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScadenzarioTableAdapter As WindowApplication1.BaseDataSetTableAdapters.ScadenzarioTableAdapter
    Friend WithEvents TableAdapterManager As WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ClientiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NRataTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClienteFornitoreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DestinatarioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ScadenzaDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ImportoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumeroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DocumentoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BtnAdatta As System.Windows.Forms.ToolStripButton
    Friend WithEvents LblDst As System.Windows.Forms.Label
    Friend WithEvents ScadenzaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DocumentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumeroDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScadenzaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DestinatarioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NRataDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pagato As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
