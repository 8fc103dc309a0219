<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Soci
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
    'Non modificarla all'interno dell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CodiceLabel As System.Windows.Forms.Label
        Dim IndirizzoLabel As System.Windows.Forms.Label
        Dim CAPLabel As System.Windows.Forms.Label
        Dim CittaLabel As System.Windows.Forms.Label
        Dim ProvinciaLabel As System.Windows.Forms.Label
        Dim NazioneLabel As System.Windows.Forms.Label
        Dim TelefonoLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim CellulareLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim NomeLabel As System.Windows.Forms.Label
        Dim CognomeLabel As System.Windows.Forms.Label
        Dim WebLabel As System.Windows.Forms.Label
        Dim Codice_fiscaleLabel As System.Windows.Forms.Label
        Dim Data_di_nascitaLabel As System.Windows.Forms.Label
        Dim Luogo_di_nascitaLabel As System.Windows.Forms.Label
        Dim FotoLabel As System.Windows.Forms.Label
        Dim NoteLabel As System.Windows.Forms.Label
        Dim CategoriaLabel As System.Windows.Forms.Label
        Dim Iscritto_dalLabel As System.Windows.Forms.Label
        Dim Ultimo_rinnovoLabel As System.Windows.Forms.Label
        Dim QuotaLabel As System.Windows.Forms.Label
        Dim Fino_alLabel As System.Windows.Forms.Label
        Dim Tipo_abbonamentoLabel As System.Windows.Forms.Label
        Dim Tipo_socioLabel As System.Windows.Forms.Label
        Dim CaricaLabel As System.Windows.Forms.Label
        Dim CBarreLabel As Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Soci))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SociDataGridView = New System.Windows.Forms.DataGridView()
        Me.Codice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CognomeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SociBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet = New WindowApplication1.BaseDataSet()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CaricaComboBox = New System.Windows.Forms.ComboBox()
        Me.Tipo_socioComboBox = New System.Windows.Forms.ComboBox()
        Me.CaricaTextBox = New System.Windows.Forms.TextBox()
        Me.Tipo_socioTextBox = New System.Windows.Forms.TextBox()
        Me.Data_di_nascitaTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FotoTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Luogo_di_nascitaTextBox = New System.Windows.Forms.TextBox()
        Me.Data_di_nascitaDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.AutDatiPersCheckBox = New System.Windows.Forms.CheckBox()
        Me.Codice_fiscaleTextBox = New System.Windows.Forms.TextBox()
        Me.WebTextBox = New System.Windows.Forms.TextBox()
        Me.CognomeTextBox = New System.Windows.Forms.TextBox()
        Me.NomeTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.CellulareTextBox = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.TelefonoTextBox = New System.Windows.Forms.TextBox()
        Me.NazioneTextBox = New System.Windows.Forms.TextBox()
        Me.ProvinciaTextBox = New System.Windows.Forms.TextBox()
        Me.CittaTextBox = New System.Windows.Forms.TextBox()
        Me.CAPTextBox = New System.Windows.Forms.TextBox()
        Me.IndirizzoTextBox = New System.Windows.Forms.TextBox()
        Me.CodiceTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.CBarreTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Fino_alTextBox = New System.Windows.Forms.TextBox()
        Me.Ultimo_rinnovoTextBox = New System.Windows.Forms.TextBox()
        Me.Iscritto_dalTextBox = New System.Windows.Forms.TextBox()
        Me.CategoriaComboBox = New System.Windows.Forms.ComboBox()
        Me.Tipo_abbonamentoComboBox = New System.Windows.Forms.ComboBox()
        Me.TesseratoCheckBox = New System.Windows.Forms.CheckBox()
        Me.SospesoCheckBox = New System.Windows.Forms.CheckBox()
        Me.Tipo_abbonamentoTextBox = New System.Windows.Forms.TextBox()
        Me.QuotaTextBox = New System.Windows.Forms.TextBox()
        Me.Fino_alDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Ultimo_rinnovoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Iscritto_dalDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.CategoriaTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.NoteTextBox = New System.Windows.Forms.TextBox()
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
        Me.TesseraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnPersonalizza = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ElencoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchedaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TesseraToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.BtnSeleziona = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnFiltro = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnChiudi = New System.Windows.Forms.ToolStripButton()
        Me.SociTableAdapter = New WindowApplication1.BaseDataSetTableAdapters.SociTableAdapter()
        Me.TableAdapterManager = New WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager()
        NoteLabel = New System.Windows.Forms.Label()
        CodiceLabel = New System.Windows.Forms.Label()
        IndirizzoLabel = New System.Windows.Forms.Label()
        CAPLabel = New System.Windows.Forms.Label()
        CittaLabel = New System.Windows.Forms.Label()
        ProvinciaLabel = New System.Windows.Forms.Label()
        NazioneLabel = New System.Windows.Forms.Label()
        TelefonoLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        CellulareLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        NomeLabel = New System.Windows.Forms.Label()
        CognomeLabel = New System.Windows.Forms.Label()
        WebLabel = New System.Windows.Forms.Label()
        Codice_fiscaleLabel = New System.Windows.Forms.Label()
        Data_di_nascitaLabel = New System.Windows.Forms.Label()
        Luogo_di_nascitaLabel = New System.Windows.Forms.Label()
        FotoLabel = New System.Windows.Forms.Label()
        CategoriaLabel = New System.Windows.Forms.Label()
        Iscritto_dalLabel = New System.Windows.Forms.Label()
        Ultimo_rinnovoLabel = New System.Windows.Forms.Label()
        Fino_alLabel = New System.Windows.Forms.Label()
        QuotaLabel = New System.Windows.Forms.Label()
        Tipo_abbonamentoLabel = New System.Windows.Forms.Label()
        Tipo_socioLabel = New System.Windows.Forms.Label()
        CaricaLabel = New System.Windows.Forms.Label()
        CBarreLabel = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SociDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SociBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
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
        CodiceLabel.Location = New System.Drawing.Point(6, 11)
        CodiceLabel.Name = "CodiceLabel"
        CodiceLabel.Size = New System.Drawing.Size(43, 13)
        CodiceLabel.TabIndex = 0
        CodiceLabel.Text = "Codice:"
        '
        'IndirizzoLabel
        '
        IndirizzoLabel.AutoSize = True
        IndirizzoLabel.Location = New System.Drawing.Point(6, 117)
        IndirizzoLabel.Name = "IndirizzoLabel"
        IndirizzoLabel.Size = New System.Drawing.Size(48, 13)
        IndirizzoLabel.TabIndex = 2
        IndirizzoLabel.Text = "Indirizzo:"
        '
        'CAPLabel
        '
        CAPLabel.AutoSize = True
        CAPLabel.Location = New System.Drawing.Point(6, 143)
        CAPLabel.Name = "CAPLabel"
        CAPLabel.Size = New System.Drawing.Size(31, 13)
        CAPLabel.TabIndex = 4
        CAPLabel.Text = "CAP:"
        '
        'CittaLabel
        '
        CittaLabel.AutoSize = True
        CittaLabel.Location = New System.Drawing.Point(190, 143)
        CittaLabel.Name = "CittaLabel"
        CittaLabel.Size = New System.Drawing.Size(31, 13)
        CittaLabel.TabIndex = 6
        CittaLabel.Text = "Citta:"
        AddHandler CittaLabel.Click, AddressOf Me.CittaLabel_Click
        '
        'ProvinciaLabel
        '
        ProvinciaLabel.AutoSize = True
        ProvinciaLabel.Location = New System.Drawing.Point(6, 169)
        ProvinciaLabel.Name = "ProvinciaLabel"
        ProvinciaLabel.Size = New System.Drawing.Size(54, 13)
        ProvinciaLabel.TabIndex = 8
        ProvinciaLabel.Text = "Provincia:"
        '
        'NazioneLabel
        '
        NazioneLabel.AutoSize = True
        NazioneLabel.Location = New System.Drawing.Point(190, 169)
        NazioneLabel.Name = "NazioneLabel"
        NazioneLabel.Size = New System.Drawing.Size(49, 13)
        NazioneLabel.TabIndex = 10
        NazioneLabel.Text = "Nazione:"
        '
        'TelefonoLabel
        '
        TelefonoLabel.AutoSize = True
        TelefonoLabel.Location = New System.Drawing.Point(6, 308)
        TelefonoLabel.Name = "TelefonoLabel"
        TelefonoLabel.Size = New System.Drawing.Size(52, 13)
        TelefonoLabel.TabIndex = 12
        TelefonoLabel.Text = "Telefono:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(6, 412)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(27, 13)
        FaxLabel.TabIndex = 14
        FaxLabel.Text = "Fax:"
        '
        'CellulareLabel
        '
        CellulareLabel.AutoSize = True
        CellulareLabel.Location = New System.Drawing.Point(6, 334)
        CellulareLabel.Name = "CellulareLabel"
        CellulareLabel.Size = New System.Drawing.Size(50, 13)
        CellulareLabel.TabIndex = 16
        CellulareLabel.Text = "Cellulare:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(6, 360)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 18
        EmailLabel.Text = "Email:"
        '
        'NomeLabel
        '
        NomeLabel.AutoSize = True
        NomeLabel.Location = New System.Drawing.Point(6, 51)
        NomeLabel.Name = "NomeLabel"
        NomeLabel.Size = New System.Drawing.Size(38, 13)
        NomeLabel.TabIndex = 20
        NomeLabel.Text = "Nome:"
        '
        'CognomeLabel
        '
        CognomeLabel.AutoSize = True
        CognomeLabel.Location = New System.Drawing.Point(6, 77)
        CognomeLabel.Name = "CognomeLabel"
        CognomeLabel.Size = New System.Drawing.Size(55, 13)
        CognomeLabel.TabIndex = 22
        CognomeLabel.Text = "Cognome:"
        '
        'WebLabel
        '
        WebLabel.AutoSize = True
        WebLabel.Location = New System.Drawing.Point(6, 386)
        WebLabel.Name = "WebLabel"
        WebLabel.Size = New System.Drawing.Size(33, 13)
        WebLabel.TabIndex = 24
        WebLabel.Text = "Web:"
        '
        'Codice_fiscaleLabel
        '
        Codice_fiscaleLabel.AutoSize = True
        Codice_fiscaleLabel.Location = New System.Drawing.Point(4, 213)
        Codice_fiscaleLabel.Name = "Codice_fiscaleLabel"
        Codice_fiscaleLabel.Size = New System.Drawing.Size(76, 13)
        Codice_fiscaleLabel.TabIndex = 26
        Codice_fiscaleLabel.Text = "Codice fiscale:"
        '
        'Data_di_nascitaLabel
        '
        Data_di_nascitaLabel.AutoSize = True
        Data_di_nascitaLabel.Location = New System.Drawing.Point(4, 265)
        Data_di_nascitaLabel.Name = "Data_di_nascitaLabel"
        Data_di_nascitaLabel.Size = New System.Drawing.Size(81, 13)
        Data_di_nascitaLabel.TabIndex = 29
        Data_di_nascitaLabel.Text = "Data di nascita:"
        '
        'Luogo_di_nascitaLabel
        '
        Luogo_di_nascitaLabel.AutoSize = True
        Luogo_di_nascitaLabel.Location = New System.Drawing.Point(4, 239)
        Luogo_di_nascitaLabel.Name = "Luogo_di_nascitaLabel"
        Luogo_di_nascitaLabel.Size = New System.Drawing.Size(88, 13)
        Luogo_di_nascitaLabel.TabIndex = 31
        Luogo_di_nascitaLabel.Text = "Luogo di nascita:"
        '
        'FotoLabel
        '
        FotoLabel.AutoSize = True
        FotoLabel.Location = New System.Drawing.Point(5, 507)
        FotoLabel.Name = "FotoLabel"
        FotoLabel.Size = New System.Drawing.Size(31, 13)
        FotoLabel.TabIndex = 34
        FotoLabel.Text = "Foto:"
        '
        'CategoriaLabel
        '
        CategoriaLabel.AutoSize = True
        CategoriaLabel.Location = New System.Drawing.Point(6, 35)
        CategoriaLabel.Name = "CategoriaLabel"
        CategoriaLabel.Size = New System.Drawing.Size(55, 13)
        CategoriaLabel.TabIndex = 0
        CategoriaLabel.Text = "Categoria:"
        '
        'Iscritto_dalLabel
        '
        Iscritto_dalLabel.AutoSize = True
        Iscritto_dalLabel.Location = New System.Drawing.Point(6, 199)
        Iscritto_dalLabel.Name = "Iscritto_dalLabel"
        Iscritto_dalLabel.Size = New System.Drawing.Size(58, 13)
        Iscritto_dalLabel.TabIndex = 2
        Iscritto_dalLabel.Text = "Iscritto dal:"
        '
        'Ultimo_rinnovoLabel
        '
        Ultimo_rinnovoLabel.AutoSize = True
        Ultimo_rinnovoLabel.Location = New System.Drawing.Point(6, 249)
        Ultimo_rinnovoLabel.Name = "Ultimo_rinnovoLabel"
        Ultimo_rinnovoLabel.Size = New System.Drawing.Size(77, 13)
        Ultimo_rinnovoLabel.TabIndex = 4
        Ultimo_rinnovoLabel.Text = "Ultimo rinnovo:"
        '
        'Fino_alLabel
        '
        Fino_alLabel.AutoSize = True
        Fino_alLabel.Location = New System.Drawing.Point(6, 271)
        Fino_alLabel.Name = "Fino_alLabel"
        Fino_alLabel.Size = New System.Drawing.Size(41, 13)
        Fino_alLabel.TabIndex = 8
        Fino_alLabel.Text = "Fino al:"
        AddHandler Fino_alLabel.Click, AddressOf Me.Fino_alLabel_Click
        '
        'QuotaLabel
        '
        QuotaLabel.AutoSize = True
        QuotaLabel.Location = New System.Drawing.Point(6, 155)
        QuotaLabel.Name = "QuotaLabel"
        QuotaLabel.Size = New System.Drawing.Size(39, 13)
        QuotaLabel.TabIndex = 9
        QuotaLabel.Text = "Quota:"
        '
        'Tipo_abbonamentoLabel
        '
        Tipo_abbonamentoLabel.AutoSize = True
        Tipo_abbonamentoLabel.Location = New System.Drawing.Point(6, 9)
        Tipo_abbonamentoLabel.Name = "Tipo_abbonamentoLabel"
        Tipo_abbonamentoLabel.Size = New System.Drawing.Size(99, 13)
        Tipo_abbonamentoLabel.TabIndex = 10
        Tipo_abbonamentoLabel.Text = "Tipo abbonamento:"
        '
        'Tipo_socioLabel
        '
        Tipo_socioLabel.AutoSize = True
        Tipo_socioLabel.Location = New System.Drawing.Point(6, 455)
        Tipo_socioLabel.Name = "Tipo_socioLabel"
        Tipo_socioLabel.Size = New System.Drawing.Size(59, 13)
        Tipo_socioLabel.TabIndex = 38
        Tipo_socioLabel.Text = "Tipo socio:"
        '
        'CaricaLabel
        '
        CaricaLabel.AutoSize = True
        CaricaLabel.Location = New System.Drawing.Point(6, 481)
        CaricaLabel.Name = "CaricaLabel"
        CaricaLabel.Size = New System.Drawing.Size(40, 13)
        CaricaLabel.TabIndex = 40
        CaricaLabel.Text = "Carica:"
        '
        'CBarreLabel
        '
        CBarreLabel.AutoSize = True
        CBarreLabel.Location = New System.Drawing.Point(6, 114)
        CBarreLabel.Name = "CBarreLabel"
        CBarreLabel.Size = New System.Drawing.Size(79, 13)
        CBarreLabel.TabIndex = 46
        CBarreLabel.Text = "Codice a barre:"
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.SociDataGridView)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(687, 500)
        Me.SplitContainer1.SplitterDistance = 134
        Me.SplitContainer1.TabIndex = 39
        Me.SplitContainer1.TabStop = False
        '
        'SociDataGridView
        '
        Me.SociDataGridView.AllowUserToAddRows = False
        Me.SociDataGridView.AllowUserToDeleteRows = False
        Me.SociDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SociDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.SociDataGridView.AutoGenerateColumns = False
        Me.SociDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SociDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.SociDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SociDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.SociDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Codice, Me.NomeDataGridViewTextBoxColumn, Me.CognomeDataGridViewTextBoxColumn})
        Me.SociDataGridView.DataSource = Me.SociBindingSource
        Me.SociDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SociDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.SociDataGridView.Name = "SociDataGridView"
        Me.SociDataGridView.ReadOnly = True
        Me.SociDataGridView.RowHeadersVisible = False
        Me.SociDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SociDataGridView.Size = New System.Drawing.Size(687, 134)
        Me.SociDataGridView.TabIndex = 32
        Me.SociDataGridView.TabStop = False
        '
        'Codice
        '
        Me.Codice.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Codice.DataPropertyName = "Codice"
        Me.Codice.HeaderText = "Codice"
        Me.Codice.Name = "Codice"
        Me.Codice.ReadOnly = True
        Me.Codice.Width = 65
        '
        'NomeDataGridViewTextBoxColumn
        '
        Me.NomeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.NomeDataGridViewTextBoxColumn.DataPropertyName = "Nome"
        Me.NomeDataGridViewTextBoxColumn.HeaderText = "Nome"
        Me.NomeDataGridViewTextBoxColumn.Name = "NomeDataGridViewTextBoxColumn"
        Me.NomeDataGridViewTextBoxColumn.ReadOnly = True
        Me.NomeDataGridViewTextBoxColumn.Width = 60
        '
        'CognomeDataGridViewTextBoxColumn
        '
        Me.CognomeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CognomeDataGridViewTextBoxColumn.DataPropertyName = "Cognome"
        Me.CognomeDataGridViewTextBoxColumn.HeaderText = "Cognome"
        Me.CognomeDataGridViewTextBoxColumn.Name = "CognomeDataGridViewTextBoxColumn"
        Me.CognomeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SociBindingSource
        '
        Me.SociBindingSource.DataMember = "Soci"
        Me.SociBindingSource.DataSource = Me.BaseDataSet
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
        Me.TabControl1.Size = New System.Drawing.Size(687, 362)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.CaricaComboBox)
        Me.TabPage1.Controls.Add(Me.Tipo_socioComboBox)
        Me.TabPage1.Controls.Add(CaricaLabel)
        Me.TabPage1.Controls.Add(Me.CaricaTextBox)
        Me.TabPage1.Controls.Add(Tipo_socioLabel)
        Me.TabPage1.Controls.Add(Me.Tipo_socioTextBox)
        Me.TabPage1.Controls.Add(Me.Data_di_nascitaTextBox)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(FotoLabel)
        Me.TabPage1.Controls.Add(Me.FotoTextBox)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Luogo_di_nascitaLabel)
        Me.TabPage1.Controls.Add(Me.Luogo_di_nascitaTextBox)
        Me.TabPage1.Controls.Add(Data_di_nascitaLabel)
        Me.TabPage1.Controls.Add(Me.Data_di_nascitaDateTimePicker)
        Me.TabPage1.Controls.Add(Me.AutDatiPersCheckBox)
        Me.TabPage1.Controls.Add(Codice_fiscaleLabel)
        Me.TabPage1.Controls.Add(Me.Codice_fiscaleTextBox)
        Me.TabPage1.Controls.Add(WebLabel)
        Me.TabPage1.Controls.Add(Me.WebTextBox)
        Me.TabPage1.Controls.Add(CognomeLabel)
        Me.TabPage1.Controls.Add(Me.CognomeTextBox)
        Me.TabPage1.Controls.Add(NomeLabel)
        Me.TabPage1.Controls.Add(Me.NomeTextBox)
        Me.TabPage1.Controls.Add(EmailLabel)
        Me.TabPage1.Controls.Add(Me.EmailTextBox)
        Me.TabPage1.Controls.Add(CellulareLabel)
        Me.TabPage1.Controls.Add(Me.CellulareTextBox)
        Me.TabPage1.Controls.Add(FaxLabel)
        Me.TabPage1.Controls.Add(Me.FaxTextBox)
        Me.TabPage1.Controls.Add(TelefonoLabel)
        Me.TabPage1.Controls.Add(Me.TelefonoTextBox)
        Me.TabPage1.Controls.Add(NazioneLabel)
        Me.TabPage1.Controls.Add(Me.NazioneTextBox)
        Me.TabPage1.Controls.Add(ProvinciaLabel)
        Me.TabPage1.Controls.Add(Me.ProvinciaTextBox)
        Me.TabPage1.Controls.Add(CittaLabel)
        Me.TabPage1.Controls.Add(Me.CittaTextBox)
        Me.TabPage1.Controls.Add(CAPLabel)
        Me.TabPage1.Controls.Add(Me.CAPTextBox)
        Me.TabPage1.Controls.Add(IndirizzoLabel)
        Me.TabPage1.Controls.Add(Me.IndirizzoTextBox)
        Me.TabPage1.Controls.Add(CodiceLabel)
        Me.TabPage1.Controls.Add(Me.CodiceTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(679, 336)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dettagli"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'CaricaComboBox
        '
        Me.CaricaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Carica", True))
        Me.CaricaComboBox.FormattingEnabled = True
        Me.CaricaComboBox.Location = New System.Drawing.Point(95, 478)
        Me.CaricaComboBox.Name = "CaricaComboBox"
        Me.CaricaComboBox.Size = New System.Drawing.Size(237, 21)
        Me.CaricaComboBox.TabIndex = 19
        '
        'Tipo_socioComboBox
        '
        Me.Tipo_socioComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Tipo socio", True))
        Me.Tipo_socioComboBox.FormattingEnabled = True
        Me.Tipo_socioComboBox.Location = New System.Drawing.Point(95, 452)
        Me.Tipo_socioComboBox.Name = "Tipo_socioComboBox"
        Me.Tipo_socioComboBox.Size = New System.Drawing.Size(258, 21)
        Me.Tipo_socioComboBox.TabIndex = 17
        '
        'CaricaTextBox
        '
        Me.CaricaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Carica", True))
        Me.CaricaTextBox.Location = New System.Drawing.Point(96, 478)
        Me.CaricaTextBox.Name = "CaricaTextBox"
        Me.CaricaTextBox.Size = New System.Drawing.Size(236, 20)
        Me.CaricaTextBox.TabIndex = 41
        Me.CaricaTextBox.Text = "20"
        '
        'Tipo_socioTextBox
        '
        Me.Tipo_socioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Tipo socio", True))
        Me.Tipo_socioTextBox.Location = New System.Drawing.Point(95, 452)
        Me.Tipo_socioTextBox.Name = "Tipo_socioTextBox"
        Me.Tipo_socioTextBox.Size = New System.Drawing.Size(258, 20)
        Me.Tipo_socioTextBox.TabIndex = 39
        Me.Tipo_socioTextBox.Text = "18"
        '
        'Data_di_nascitaTextBox
        '
        Me.Data_di_nascitaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Data di nascita", True))
        Me.Data_di_nascitaTextBox.Location = New System.Drawing.Point(98, 261)
        Me.Data_di_nascitaTextBox.Name = "Data_di_nascitaTextBox"
        Me.Data_di_nascitaTextBox.Size = New System.Drawing.Size(97, 20)
        Me.Data_di_nascitaTextBox.TabIndex = 11
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(459, 502)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 36
        Me.Button1.TabStop = False
        Me.Button1.Text = "Sfoglia..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FotoTextBox
        '
        Me.FotoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Foto", True))
        Me.FotoTextBox.Location = New System.Drawing.Point(96, 504)
        Me.FotoTextBox.Name = "FotoTextBox"
        Me.FotoTextBox.Size = New System.Drawing.Size(357, 20)
        Me.FotoTextBox.TabIndex = 21
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(353, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(91, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 34
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Luogo_di_nascitaTextBox
        '
        Me.Luogo_di_nascitaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Luogo di nascita", True))
        Me.Luogo_di_nascitaTextBox.Location = New System.Drawing.Point(98, 236)
        Me.Luogo_di_nascitaTextBox.Name = "Luogo_di_nascitaTextBox"
        Me.Luogo_di_nascitaTextBox.Size = New System.Drawing.Size(222, 20)
        Me.Luogo_di_nascitaTextBox.TabIndex = 9
        '
        'Data_di_nascitaDateTimePicker
        '
        Me.Data_di_nascitaDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Data_di_nascitaDateTimePicker.Location = New System.Drawing.Point(98, 261)
        Me.Data_di_nascitaDateTimePicker.Name = "Data_di_nascitaDateTimePicker"
        Me.Data_di_nascitaDateTimePicker.Size = New System.Drawing.Size(97, 20)
        Me.Data_di_nascitaDateTimePicker.TabIndex = 10
        '
        'AutDatiPersCheckBox
        '
        Me.AutDatiPersCheckBox.AutoSize = True
        Me.AutDatiPersCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SociBindingSource, "AutDatiPers", True))
        Me.AutDatiPersCheckBox.Location = New System.Drawing.Point(8, 538)
        Me.AutDatiPersCheckBox.Name = "AutDatiPersCheckBox"
        Me.AutDatiPersCheckBox.Size = New System.Drawing.Size(424, 17)
        Me.AutDatiPersCheckBox.TabIndex = 22
        Me.AutDatiPersCheckBox.Text = "Autorizza il trattamento dei dati personali ai sensi del D. Lgs n196 del 30 giugn" & _
    "o 2003"
        Me.AutDatiPersCheckBox.UseVisualStyleBackColor = True
        '
        'Codice_fiscaleTextBox
        '
        Me.Codice_fiscaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Codice fiscale", True))
        Me.Codice_fiscaleTextBox.Location = New System.Drawing.Point(98, 210)
        Me.Codice_fiscaleTextBox.Name = "Codice_fiscaleTextBox"
        Me.Codice_fiscaleTextBox.Size = New System.Drawing.Size(178, 20)
        Me.Codice_fiscaleTextBox.TabIndex = 8
        '
        'WebTextBox
        '
        Me.WebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Web", True))
        Me.WebTextBox.Location = New System.Drawing.Point(97, 383)
        Me.WebTextBox.Name = "WebTextBox"
        Me.WebTextBox.Size = New System.Drawing.Size(357, 20)
        Me.WebTextBox.TabIndex = 15
        '
        'CognomeTextBox
        '
        Me.CognomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Cognome", True))
        Me.CognomeTextBox.Location = New System.Drawing.Point(97, 74)
        Me.CognomeTextBox.Name = "CognomeTextBox"
        Me.CognomeTextBox.Size = New System.Drawing.Size(211, 20)
        Me.CognomeTextBox.TabIndex = 2
        '
        'NomeTextBox
        '
        Me.NomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Nome", True))
        Me.NomeTextBox.Location = New System.Drawing.Point(97, 48)
        Me.NomeTextBox.Name = "NomeTextBox"
        Me.NomeTextBox.Size = New System.Drawing.Size(211, 20)
        Me.NomeTextBox.TabIndex = 1
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(97, 357)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(285, 20)
        Me.EmailTextBox.TabIndex = 14
        '
        'CellulareTextBox
        '
        Me.CellulareTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Cellulare", True))
        Me.CellulareTextBox.Location = New System.Drawing.Point(97, 331)
        Me.CellulareTextBox.Name = "CellulareTextBox"
        Me.CellulareTextBox.Size = New System.Drawing.Size(211, 20)
        Me.CellulareTextBox.TabIndex = 13
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(97, 409)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(211, 20)
        Me.FaxTextBox.TabIndex = 16
        '
        'TelefonoTextBox
        '
        Me.TelefonoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Telefono", True))
        Me.TelefonoTextBox.Location = New System.Drawing.Point(97, 305)
        Me.TelefonoTextBox.Name = "TelefonoTextBox"
        Me.TelefonoTextBox.Size = New System.Drawing.Size(211, 20)
        Me.TelefonoTextBox.TabIndex = 12
        '
        'NazioneTextBox
        '
        Me.NazioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Nazione", True))
        Me.NazioneTextBox.Location = New System.Drawing.Point(245, 166)
        Me.NazioneTextBox.Name = "NazioneTextBox"
        Me.NazioneTextBox.Size = New System.Drawing.Size(199, 20)
        Me.NazioneTextBox.TabIndex = 7
        '
        'ProvinciaTextBox
        '
        Me.ProvinciaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Provincia", True))
        Me.ProvinciaTextBox.Location = New System.Drawing.Point(97, 166)
        Me.ProvinciaTextBox.Name = "ProvinciaTextBox"
        Me.ProvinciaTextBox.Size = New System.Drawing.Size(42, 20)
        Me.ProvinciaTextBox.TabIndex = 6
        '
        'CittaTextBox
        '
        Me.CittaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Citta", True))
        Me.CittaTextBox.Location = New System.Drawing.Point(245, 140)
        Me.CittaTextBox.Name = "CittaTextBox"
        Me.CittaTextBox.Size = New System.Drawing.Size(223, 20)
        Me.CittaTextBox.TabIndex = 5
        '
        'CAPTextBox
        '
        Me.CAPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "CAP", True))
        Me.CAPTextBox.Location = New System.Drawing.Point(97, 140)
        Me.CAPTextBox.Name = "CAPTextBox"
        Me.CAPTextBox.Size = New System.Drawing.Size(66, 20)
        Me.CAPTextBox.TabIndex = 4
        '
        'IndirizzoTextBox
        '
        Me.IndirizzoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Indirizzo", True))
        Me.IndirizzoTextBox.Location = New System.Drawing.Point(97, 114)
        Me.IndirizzoTextBox.Name = "IndirizzoTextBox"
        Me.IndirizzoTextBox.Size = New System.Drawing.Size(408, 20)
        Me.IndirizzoTextBox.TabIndex = 3
        '
        'CodiceTextBox
        '
        Me.CodiceTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.CodiceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Codice", True))
        Me.CodiceTextBox.Location = New System.Drawing.Point(97, 8)
        Me.CodiceTextBox.Name = "CodiceTextBox"
        Me.CodiceTextBox.Size = New System.Drawing.Size(88, 20)
        Me.CodiceTextBox.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(CBarreLabel)
        Me.TabPage3.Controls.Add(Me.CBarreTextBox)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.Fino_alTextBox)
        Me.TabPage3.Controls.Add(Me.Ultimo_rinnovoTextBox)
        Me.TabPage3.Controls.Add(Me.Iscritto_dalTextBox)
        Me.TabPage3.Controls.Add(Me.CategoriaComboBox)
        Me.TabPage3.Controls.Add(Me.Tipo_abbonamentoComboBox)
        Me.TabPage3.Controls.Add(Me.TesseratoCheckBox)
        Me.TabPage3.Controls.Add(Me.SospesoCheckBox)
        Me.TabPage3.Controls.Add(Tipo_abbonamentoLabel)
        Me.TabPage3.Controls.Add(Me.Tipo_abbonamentoTextBox)
        Me.TabPage3.Controls.Add(QuotaLabel)
        Me.TabPage3.Controls.Add(Me.QuotaTextBox)
        Me.TabPage3.Controls.Add(Fino_alLabel)
        Me.TabPage3.Controls.Add(Me.Fino_alDateTimePicker)
        Me.TabPage3.Controls.Add(Ultimo_rinnovoLabel)
        Me.TabPage3.Controls.Add(Me.Ultimo_rinnovoDateTimePicker)
        Me.TabPage3.Controls.Add(Iscritto_dalLabel)
        Me.TabPage3.Controls.Add(Me.Iscritto_dalDateTimePicker)
        Me.TabPage3.Controls.Add(CategoriaLabel)
        Me.TabPage3.Controls.Add(Me.CategoriaTextBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(679, 336)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Abbonamento"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'CBarreTextBox
        '
        Me.CBarreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "CBarre", True))
        Me.CBarreTextBox.Location = New System.Drawing.Point(111, 111)
        Me.CBarreTextBox.Name = "CBarreTextBox"
        Me.CBarreTextBox.Size = New System.Drawing.Size(161, 20)
        Me.CBarreTextBox.TabIndex = 47
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(244, 195)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 96)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Stato abbonamento"
        Me.GroupBox1.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(9, 63)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(185, 23)
        Me.ProgressBar1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Giorni rimasti:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(81, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'Fino_alTextBox
        '
        Me.Fino_alTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Fino al", True))
        Me.Fino_alTextBox.Location = New System.Drawing.Point(111, 272)
        Me.Fino_alTextBox.Name = "Fino_alTextBox"
        Me.Fino_alTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Fino_alTextBox.TabIndex = 21
        '
        'Ultimo_rinnovoTextBox
        '
        Me.Ultimo_rinnovoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Ultimo rinnovo", True))
        Me.Ultimo_rinnovoTextBox.Location = New System.Drawing.Point(111, 246)
        Me.Ultimo_rinnovoTextBox.Name = "Ultimo_rinnovoTextBox"
        Me.Ultimo_rinnovoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Ultimo_rinnovoTextBox.TabIndex = 11
        '
        'Iscritto_dalTextBox
        '
        Me.Iscritto_dalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Iscritto dal", True))
        Me.Iscritto_dalTextBox.Location = New System.Drawing.Point(111, 196)
        Me.Iscritto_dalTextBox.Name = "Iscritto_dalTextBox"
        Me.Iscritto_dalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Iscritto_dalTextBox.TabIndex = 9
        '
        'CategoriaComboBox
        '
        Me.CategoriaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Categoria", True))
        Me.CategoriaComboBox.FormattingEnabled = True
        Me.CategoriaComboBox.Location = New System.Drawing.Point(111, 31)
        Me.CategoriaComboBox.Name = "CategoriaComboBox"
        Me.CategoriaComboBox.Size = New System.Drawing.Size(219, 21)
        Me.CategoriaComboBox.TabIndex = 16
        '
        'Tipo_abbonamentoComboBox
        '
        Me.Tipo_abbonamentoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Tipo abbonamento", True))
        Me.Tipo_abbonamentoComboBox.FormattingEnabled = True
        Me.Tipo_abbonamentoComboBox.Location = New System.Drawing.Point(111, 6)
        Me.Tipo_abbonamentoComboBox.Name = "Tipo_abbonamentoComboBox"
        Me.Tipo_abbonamentoComboBox.Size = New System.Drawing.Size(213, 21)
        Me.Tipo_abbonamentoComboBox.TabIndex = 1
        '
        'TesseratoCheckBox
        '
        Me.TesseratoCheckBox.AutoSize = True
        Me.TesseratoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SociBindingSource, "Tesserato", True))
        Me.TesseratoCheckBox.Location = New System.Drawing.Point(111, 58)
        Me.TesseratoCheckBox.Name = "TesseratoCheckBox"
        Me.TesseratoCheckBox.Size = New System.Drawing.Size(73, 17)
        Me.TesseratoCheckBox.TabIndex = 5
        Me.TesseratoCheckBox.Text = "Tesserato"
        Me.TesseratoCheckBox.UseVisualStyleBackColor = True
        '
        'SospesoCheckBox
        '
        Me.SospesoCheckBox.AutoSize = True
        Me.SospesoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SociBindingSource, "Sospeso", True))
        Me.SospesoCheckBox.Location = New System.Drawing.Point(111, 81)
        Me.SospesoCheckBox.Name = "SospesoCheckBox"
        Me.SospesoCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.SospesoCheckBox.TabIndex = 6
        Me.SospesoCheckBox.Text = "Sospeso"
        Me.SospesoCheckBox.UseVisualStyleBackColor = True
        '
        'Tipo_abbonamentoTextBox
        '
        Me.Tipo_abbonamentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Tipo abbonamento", True))
        Me.Tipo_abbonamentoTextBox.Location = New System.Drawing.Point(111, 6)
        Me.Tipo_abbonamentoTextBox.Name = "Tipo_abbonamentoTextBox"
        Me.Tipo_abbonamentoTextBox.Size = New System.Drawing.Size(213, 20)
        Me.Tipo_abbonamentoTextBox.TabIndex = 11
        Me.Tipo_abbonamentoTextBox.Text = "2"
        '
        'QuotaTextBox
        '
        Me.QuotaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Quota", True))
        Me.QuotaTextBox.Location = New System.Drawing.Point(111, 152)
        Me.QuotaTextBox.Name = "QuotaTextBox"
        Me.QuotaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.QuotaTextBox.TabIndex = 7
        '
        'Fino_alDateTimePicker
        '
        Me.Fino_alDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Fino_alDateTimePicker.Location = New System.Drawing.Point(111, 271)
        Me.Fino_alDateTimePicker.Name = "Fino_alDateTimePicker"
        Me.Fino_alDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.Fino_alDateTimePicker.TabIndex = 9
        '
        'Ultimo_rinnovoDateTimePicker
        '
        Me.Ultimo_rinnovoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Ultimo_rinnovoDateTimePicker.Location = New System.Drawing.Point(111, 245)
        Me.Ultimo_rinnovoDateTimePicker.Name = "Ultimo_rinnovoDateTimePicker"
        Me.Ultimo_rinnovoDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.Ultimo_rinnovoDateTimePicker.TabIndex = 10
        '
        'Iscritto_dalDateTimePicker
        '
        Me.Iscritto_dalDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Iscritto_dalDateTimePicker.Location = New System.Drawing.Point(111, 195)
        Me.Iscritto_dalDateTimePicker.Name = "Iscritto_dalDateTimePicker"
        Me.Iscritto_dalDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.Iscritto_dalDateTimePicker.TabIndex = 8
        '
        'CategoriaTextBox
        '
        Me.CategoriaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Categoria", True))
        Me.CategoriaTextBox.Location = New System.Drawing.Point(111, 32)
        Me.CategoriaTextBox.Name = "CategoriaTextBox"
        Me.CategoriaTextBox.Size = New System.Drawing.Size(219, 20)
        Me.CategoriaTextBox.TabIndex = 1
        Me.CategoriaTextBox.Text = "4"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(NoteLabel)
        Me.TabPage2.Controls.Add(Me.NoteTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(679, 336)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Annotazioni"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'NoteTextBox
        '
        Me.NoteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SociBindingSource, "Note", True))
        Me.NoteTextBox.Location = New System.Drawing.Point(18, 31)
        Me.NoteTextBox.Multiline = True
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NoteTextBox.Size = New System.Drawing.Size(596, 330)
        Me.NoteTextBox.TabIndex = 20
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNuovo, Me.BtnModifica, Me.ToolStripSeparator3, Me.BtnSalva, Me.BtnAnnulla, Me.ToolStripSeparator4, Me.BtnElimina, Me.ToolStripSeparator1, Me.BtnCerca, Me.ToolStripSeparator2, Me.BtnStampa, Me.BtnPersonalizza})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(130, 500)
        Me.ToolStrip1.TabIndex = 38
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
        Me.BtnStampa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ElencoToolStripMenuItem2, Me.SchedaToolStripMenuItem1, Me.ToolStripMenuItem1, Me.TesseraToolStripMenuItem})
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
        Me.ElencoToolStripMenuItem2.Size = New System.Drawing.Size(113, 22)
        Me.ElencoToolStripMenuItem2.Text = "Elenco"
        '
        'SchedaToolStripMenuItem1
        '
        Me.SchedaToolStripMenuItem1.Name = "SchedaToolStripMenuItem1"
        Me.SchedaToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
        Me.SchedaToolStripMenuItem1.Text = "Scheda"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(110, 6)
        '
        'TesseraToolStripMenuItem
        '
        Me.TesseraToolStripMenuItem.Name = "TesseraToolStripMenuItem"
        Me.TesseraToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.TesseraToolStripMenuItem.Text = "Tessera"
        '
        'BtnPersonalizza
        '
        Me.BtnPersonalizza.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ElencoToolStripMenuItem, Me.SchedaToolStripMenuItem, Me.ToolStripMenuItem2, Me.TesseraToolStripMenuItem1})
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
        Me.ElencoToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.ElencoToolStripMenuItem.Text = "Elenco"
        '
        'SchedaToolStripMenuItem
        '
        Me.SchedaToolStripMenuItem.Name = "SchedaToolStripMenuItem"
        Me.SchedaToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.SchedaToolStripMenuItem.Text = "Scheda"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(110, 6)
        '
        'TesseraToolStripMenuItem1
        '
        Me.TesseraToolStripMenuItem1.Name = "TesseraToolStripMenuItem1"
        Me.TesseraToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
        Me.TesseraToolStripMenuItem1.Text = "Tessera"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "File immagine|*.jpg;*.bmp;*.png"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnSeleziona, Me.ToolStripSeparator5, Me.BtnFiltro, Me.ToolStripSeparator7, Me.BtnChiudi})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(122, 413)
        Me.ToolStrip2.TabIndex = 40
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
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(127, 6)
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
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(127, 6)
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
        'SociTableAdapter
        '
        Me.SociTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.BeniTableAdapter = Nothing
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
        Me.TableAdapterManager.SociTableAdapter = Me.SociTableAdapter
        Me.TableAdapterManager.TabCausaliMagazzinoTableAdapter = Nothing
        Me.TableAdapterManager.TabellaIVATableAdapter = Nothing
        Me.TableAdapterManager.TariffeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VociBilancioTableAdapter = Nothing
        '
        'Soci
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(817, 500)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Soci"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anagrafica soci / iscritti"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.SociDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SociBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SociDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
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
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnPersonalizza As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ElencoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchedaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaseDataSet As WindowApplication1.BaseDataSet
    Friend WithEvents SociBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SociTableAdapter As WindowApplication1.BaseDataSetTableAdapters.SociTableAdapter
    Friend WithEvents TableAdapterManager As WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Codice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CognomeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CognomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CellulareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NazioneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProvinciaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CittaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CAPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IndirizzoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Codice_fiscaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WebTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AutDatiPersCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Luogo_di_nascitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Data_di_nascitaDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents FotoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Data_di_nascitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ultimo_rinnovoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Iscritto_dalDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CategoriaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fino_alDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SospesoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Tipo_abbonamentoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuotaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TesseratoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CaricaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Tipo_socioComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CaricaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tipo_socioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TesseraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnSeleziona As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnFiltro As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnChiudi As System.Windows.Forms.ToolStripButton
    Friend WithEvents CategoriaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Tipo_abbonamentoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Fino_alTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ultimo_rinnovoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Iscritto_dalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TesseraToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CBarreTextBox As System.Windows.Forms.TextBox
End Class
