<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Magazzino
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
        Me.components = New System.ComponentModel.Container
        Dim NoteLabel As System.Windows.Forms.Label
        Dim QuantitaLabel As System.Windows.Forms.Label
        Dim MovimentoLabel As System.Windows.Forms.Label
        Dim CausaleLabel As System.Windows.Forms.Label
        Dim Codice_articoloLabel As System.Windows.Forms.Label
        Dim ArticoloLabel As System.Windows.Forms.Label
        Dim FornitoreLabel As System.Windows.Forms.Label
        Dim DataLabel As System.Windows.Forms.Label
        Dim MagazzinoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Magazzino))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.BtnNuovo = New System.Windows.Forms.ToolStripButton
        Me.BtnModifica = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.BtnSalva = New System.Windows.Forms.ToolStripButton
        Me.BtnAnnulla = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.BtnElimina = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BtnCerca = New System.Windows.Forms.ToolStripButton
        Me.BtnAdatta = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.ClientiDataGridView = New System.Windows.Forms.DataGridView
        Me.MagazzinoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet = New WindowApplication1.BaseDataSet
        Me.QImpegnataLabel1 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.QuantitaTextBox = New System.Windows.Forms.TextBox
        Me.LblGiacenza = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.MagazzinoTextBox = New System.Windows.Forms.TextBox
        Me.MagazzinoComboBox = New System.Windows.Forms.ComboBox
        Me.CausaleTextBox = New System.Windows.Forms.TextBox
        Me.DataTextBox = New System.Windows.Forms.TextBox
        Me.MovimentoTextBox = New System.Windows.Forms.TextBox
        Me.DataDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FornitoreTextBox = New System.Windows.Forms.TextBox
        Me.FornitoreComboBox = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.ArticoloTextBox = New System.Windows.Forms.TextBox
        Me.Codice_articoloTextBox = New System.Windows.Forms.TextBox
        Me.CausaleComboBox = New System.Windows.Forms.ComboBox
        Me.MovimentoComboBox = New System.Windows.Forms.ComboBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.NoteTextBox = New System.Windows.Forms.TextBox
        Me.MagazzinoTableAdapter = New WindowApplication1.BaseDataSetTableAdapters.MagazzinoTableAdapter
        Me.TableAdapterManager = New WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager
        Me.DataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MovimentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Articolo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MagazzinoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CausaleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        NoteLabel = New System.Windows.Forms.Label
        QuantitaLabel = New System.Windows.Forms.Label
        MovimentoLabel = New System.Windows.Forms.Label
        CausaleLabel = New System.Windows.Forms.Label
        Codice_articoloLabel = New System.Windows.Forms.Label
        ArticoloLabel = New System.Windows.Forms.Label
        FornitoreLabel = New System.Windows.Forms.Label
        DataLabel = New System.Windows.Forms.Label
        MagazzinoLabel = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.ClientiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MagazzinoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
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
        'QuantitaLabel
        '
        QuantitaLabel.AutoSize = True
        QuantitaLabel.Location = New System.Drawing.Point(6, 347)
        QuantitaLabel.Name = "QuantitaLabel"
        QuantitaLabel.Size = New System.Drawing.Size(50, 13)
        QuantitaLabel.TabIndex = 10
        QuantitaLabel.Text = "Quantità:"
        '
        'MovimentoLabel
        '
        MovimentoLabel.AutoSize = True
        MovimentoLabel.Location = New System.Drawing.Point(6, 49)
        MovimentoLabel.Name = "MovimentoLabel"
        MovimentoLabel.Size = New System.Drawing.Size(62, 13)
        MovimentoLabel.TabIndex = 12
        MovimentoLabel.Text = "Movimento:"
        '
        'CausaleLabel
        '
        CausaleLabel.AutoSize = True
        CausaleLabel.Location = New System.Drawing.Point(6, 87)
        CausaleLabel.Name = "CausaleLabel"
        CausaleLabel.Size = New System.Drawing.Size(48, 13)
        CausaleLabel.TabIndex = 13
        CausaleLabel.Text = "Causale:"
        '
        'Codice_articoloLabel
        '
        Codice_articoloLabel.AutoSize = True
        Codice_articoloLabel.BackColor = System.Drawing.Color.Transparent
        Codice_articoloLabel.Location = New System.Drawing.Point(129, 16)
        Codice_articoloLabel.Name = "Codice_articoloLabel"
        Codice_articoloLabel.Size = New System.Drawing.Size(43, 13)
        Codice_articoloLabel.TabIndex = 0
        Codice_articoloLabel.Text = "Codice:"
        '
        'ArticoloLabel
        '
        ArticoloLabel.AutoSize = True
        ArticoloLabel.Location = New System.Drawing.Point(129, 42)
        ArticoloLabel.Name = "ArticoloLabel"
        ArticoloLabel.Size = New System.Drawing.Size(65, 13)
        ArticoloLabel.TabIndex = 4
        ArticoloLabel.Text = "Descrizione:"
        '
        'FornitoreLabel
        '
        FornitoreLabel.AutoSize = True
        FornitoreLabel.Location = New System.Drawing.Point(129, 87)
        FornitoreLabel.Name = "FornitoreLabel"
        FornitoreLabel.Size = New System.Drawing.Size(51, 13)
        FornitoreLabel.TabIndex = 23
        FornitoreLabel.Text = "Fornitore:"
        '
        'DataLabel
        '
        DataLabel.AutoSize = True
        DataLabel.Location = New System.Drawing.Point(6, 14)
        DataLabel.Name = "DataLabel"
        DataLabel.Size = New System.Drawing.Size(33, 13)
        DataLabel.TabIndex = 16
        DataLabel.Text = "Data:"
        '
        'MagazzinoLabel
        '
        MagazzinoLabel.AutoSize = True
        MagazzinoLabel.Location = New System.Drawing.Point(7, 125)
        MagazzinoLabel.Name = "MagazzinoLabel"
        MagazzinoLabel.Size = New System.Drawing.Size(61, 13)
        MagazzinoLabel.TabIndex = 26
        MagazzinoLabel.Text = "Magazzino:"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNuovo, Me.BtnModifica, Me.ToolStripSeparator3, Me.BtnSalva, Me.BtnAnnulla, Me.ToolStripSeparator4, Me.BtnElimina, Me.ToolStripSeparator1, Me.BtnCerca, Me.BtnAdatta})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(130, 566)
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
        'BtnAdatta
        '
        Me.BtnAdatta.Image = CType(resources.GetObject("BtnAdatta.Image"), System.Drawing.Image)
        Me.BtnAdatta.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnAdatta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnAdatta.Name = "BtnAdatta"
        Me.BtnAdatta.Size = New System.Drawing.Size(127, 43)
        Me.BtnAdatta.Text = "Chiudi"
        Me.BtnAdatta.Visible = False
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.QImpegnataLabel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(662, 566)
        Me.SplitContainer1.SplitterDistance = 153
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
        Me.ClientiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataDataGridViewTextBoxColumn, Me.MovimentoDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.Articolo, Me.MagazzinoDataGridViewTextBoxColumn, Me.CausaleDataGridViewTextBoxColumn})
        Me.ClientiDataGridView.DataSource = Me.MagazzinoBindingSource
        Me.ClientiDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientiDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ClientiDataGridView.Name = "ClientiDataGridView"
        Me.ClientiDataGridView.ReadOnly = True
        Me.ClientiDataGridView.RowHeadersVisible = False
        Me.ClientiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ClientiDataGridView.Size = New System.Drawing.Size(662, 153)
        Me.ClientiDataGridView.TabIndex = 33
        Me.ClientiDataGridView.TabStop = False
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
        'QImpegnataLabel1
        '
        Me.QImpegnataLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MagazzinoBindingSource, "QImpegnata", True))
        Me.QImpegnataLabel1.Location = New System.Drawing.Point(385, 85)
        Me.QImpegnataLabel1.Name = "QImpegnataLabel1"
        Me.QImpegnataLabel1.Size = New System.Drawing.Size(100, 23)
        Me.QImpegnataLabel1.TabIndex = 30
        Me.QImpegnataLabel1.Text = "Label1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(662, 409)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.QuantitaTextBox)
        Me.TabPage1.Controls.Add(Me.LblGiacenza)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.MagazzinoTextBox)
        Me.TabPage1.Controls.Add(Me.MagazzinoComboBox)
        Me.TabPage1.Controls.Add(MagazzinoLabel)
        Me.TabPage1.Controls.Add(Me.CausaleTextBox)
        Me.TabPage1.Controls.Add(Me.DataTextBox)
        Me.TabPage1.Controls.Add(Me.MovimentoTextBox)
        Me.TabPage1.Controls.Add(DataLabel)
        Me.TabPage1.Controls.Add(Me.DataDateTimePicker)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(CausaleLabel)
        Me.TabPage1.Controls.Add(Me.CausaleComboBox)
        Me.TabPage1.Controls.Add(MovimentoLabel)
        Me.TabPage1.Controls.Add(Me.MovimentoComboBox)
        Me.TabPage1.Controls.Add(QuantitaLabel)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(654, 383)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dettagli"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'QuantitaTextBox
        '
        Me.QuantitaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MagazzinoBindingSource, "Quantita", True))
        Me.QuantitaTextBox.Location = New System.Drawing.Point(62, 344)
        Me.QuantitaTextBox.Name = "QuantitaTextBox"
        Me.QuantitaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.QuantitaTextBox.TabIndex = 31
        Me.QuantitaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblGiacenza
        '
        Me.LblGiacenza.AutoSize = True
        Me.LblGiacenza.Location = New System.Drawing.Point(183, 347)
        Me.LblGiacenza.Name = "LblGiacenza"
        Me.LblGiacenza.Size = New System.Drawing.Size(39, 13)
        Me.LblGiacenza.TabIndex = 30
        Me.LblGiacenza.Text = "Label1"
        Me.LblGiacenza.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(329, 120)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 29
        Me.Button2.Text = "Magazzini..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'MagazzinoTextBox
        '
        Me.MagazzinoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MagazzinoBindingSource, "Magazzino", True))
        Me.MagazzinoTextBox.Location = New System.Drawing.Point(77, 122)
        Me.MagazzinoTextBox.Name = "MagazzinoTextBox"
        Me.MagazzinoTextBox.Size = New System.Drawing.Size(246, 20)
        Me.MagazzinoTextBox.TabIndex = 28
        '
        'MagazzinoComboBox
        '
        Me.MagazzinoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MagazzinoBindingSource, "Magazzino", True))
        Me.MagazzinoComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MagazzinoComboBox.FormattingEnabled = True
        Me.MagazzinoComboBox.Location = New System.Drawing.Point(78, 122)
        Me.MagazzinoComboBox.Name = "MagazzinoComboBox"
        Me.MagazzinoComboBox.Size = New System.Drawing.Size(245, 21)
        Me.MagazzinoComboBox.TabIndex = 27
        '
        'CausaleTextBox
        '
        Me.CausaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MagazzinoBindingSource, "Causale", True))
        Me.CausaleTextBox.Location = New System.Drawing.Point(77, 84)
        Me.CausaleTextBox.Name = "CausaleTextBox"
        Me.CausaleTextBox.Size = New System.Drawing.Size(509, 20)
        Me.CausaleTextBox.TabIndex = 20
        '
        'DataTextBox
        '
        Me.DataTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.DataTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MagazzinoBindingSource, "Data", True))
        Me.DataTextBox.Location = New System.Drawing.Point(77, 11)
        Me.DataTextBox.Name = "DataTextBox"
        Me.DataTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DataTextBox.TabIndex = 19
        '
        'MovimentoTextBox
        '
        Me.MovimentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MagazzinoBindingSource, "Movimento", True))
        Me.MovimentoTextBox.Location = New System.Drawing.Point(76, 46)
        Me.MovimentoTextBox.Name = "MovimentoTextBox"
        Me.MovimentoTextBox.Size = New System.Drawing.Size(122, 20)
        Me.MovimentoTextBox.TabIndex = 18
        '
        'DataDateTimePicker
        '
        Me.DataDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MagazzinoBindingSource, "Data", True))
        Me.DataDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DataDateTimePicker.Location = New System.Drawing.Point(77, 10)
        Me.DataDateTimePicker.Name = "DataDateTimePicker"
        Me.DataDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.DataDateTimePicker.TabIndex = 17
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FornitoreTextBox)
        Me.GroupBox1.Controls.Add(Me.FornitoreComboBox)
        Me.GroupBox1.Controls.Add(FornitoreLabel)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(ArticoloLabel)
        Me.GroupBox1.Controls.Add(Me.ArticoloTextBox)
        Me.GroupBox1.Controls.Add(Codice_articoloLabel)
        Me.GroupBox1.Controls.Add(Me.Codice_articoloTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 183)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(585, 116)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Articolo"
        '
        'FornitoreTextBox
        '
        Me.FornitoreTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.FornitoreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MagazzinoBindingSource, "Fornitore", True))
        Me.FornitoreTextBox.Location = New System.Drawing.Point(214, 84)
        Me.FornitoreTextBox.Name = "FornitoreTextBox"
        Me.FornitoreTextBox.ReadOnly = True
        Me.FornitoreTextBox.Size = New System.Drawing.Size(342, 20)
        Me.FornitoreTextBox.TabIndex = 25
        '
        'FornitoreComboBox
        '
        Me.FornitoreComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MagazzinoBindingSource, "Fornitore", True))
        Me.FornitoreComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FornitoreComboBox.Enabled = False
        Me.FornitoreComboBox.FormattingEnabled = True
        Me.FornitoreComboBox.Location = New System.Drawing.Point(214, 84)
        Me.FornitoreComboBox.Name = "FornitoreComboBox"
        Me.FornitoreComboBox.Size = New System.Drawing.Size(342, 21)
        Me.FornitoreComboBox.TabIndex = 24
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(24, 51)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Seleziona..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ArticoloTextBox
        '
        Me.ArticoloTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.ArticoloTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MagazzinoBindingSource, "Articolo", True))
        Me.ArticoloTextBox.Location = New System.Drawing.Point(214, 39)
        Me.ArticoloTextBox.Name = "ArticoloTextBox"
        Me.ArticoloTextBox.ReadOnly = True
        Me.ArticoloTextBox.Size = New System.Drawing.Size(342, 20)
        Me.ArticoloTextBox.TabIndex = 5
        '
        'Codice_articoloTextBox
        '
        Me.Codice_articoloTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.Codice_articoloTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MagazzinoBindingSource, "Codice articolo", True))
        Me.Codice_articoloTextBox.Location = New System.Drawing.Point(214, 13)
        Me.Codice_articoloTextBox.Name = "Codice_articoloTextBox"
        Me.Codice_articoloTextBox.ReadOnly = True
        Me.Codice_articoloTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Codice_articoloTextBox.TabIndex = 1
        '
        'CausaleComboBox
        '
        Me.CausaleComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CausaleComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CausaleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MagazzinoBindingSource, "Causale", True))
        Me.CausaleComboBox.FormattingEnabled = True
        Me.CausaleComboBox.Location = New System.Drawing.Point(77, 84)
        Me.CausaleComboBox.MaxLength = 255
        Me.CausaleComboBox.Name = "CausaleComboBox"
        Me.CausaleComboBox.Size = New System.Drawing.Size(509, 21)
        Me.CausaleComboBox.TabIndex = 14
        '
        'MovimentoComboBox
        '
        Me.MovimentoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MagazzinoBindingSource, "Movimento", True))
        Me.MovimentoComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MovimentoComboBox.FormattingEnabled = True
        Me.MovimentoComboBox.Items.AddRange(New Object() {"Carico", "Scarico"})
        Me.MovimentoComboBox.Location = New System.Drawing.Point(77, 46)
        Me.MovimentoComboBox.Name = "MovimentoComboBox"
        Me.MovimentoComboBox.Size = New System.Drawing.Size(121, 21)
        Me.MovimentoComboBox.TabIndex = 13
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(NoteLabel)
        Me.TabPage2.Controls.Add(Me.NoteTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(654, 383)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Annotazioni"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'NoteTextBox
        '
        Me.NoteTextBox.Location = New System.Drawing.Point(18, 31)
        Me.NoteTextBox.Multiline = True
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NoteTextBox.Size = New System.Drawing.Size(596, 330)
        Me.NoteTextBox.TabIndex = 20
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
        Me.TableAdapterManager.DocumentiTableAdapter = Nothing
        Me.TableAdapterManager.FornitoriTableAdapter = Nothing
        Me.TableAdapterManager.LavorazioniTableAdapter = Nothing
        Me.TableAdapterManager.ListiniTableAdapter = Nothing
        Me.TableAdapterManager.MagazziniTableAdapter = Nothing
        Me.TableAdapterManager.MagazzinoTableAdapter = Me.MagazzinoTableAdapter
        Me.TableAdapterManager.OperazioniCassaTableAdapter = Nothing
        Me.TableAdapterManager.PasswordTableAdapter = Nothing
        Me.TableAdapterManager.ScadenzarioTableAdapter = Nothing
        Me.TableAdapterManager.TabCausaliMagazzinoTableAdapter = Nothing
        Me.TableAdapterManager.TabellaIVATableAdapter = Nothing
        Me.TableAdapterManager.TariffeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VociBilancioTableAdapter = Nothing
        '
        'DataDataGridViewTextBoxColumn
        '
        Me.DataDataGridViewTextBoxColumn.DataPropertyName = "Data"
        Me.DataDataGridViewTextBoxColumn.FillWeight = 25.0!
        Me.DataDataGridViewTextBoxColumn.HeaderText = "Data"
        Me.DataDataGridViewTextBoxColumn.Name = "DataDataGridViewTextBoxColumn"
        Me.DataDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MovimentoDataGridViewTextBoxColumn
        '
        Me.MovimentoDataGridViewTextBoxColumn.DataPropertyName = "Movimento"
        Me.MovimentoDataGridViewTextBoxColumn.FillWeight = 20.0!
        Me.MovimentoDataGridViewTextBoxColumn.HeaderText = "Movimento"
        Me.MovimentoDataGridViewTextBoxColumn.Name = "MovimentoDataGridViewTextBoxColumn"
        Me.MovimentoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Codice articolo"
        Me.DataGridViewTextBoxColumn1.FillWeight = 20.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Codice"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Articolo
        '
        Me.Articolo.DataPropertyName = "Articolo"
        Me.Articolo.FillWeight = 50.0!
        Me.Articolo.HeaderText = "Articolo"
        Me.Articolo.Name = "Articolo"
        Me.Articolo.ReadOnly = True
        '
        'MagazzinoDataGridViewTextBoxColumn
        '
        Me.MagazzinoDataGridViewTextBoxColumn.DataPropertyName = "Magazzino"
        Me.MagazzinoDataGridViewTextBoxColumn.FillWeight = 30.0!
        Me.MagazzinoDataGridViewTextBoxColumn.HeaderText = "Magazzino"
        Me.MagazzinoDataGridViewTextBoxColumn.Name = "MagazzinoDataGridViewTextBoxColumn"
        Me.MagazzinoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CausaleDataGridViewTextBoxColumn
        '
        Me.CausaleDataGridViewTextBoxColumn.DataPropertyName = "Causale"
        Me.CausaleDataGridViewTextBoxColumn.FillWeight = 30.0!
        Me.CausaleDataGridViewTextBoxColumn.HeaderText = "Causale"
        Me.CausaleDataGridViewTextBoxColumn.Name = "CausaleDataGridViewTextBoxColumn"
        Me.CausaleDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Magazzino
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Magazzino"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Magazzino"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.ClientiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MagazzinoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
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
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BaseDataSet As WindowApplication1.BaseDataSet
    Friend WithEvents MagazzinoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MagazzinoTableAdapter As WindowApplication1.BaseDataSetTableAdapters.MagazzinoTableAdapter
    Friend WithEvents TableAdapterManager As WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CausaleComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MovimentoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ArticoloTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Codice_articoloTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MovimentoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CausaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FornitoreComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FornitoreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MagazzinoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MagazzinoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents QImpegnataLabel1 As System.Windows.Forms.Label
    Friend WithEvents BtnAdatta As System.Windows.Forms.ToolStripButton
    Friend WithEvents LblGiacenza As System.Windows.Forms.Label
    Friend WithEvents QuantitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClientiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MovimentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Articolo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MagazzinoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CausaleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
