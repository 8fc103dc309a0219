<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AArticoli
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
        Dim CodiceLabel As System.Windows.Forms.Label
        Dim Codice_a_barreLabel As System.Windows.Forms.Label
        Dim DescrizioneLabel As System.Windows.Forms.Label
        Dim Unita_di_misuraLabel As System.Windows.Forms.Label
        Dim ValoreLabel As System.Windows.Forms.Label
        Dim TipologiaLabel As System.Windows.Forms.Label
        Dim MarcaLabel As System.Windows.Forms.Label
        Dim Note As System.Windows.Forms.Label
        Dim Aliquota_IVALabel As System.Windows.Forms.Label
        Dim giacenza_minimaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AArticoli))
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CodiciABarreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnPersonalizza = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ElencoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchedaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.BtnSeleziona = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnFiltro = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnChiudi = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.AArticoliDataGridView = New System.Windows.Forms.DataGridView()
        Me.AArticoliBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet = New WindowApplication1.BaseDataSet()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.RepartoTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtReparto = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblPromo2 = New System.Windows.Forms.Label()
        Me.LblPromo1 = New System.Windows.Forms.Label()
        Me.Giacenza_minimaTextBox = New System.Windows.Forms.TextBox()
        Me.Aliquota_IVATextBox = New System.Windows.Forms.TextBox()
        Me.Aliquota_IVAComboBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MarcaTextBox = New System.Windows.Forms.TextBox()
        Me.TipologiaTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TxtMarca = New System.Windows.Forms.ComboBox()
        Me.TxtTipologia = New System.Windows.Forms.ComboBox()
        Me.CodiceTextBox = New System.Windows.Forms.TextBox()
        Me.Codice_a_barreTextBox = New System.Windows.Forms.TextBox()
        Me.DescrizioneTextBox = New System.Windows.Forms.TextBox()
        Me.Unita_di_misuraTextBox = New System.Windows.Forms.TextBox()
        Me.ValoreTextBox = New System.Windows.Forms.TextBox()
        Me.TxtUM = New System.Windows.Forms.ComboBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.NoteTextBox = New System.Windows.Forms.TextBox()
        Me.AArticoliTableAdapter = New WindowApplication1.BaseDataSetTableAdapters.AArticoliTableAdapter()
        Me.TableAdapterManager = New WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Codice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descrizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CodiceLabel = New System.Windows.Forms.Label()
        Codice_a_barreLabel = New System.Windows.Forms.Label()
        DescrizioneLabel = New System.Windows.Forms.Label()
        Unita_di_misuraLabel = New System.Windows.Forms.Label()
        ValoreLabel = New System.Windows.Forms.Label()
        TipologiaLabel = New System.Windows.Forms.Label()
        MarcaLabel = New System.Windows.Forms.Label()
        Note = New System.Windows.Forms.Label()
        Aliquota_IVALabel = New System.Windows.Forms.Label()
        giacenza_minimaLabel = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.AArticoliDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AArticoliBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CodiceLabel
        '
        CodiceLabel.AutoSize = True
        CodiceLabel.Location = New System.Drawing.Point(8, 20)
        CodiceLabel.Name = "CodiceLabel"
        CodiceLabel.Size = New System.Drawing.Size(43, 13)
        CodiceLabel.TabIndex = 2
        CodiceLabel.Text = "Codice:"
        '
        'Codice_a_barreLabel
        '
        Codice_a_barreLabel.AutoSize = True
        Codice_a_barreLabel.Location = New System.Drawing.Point(8, 46)
        Codice_a_barreLabel.Name = "Codice_a_barreLabel"
        Codice_a_barreLabel.Size = New System.Drawing.Size(79, 13)
        Codice_a_barreLabel.TabIndex = 4
        Codice_a_barreLabel.Text = "Codice a barre:"
        '
        'DescrizioneLabel
        '
        DescrizioneLabel.AutoSize = True
        DescrizioneLabel.Location = New System.Drawing.Point(8, 89)
        DescrizioneLabel.Name = "DescrizioneLabel"
        DescrizioneLabel.Size = New System.Drawing.Size(65, 13)
        DescrizioneLabel.TabIndex = 6
        DescrizioneLabel.Text = "Descrizione:"
        '
        'Unita_di_misuraLabel
        '
        Unita_di_misuraLabel.AutoSize = True
        Unita_di_misuraLabel.Location = New System.Drawing.Point(8, 229)
        Unita_di_misuraLabel.Name = "Unita_di_misuraLabel"
        Unita_di_misuraLabel.Size = New System.Drawing.Size(79, 13)
        Unita_di_misuraLabel.TabIndex = 10
        Unita_di_misuraLabel.Text = "Unità di misura:"
        '
        'ValoreLabel
        '
        ValoreLabel.AutoSize = True
        ValoreLabel.Location = New System.Drawing.Point(8, 453)
        ValoreLabel.Name = "ValoreLabel"
        ValoreLabel.Size = New System.Drawing.Size(117, 13)
        ValoreLabel.TabIndex = 24
        ValoreLabel.Text = "Prezzo base di vendita:"
        '
        'TipologiaLabel
        '
        TipologiaLabel.AutoSize = True
        TipologiaLabel.Location = New System.Drawing.Point(8, 115)
        TipologiaLabel.Name = "TipologiaLabel"
        TipologiaLabel.Size = New System.Drawing.Size(53, 13)
        TipologiaLabel.TabIndex = 26
        TipologiaLabel.Text = "Tipologia:"
        '
        'MarcaLabel
        '
        MarcaLabel.AutoSize = True
        MarcaLabel.Location = New System.Drawing.Point(8, 142)
        MarcaLabel.Name = "MarcaLabel"
        MarcaLabel.Size = New System.Drawing.Size(40, 13)
        MarcaLabel.TabIndex = 28
        MarcaLabel.Text = "Marca:"
        '
        'Note
        '
        Note.AutoSize = True
        Note.Location = New System.Drawing.Point(15, 15)
        Note.Name = "NoteLabel"
        Note.Size = New System.Drawing.Size(33, 13)
        Note.TabIndex = 0
        Note.Text = "Note:"
        '
        'Aliquota_IVALabel
        '
        Aliquota_IVALabel.AutoSize = True
        Aliquota_IVALabel.Location = New System.Drawing.Point(8, 497)
        Aliquota_IVALabel.Name = "Aliquota_IVALabel"
        Aliquota_IVALabel.Size = New System.Drawing.Size(68, 13)
        Aliquota_IVALabel.TabIndex = 52
        Aliquota_IVALabel.Text = "Aliquota IVA:"
        '
        'giacenza_minimaLabel
        '
        giacenza_minimaLabel.AutoSize = True
        giacenza_minimaLabel.Location = New System.Drawing.Point(8, 536)
        giacenza_minimaLabel.Name = "Giacenza_minimaLabel"
        giacenza_minimaLabel.Size = New System.Drawing.Size(76, 13)
        giacenza_minimaLabel.TabIndex = 57
        giacenza_minimaLabel.Text = "Scorta minima:"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNuovo, Me.BtnModifica, Me.ToolStripSeparator3, Me.BtnSalva, Me.BtnAnnulla, Me.ToolStripSeparator4, Me.BtnElimina, Me.ToolStripSeparator1, Me.BtnCerca, Me.ToolStripSeparator2, Me.BtnStampa, Me.BtnPersonalizza})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(130, 568)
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
        Me.BtnStampa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ElencoToolStripMenuItem2, Me.SchedaToolStripMenuItem1, Me.ToolStripMenuItem1, Me.CodiciABarreToolStripMenuItem})
        Me.BtnStampa.Image = CType(resources.GetObject("BtnStampa.Image"), System.Drawing.Image)
        Me.BtnStampa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnStampa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnStampa.Name = "BtnStampa"
        Me.BtnStampa.Size = New System.Drawing.Size(127, 44)
        Me.BtnStampa.Text = "Stampa"
        '
        'ElencoToolStripMenuItem2
        '
        Me.ElencoToolStripMenuItem2.Name = "ElencoToolStripMenuItem2"
        Me.ElencoToolStripMenuItem2.Size = New System.Drawing.Size(147, 22)
        Me.ElencoToolStripMenuItem2.Text = "Elenco"
        '
        'SchedaToolStripMenuItem1
        '
        Me.SchedaToolStripMenuItem1.Name = "SchedaToolStripMenuItem1"
        Me.SchedaToolStripMenuItem1.Size = New System.Drawing.Size(147, 22)
        Me.SchedaToolStripMenuItem1.Text = "Scheda"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(144, 6)
        '
        'CodiciABarreToolStripMenuItem
        '
        Me.CodiciABarreToolStripMenuItem.Name = "CodiciABarreToolStripMenuItem"
        Me.CodiciABarreToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.CodiciABarreToolStripMenuItem.Text = "Codici a barre"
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
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnSeleziona, Me.ToolStripSeparator7, Me.BtnFiltro, Me.ToolStripSeparator5, Me.BtnChiudi})
        Me.ToolStrip2.Location = New System.Drawing.Point(130, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(130, 568)
        Me.ToolStrip2.TabIndex = 36
        Me.ToolStrip2.Text = "Azioni"
        Me.ToolStrip2.Visible = False
        '
        'BtnSeleziona
        '
        Me.BtnSeleziona.Image = CType(resources.GetObject("BtnSeleziona.Image"), System.Drawing.Image)
        Me.BtnSeleziona.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnSeleziona.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnSeleziona.Name = "BtnSeleziona"
        Me.BtnSeleziona.Size = New System.Drawing.Size(127, 44)
        Me.BtnSeleziona.Text = "Seleziona"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(127, 6)
        '
        'BtnFiltro
        '
        Me.BtnFiltro.Image = CType(resources.GetObject("BtnFiltro.Image"), System.Drawing.Image)
        Me.BtnFiltro.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnFiltro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnFiltro.Name = "BtnFiltro"
        Me.BtnFiltro.Size = New System.Drawing.Size(127, 44)
        Me.BtnFiltro.Text = "Filtro di ricerca"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(127, 6)
        '
        'BtnChiudi
        '
        Me.BtnChiudi.Image = CType(resources.GetObject("BtnChiudi.Image"), System.Drawing.Image)
        Me.BtnChiudi.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnChiudi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnChiudi.Name = "BtnChiudi"
        Me.BtnChiudi.Size = New System.Drawing.Size(127, 43)
        Me.BtnChiudi.Text = "Chiudi"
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.AArticoliDataGridView)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(664, 568)
        Me.SplitContainer1.SplitterDistance = 153
        Me.SplitContainer1.TabIndex = 37
        Me.SplitContainer1.TabStop = False
        '
        'AArticoliDataGridView
        '
        Me.AArticoliDataGridView.AllowUserToAddRows = False
        Me.AArticoliDataGridView.AllowUserToDeleteRows = False
        Me.AArticoliDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AArticoliDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.AArticoliDataGridView.AutoGenerateColumns = False
        Me.AArticoliDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.AArticoliDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.AArticoliDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AArticoliDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.AArticoliDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Codice, Me.DataGridViewTextBoxColumn1, Me.Descrizione})
        Me.AArticoliDataGridView.DataSource = Me.AArticoliBindingSource
        Me.AArticoliDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AArticoliDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.AArticoliDataGridView.Name = "AArticoliDataGridView"
        Me.AArticoliDataGridView.ReadOnly = True
        Me.AArticoliDataGridView.RowHeadersVisible = False
        Me.AArticoliDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AArticoliDataGridView.Size = New System.Drawing.Size(664, 153)
        Me.AArticoliDataGridView.TabIndex = 32
        Me.AArticoliDataGridView.TabStop = False
        '
        'AArticoliBindingSource
        '
        Me.AArticoliBindingSource.DataMember = "AArticoli"
        Me.AArticoliBindingSource.DataSource = Me.BaseDataSet
        '
        'BaseDataSet
        '
        Me.BaseDataSet.DataSetName = "BaseDataSet"
        Me.BaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(664, 411)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.RepartoTextBox)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.TxtReparto)
        Me.TabPage1.Controls.Add(giacenza_minimaLabel)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Giacenza_minimaTextBox)
        Me.TabPage1.Controls.Add(Me.Aliquota_IVATextBox)
        Me.TabPage1.Controls.Add(Aliquota_IVALabel)
        Me.TabPage1.Controls.Add(Me.Aliquota_IVAComboBox)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.MarcaTextBox)
        Me.TabPage1.Controls.Add(Me.TipologiaTextBox)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.TxtMarca)
        Me.TabPage1.Controls.Add(Me.TxtTipologia)
        Me.TabPage1.Controls.Add(CodiceLabel)
        Me.TabPage1.Controls.Add(Me.CodiceTextBox)
        Me.TabPage1.Controls.Add(Codice_a_barreLabel)
        Me.TabPage1.Controls.Add(Me.Codice_a_barreTextBox)
        Me.TabPage1.Controls.Add(DescrizioneLabel)
        Me.TabPage1.Controls.Add(Me.DescrizioneTextBox)
        Me.TabPage1.Controls.Add(Unita_di_misuraLabel)
        Me.TabPage1.Controls.Add(Me.Unita_di_misuraTextBox)
        Me.TabPage1.Controls.Add(ValoreLabel)
        Me.TabPage1.Controls.Add(Me.ValoreTextBox)
        Me.TabPage1.Controls.Add(TipologiaLabel)
        Me.TabPage1.Controls.Add(MarcaLabel)
        Me.TabPage1.Controls.Add(Me.TxtUM)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(656, 385)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dettagli"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'RepartoTextBox
        '
        Me.RepartoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Reparto", True))
        Me.RepartoTextBox.Location = New System.Drawing.Point(122, 181)
        Me.RepartoTextBox.Name = "RepartoTextBox"
        Me.RepartoTextBox.Size = New System.Drawing.Size(188, 20)
        Me.RepartoTextBox.TabIndex = 61
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 183)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "Gruppo:"
        '
        'TxtReparto
        '
        Me.TxtReparto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Reparto", True))
        Me.TxtReparto.FormattingEnabled = True
        Me.TxtReparto.Location = New System.Drawing.Point(122, 180)
        Me.TxtReparto.Name = "TxtReparto"
        Me.TxtReparto.Size = New System.Drawing.Size(188, 21)
        Me.TxtReparto.TabIndex = 59
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.Location = New System.Drawing.Point(388, 493)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 23)
        Me.Button1.TabIndex = 56
        Me.Button1.Text = "Aliquote IVA..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.LblPromo2)
        Me.GroupBox2.Controls.Add(Me.LblPromo1)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 568)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 92)
        Me.GroupBox2.TabIndex = 49
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Prodotto in promozione"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Prezzo IVA inclusa:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Prezzo IVA esclusa:"
        '
        'LblPromo2
        '
        Me.LblPromo2.AutoSize = True
        Me.LblPromo2.Location = New System.Drawing.Point(146, 60)
        Me.LblPromo2.Name = "LblPromo2"
        Me.LblPromo2.Size = New System.Drawing.Size(39, 13)
        Me.LblPromo2.TabIndex = 1
        Me.LblPromo2.Text = "Label2"
        Me.LblPromo2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblPromo1
        '
        Me.LblPromo1.AutoSize = True
        Me.LblPromo1.Location = New System.Drawing.Point(146, 29)
        Me.LblPromo1.Name = "LblPromo1"
        Me.LblPromo1.Size = New System.Drawing.Size(39, 13)
        Me.LblPromo1.TabIndex = 0
        Me.LblPromo1.Text = "Label2"
        Me.LblPromo1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Giacenza_minimaTextBox
        '
        Me.Giacenza_minimaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Giacenza minima", True))
        Me.Giacenza_minimaTextBox.Location = New System.Drawing.Point(131, 533)
        Me.Giacenza_minimaTextBox.Name = "Giacenza_minimaTextBox"
        Me.Giacenza_minimaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Giacenza_minimaTextBox.TabIndex = 58
        Me.Giacenza_minimaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Aliquota_IVATextBox
        '
        Me.Aliquota_IVATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Aliquota IVA", True))
        Me.Aliquota_IVATextBox.Location = New System.Drawing.Point(131, 495)
        Me.Aliquota_IVATextBox.Name = "Aliquota_IVATextBox"
        Me.Aliquota_IVATextBox.Size = New System.Drawing.Size(251, 20)
        Me.Aliquota_IVATextBox.TabIndex = 55
        '
        'Aliquota_IVAComboBox
        '
        Me.Aliquota_IVAComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Aliquota IVA", True))
        Me.Aliquota_IVAComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Aliquota_IVAComboBox.FormattingEnabled = True
        Me.Aliquota_IVAComboBox.Location = New System.Drawing.Point(131, 494)
        Me.Aliquota_IVAComboBox.Name = "Aliquota_IVAComboBox"
        Me.Aliquota_IVAComboBox.Size = New System.Drawing.Size(251, 21)
        Me.Aliquota_IVAComboBox.TabIndex = 53
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ListView2)
        Me.GroupBox4.Controls.Add(Me.Button5)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Location = New System.Drawing.Point(11, 264)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(565, 163)
        Me.GroupBox4.TabIndex = 52
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Fornitori e prezzi di acquisto"
        '
        'ListView2
        '
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.ListView2.FullRowSelect = True
        Me.ListView2.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView2.Location = New System.Drawing.Point(9, 19)
        Me.ListView2.MultiSelect = False
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(544, 102)
        Me.ListView2.TabIndex = 37
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Codice"
        Me.ColumnHeader4.Width = 56
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Ragione sociale"
        Me.ColumnHeader5.Width = 320
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Prezzo"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader6.Width = 104
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(91, 127)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 36
        Me.Button5.Text = "Modifica"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(172, 127)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 35
        Me.Button4.Text = "Elimina"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(10, 127)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 34
        Me.Button3.Text = "Aggiungi..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.Location = New System.Drawing.Point(241, 448)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(156, 23)
        Me.Button2.TabIndex = 51
        Me.Button2.Text = "Aiutami a calcolare il prezzo..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'MarcaTextBox
        '
        Me.MarcaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Marca", True))
        Me.MarcaTextBox.Location = New System.Drawing.Point(122, 139)
        Me.MarcaTextBox.MaxLength = 255
        Me.MarcaTextBox.Name = "MarcaTextBox"
        Me.MarcaTextBox.Size = New System.Drawing.Size(153, 20)
        Me.MarcaTextBox.TabIndex = 4
        '
        'TipologiaTextBox
        '
        Me.TipologiaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Tipologia", True))
        Me.TipologiaTextBox.Location = New System.Drawing.Point(122, 112)
        Me.TipologiaTextBox.MaxLength = 255
        Me.TipologiaTextBox.Name = "TipologiaTextBox"
        Me.TipologiaTextBox.Size = New System.Drawing.Size(247, 20)
        Me.TipologiaTextBox.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ListView1)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 569)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(607, 142)
        Me.GroupBox1.TabIndex = 43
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
        Me.ColumnHeader1.Text = "Listino"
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
        'TxtMarca
        '
        Me.TxtMarca.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TxtMarca.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TxtMarca.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Marca", True))
        Me.TxtMarca.FormattingEnabled = True
        Me.TxtMarca.Location = New System.Drawing.Point(122, 139)
        Me.TxtMarca.MaxLength = 50
        Me.TxtMarca.Name = "TxtMarca"
        Me.TxtMarca.Size = New System.Drawing.Size(153, 21)
        Me.TxtMarca.TabIndex = 4
        '
        'TxtTipologia
        '
        Me.TxtTipologia.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TxtTipologia.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TxtTipologia.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Tipologia", True))
        Me.TxtTipologia.FormattingEnabled = True
        Me.TxtTipologia.Location = New System.Drawing.Point(122, 112)
        Me.TxtTipologia.MaxLength = 50
        Me.TxtTipologia.Name = "TxtTipologia"
        Me.TxtTipologia.Size = New System.Drawing.Size(247, 21)
        Me.TxtTipologia.Sorted = True
        Me.TxtTipologia.TabIndex = 3
        '
        'CodiceTextBox
        '
        Me.CodiceTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.CodiceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Codice", True))
        Me.CodiceTextBox.Location = New System.Drawing.Point(122, 17)
        Me.CodiceTextBox.MaxLength = 50
        Me.CodiceTextBox.Name = "CodiceTextBox"
        Me.CodiceTextBox.ReadOnly = True
        Me.CodiceTextBox.Size = New System.Drawing.Size(104, 20)
        Me.CodiceTextBox.TabIndex = 0
        '
        'Codice_a_barreTextBox
        '
        Me.Codice_a_barreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Codice a barre", True))
        Me.Codice_a_barreTextBox.Location = New System.Drawing.Point(122, 43)
        Me.Codice_a_barreTextBox.MaxLength = 50
        Me.Codice_a_barreTextBox.Name = "Codice_a_barreTextBox"
        Me.Codice_a_barreTextBox.Size = New System.Drawing.Size(139, 20)
        Me.Codice_a_barreTextBox.TabIndex = 1
        '
        'DescrizioneTextBox
        '
        Me.DescrizioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Descrizione", True))
        Me.DescrizioneTextBox.Location = New System.Drawing.Point(122, 86)
        Me.DescrizioneTextBox.MaxLength = 255
        Me.DescrizioneTextBox.Name = "DescrizioneTextBox"
        Me.DescrizioneTextBox.Size = New System.Drawing.Size(467, 20)
        Me.DescrizioneTextBox.TabIndex = 2
        '
        'Unita_di_misuraTextBox
        '
        Me.Unita_di_misuraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Unita di misura", True))
        Me.Unita_di_misuraTextBox.Location = New System.Drawing.Point(122, 226)
        Me.Unita_di_misuraTextBox.MaxLength = 50
        Me.Unita_di_misuraTextBox.Name = "Unita_di_misuraTextBox"
        Me.Unita_di_misuraTextBox.Size = New System.Drawing.Size(104, 20)
        Me.Unita_di_misuraTextBox.TabIndex = 5
        '
        'ValoreTextBox
        '
        Me.ValoreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Valore", True))
        Me.ValoreTextBox.Location = New System.Drawing.Point(131, 450)
        Me.ValoreTextBox.MaxLength = 9
        Me.ValoreTextBox.Name = "ValoreTextBox"
        Me.ValoreTextBox.Size = New System.Drawing.Size(104, 20)
        Me.ValoreTextBox.TabIndex = 12
        Me.ValoreTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtUM
        '
        Me.TxtUM.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Unita di misura", True))
        Me.TxtUM.FormattingEnabled = True
        Me.TxtUM.Location = New System.Drawing.Point(122, 226)
        Me.TxtUM.MaxLength = 50
        Me.TxtUM.Name = "TxtUM"
        Me.TxtUM.Size = New System.Drawing.Size(104, 21)
        Me.TxtUM.TabIndex = 57
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(656, 385)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Immagini"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.ListView3)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.Button8)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 17)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(650, 360)
        Me.GroupBox3.TabIndex = 53
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Elenco immagini"
        '
        'ListView3
        '
        Me.ListView3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7})
        Me.ListView3.FullRowSelect = True
        Me.ListView3.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView3.HideSelection = False
        Me.ListView3.Location = New System.Drawing.Point(9, 19)
        Me.ListView3.MultiSelect = False
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(380, 303)
        Me.ListView3.TabIndex = 37
        Me.ListView3.UseCompatibleStateImageBehavior = False
        Me.ListView3.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Percorso"
        Me.ColumnHeader7.Width = 369
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(395, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(249, 333)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button7.Location = New System.Drawing.Point(90, 328)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 35
        Me.Button7.Text = "Elimina"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button8.Location = New System.Drawing.Point(9, 328)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 34
        Me.Button8.Text = "Aggiungi..."
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Note)
        Me.TabPage2.Controls.Add(Me.NoteTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(656, 385)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Annotazioni"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'NoteTextBox
        '
        Me.NoteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Note", True))
        Me.NoteTextBox.Location = New System.Drawing.Point(18, 31)
        Me.NoteTextBox.Multiline = True
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NoteTextBox.Size = New System.Drawing.Size(596, 330)
        Me.NoteTextBox.TabIndex = 20
        '
        'AArticoliTableAdapter
        '
        Me.AArticoliTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AArticoliTableAdapter = Me.AArticoliTableAdapter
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
        Me.TableAdapterManager.MagazzinoTableAdapter = Nothing
        Me.TableAdapterManager.OperazioniCassaTableAdapter = Nothing
        Me.TableAdapterManager.PasswordTableAdapter = Nothing
        Me.TableAdapterManager.ScadenzarioTableAdapter = Nothing
        Me.TableAdapterManager.TabCausaliMagazzinoTableAdapter = Nothing
        Me.TableAdapterManager.TabellaIVATableAdapter = Nothing
        Me.TableAdapterManager.TariffeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VociBilancioTableAdapter = Nothing
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "File di immagine|*.bmp;*.jpg;*.png;*.gif"
        '
        'Codice
        '
        Me.Codice.DataPropertyName = "Codice"
        Me.Codice.FillWeight = 15.0!
        Me.Codice.HeaderText = "Codice"
        Me.Codice.Name = "Codice"
        Me.Codice.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Codice a barre"
        Me.DataGridViewTextBoxColumn1.FillWeight = 25.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Codice a barre"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Descrizione
        '
        Me.Descrizione.DataPropertyName = "Descrizione"
        Me.Descrizione.HeaderText = "Descrizione"
        Me.Descrizione.Name = "Descrizione"
        Me.Descrizione.ReadOnly = True
        '
        'AArticoli
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 568)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "AArticoli"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anagrafica articoli"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.AArticoliDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AArticoliBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents BaseDataSet As WindowApplication1.BaseDataSet
    Friend WithEvents AArticoliBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AArticoliTableAdapter As WindowApplication1.BaseDataSetTableAdapters.AArticoliTableAdapter
    Friend WithEvents TableAdapterManager As WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnSeleziona As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnChiudi As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnFiltro As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents AArticoliDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents MarcaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TipologiaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtMarca As System.Windows.Forms.ComboBox
    Friend WithEvents TxtTipologia As System.Windows.Forms.ComboBox
    Friend WithEvents CodiceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Codice_a_barreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescrizioneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unita_di_misuraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValoreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LblPromo2 As System.Windows.Forms.Label
    Friend WithEvents LblPromo1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Aliquota_IVAComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Aliquota_IVATextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CodiciABarreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TxtUM As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Giacenza_minimaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TxtReparto As System.Windows.Forms.ComboBox
    Friend WithEvents RepartoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Codice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descrizione As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
