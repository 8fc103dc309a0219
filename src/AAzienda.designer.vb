<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AAzienda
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
        Dim Ragione_socialeLabel As System.Windows.Forms.Label
        Dim IndirizzoLabel As System.Windows.Forms.Label
        Dim CAPLabel As System.Windows.Forms.Label
        Dim CittaLabel As System.Windows.Forms.Label
        Dim ProvinciaLabel As System.Windows.Forms.Label
        Dim NazioneLabel As System.Windows.Forms.Label
        Dim TelefonoLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim CellulareLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim WebLabel As System.Windows.Forms.Label
        Dim Codice_fiscaleLabel As System.Windows.Forms.Label
        Dim Partita_IVALabel As System.Windows.Forms.Label
        Dim Capitale_socialeLabel As System.Windows.Forms.Label
        Dim N_istrizione_al_tribunaleLabel As System.Windows.Forms.Label
        Dim Tribunale_diLabel As System.Windows.Forms.Label
        Dim N_iscrizione_cciaaLabel As System.Windows.Forms.Label
        Dim LogoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AAzienda))
        Dim BancaLabel As System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.BtnSalva = New System.Windows.Forms.ToolStripButton()
        Me.BtnAnnulla = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.BancaTextBox = New System.Windows.Forms.TextBox()
        Me.AAziendaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet = New WindowApplication1.BaseDataSet()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BancaComboBox = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Ragione_socialeTextBox = New System.Windows.Forms.TextBox()
        Me.IndirizzoTextBox = New System.Windows.Forms.TextBox()
        Me.CAPTextBox = New System.Windows.Forms.TextBox()
        Me.CittaTextBox = New System.Windows.Forms.TextBox()
        Me.ProvinciaTextBox = New System.Windows.Forms.TextBox()
        Me.NazioneTextBox = New System.Windows.Forms.TextBox()
        Me.TelefonoTextBox = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.CellulareTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.WebTextBox = New System.Windows.Forms.TextBox()
        Me.Codice_fiscaleTextBox = New System.Windows.Forms.TextBox()
        Me.Partita_IVATextBox = New System.Windows.Forms.TextBox()
        Me.Capitale_socialeTextBox = New System.Windows.Forms.TextBox()
        Me.N_istrizione_al_tribunaleTextBox = New System.Windows.Forms.TextBox()
        Me.Tribunale_diTextBox = New System.Windows.Forms.TextBox()
        Me.N_iscrizione_cciaaTextBox = New System.Windows.Forms.TextBox()
        Me.LogoTextBox = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.AAziendaTableAdapter = New WindowApplication1.BaseDataSetTableAdapters.AAziendaTableAdapter()
        Me.TableAdapterManager = New WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager()
        Me.BancheBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BancheTableAdapter = New WindowApplication1.BaseDataSetTableAdapters.BancheTableAdapter()
        Ragione_socialeLabel = New System.Windows.Forms.Label()
        IndirizzoLabel = New System.Windows.Forms.Label()
        CAPLabel = New System.Windows.Forms.Label()
        CittaLabel = New System.Windows.Forms.Label()
        ProvinciaLabel = New System.Windows.Forms.Label()
        NazioneLabel = New System.Windows.Forms.Label()
        TelefonoLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        CellulareLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        WebLabel = New System.Windows.Forms.Label()
        Codice_fiscaleLabel = New System.Windows.Forms.Label()
        Partita_IVALabel = New System.Windows.Forms.Label()
        Capitale_socialeLabel = New System.Windows.Forms.Label()
        N_istrizione_al_tribunaleLabel = New System.Windows.Forms.Label()
        Tribunale_diLabel = New System.Windows.Forms.Label()
        N_iscrizione_cciaaLabel = New System.Windows.Forms.Label()
        LogoLabel = New System.Windows.Forms.Label()
        BancaLabel = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.AAziendaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BancheBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Ragione_socialeLabel
        '
        Ragione_socialeLabel.AutoSize = True
        Ragione_socialeLabel.Location = New System.Drawing.Point(4, 9)
        Ragione_socialeLabel.Name = "Ragione_socialeLabel"
        Ragione_socialeLabel.Size = New System.Drawing.Size(86, 13)
        Ragione_socialeLabel.TabIndex = 40
        Ragione_socialeLabel.Text = "Ragione sociale:"
        '
        'IndirizzoLabel
        '
        IndirizzoLabel.AutoSize = True
        IndirizzoLabel.Location = New System.Drawing.Point(4, 45)
        IndirizzoLabel.Name = "IndirizzoLabel"
        IndirizzoLabel.Size = New System.Drawing.Size(48, 13)
        IndirizzoLabel.TabIndex = 42
        IndirizzoLabel.Text = "Indirizzo:"
        '
        'CAPLabel
        '
        CAPLabel.AutoSize = True
        CAPLabel.Location = New System.Drawing.Point(4, 71)
        CAPLabel.Name = "CAPLabel"
        CAPLabel.Size = New System.Drawing.Size(31, 13)
        CAPLabel.TabIndex = 44
        CAPLabel.Text = "CAP:"
        '
        'CittaLabel
        '
        CittaLabel.AutoSize = True
        CittaLabel.Location = New System.Drawing.Point(194, 74)
        CittaLabel.Name = "CittaLabel"
        CittaLabel.Size = New System.Drawing.Size(31, 13)
        CittaLabel.TabIndex = 46
        CittaLabel.Text = "Citta:"
        '
        'ProvinciaLabel
        '
        ProvinciaLabel.AutoSize = True
        ProvinciaLabel.Location = New System.Drawing.Point(4, 97)
        ProvinciaLabel.Name = "ProvinciaLabel"
        ProvinciaLabel.Size = New System.Drawing.Size(54, 13)
        ProvinciaLabel.TabIndex = 48
        ProvinciaLabel.Text = "Provincia:"
        '
        'NazioneLabel
        '
        NazioneLabel.AutoSize = True
        NazioneLabel.Location = New System.Drawing.Point(194, 100)
        NazioneLabel.Name = "NazioneLabel"
        NazioneLabel.Size = New System.Drawing.Size(49, 13)
        NazioneLabel.TabIndex = 50
        NazioneLabel.Text = "Nazione:"
        '
        'TelefonoLabel
        '
        TelefonoLabel.AutoSize = True
        TelefonoLabel.Location = New System.Drawing.Point(4, 136)
        TelefonoLabel.Name = "TelefonoLabel"
        TelefonoLabel.Size = New System.Drawing.Size(52, 13)
        TelefonoLabel.TabIndex = 52
        TelefonoLabel.Text = "Telefono:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(4, 162)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(27, 13)
        FaxLabel.TabIndex = 54
        FaxLabel.Text = "Fax:"
        '
        'CellulareLabel
        '
        CellulareLabel.AutoSize = True
        CellulareLabel.Location = New System.Drawing.Point(4, 188)
        CellulareLabel.Name = "CellulareLabel"
        CellulareLabel.Size = New System.Drawing.Size(50, 13)
        CellulareLabel.TabIndex = 56
        CellulareLabel.Text = "Cellulare:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(4, 214)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 58
        EmailLabel.Text = "Email:"
        '
        'WebLabel
        '
        WebLabel.AutoSize = True
        WebLabel.Location = New System.Drawing.Point(4, 240)
        WebLabel.Name = "WebLabel"
        WebLabel.Size = New System.Drawing.Size(33, 13)
        WebLabel.TabIndex = 60
        WebLabel.Text = "Web:"
        '
        'Codice_fiscaleLabel
        '
        Codice_fiscaleLabel.AutoSize = True
        Codice_fiscaleLabel.Location = New System.Drawing.Point(4, 281)
        Codice_fiscaleLabel.Name = "Codice_fiscaleLabel"
        Codice_fiscaleLabel.Size = New System.Drawing.Size(76, 13)
        Codice_fiscaleLabel.TabIndex = 62
        Codice_fiscaleLabel.Text = "Codice fiscale:"
        '
        'Partita_IVALabel
        '
        Partita_IVALabel.AutoSize = True
        Partita_IVALabel.Location = New System.Drawing.Point(4, 307)
        Partita_IVALabel.Name = "Partita_IVALabel"
        Partita_IVALabel.Size = New System.Drawing.Size(60, 13)
        Partita_IVALabel.TabIndex = 64
        Partita_IVALabel.Text = "Partita IVA:"
        '
        'Capitale_socialeLabel
        '
        Capitale_socialeLabel.AutoSize = True
        Capitale_socialeLabel.Location = New System.Drawing.Point(4, 372)
        Capitale_socialeLabel.Name = "Capitale_socialeLabel"
        Capitale_socialeLabel.Size = New System.Drawing.Size(84, 13)
        Capitale_socialeLabel.TabIndex = 66
        Capitale_socialeLabel.Text = "Capitale sociale:"
        '
        'N_istrizione_al_tribunaleLabel
        '
        N_istrizione_al_tribunaleLabel.AutoSize = True
        N_istrizione_al_tribunaleLabel.Location = New System.Drawing.Point(304, 398)
        N_istrizione_al_tribunaleLabel.Name = "N_istrizione_al_tribunaleLabel"
        N_istrizione_al_tribunaleLabel.Size = New System.Drawing.Size(68, 13)
        N_istrizione_al_tribunaleLabel.TabIndex = 68
        N_istrizione_al_tribunaleLabel.Text = "N° iscrizione:"
        '
        'Tribunale_diLabel
        '
        Tribunale_diLabel.AutoSize = True
        Tribunale_diLabel.Location = New System.Drawing.Point(4, 398)
        Tribunale_diLabel.Name = "Tribunale_diLabel"
        Tribunale_diLabel.Size = New System.Drawing.Size(65, 13)
        Tribunale_diLabel.TabIndex = 70
        Tribunale_diLabel.Text = "Tribunale di:"
        '
        'N_iscrizione_cciaaLabel
        '
        N_iscrizione_cciaaLabel.AutoSize = True
        N_iscrizione_cciaaLabel.Location = New System.Drawing.Point(4, 333)
        N_iscrizione_cciaaLabel.Name = "N_iscrizione_cciaaLabel"
        N_iscrizione_cciaaLabel.Size = New System.Drawing.Size(56, 13)
        N_iscrizione_cciaaLabel.TabIndex = 72
        N_iscrizione_cciaaLabel.Text = "C.C.I.A.A.:"
        '
        'LogoLabel
        '
        LogoLabel.AutoSize = True
        LogoLabel.Location = New System.Drawing.Point(4, 437)
        LogoLabel.Name = "LogoLabel"
        LogoLabel.Size = New System.Drawing.Size(34, 13)
        LogoLabel.TabIndex = 74
        LogoLabel.Text = "Logo:"
        '
        'BancaLabel
        '
        BancaLabel.AutoSize = True
        BancaLabel.Location = New System.Drawing.Point(3, 478)
        BancaLabel.Name = "BancaLabel"
        BancaLabel.Size = New System.Drawing.Size(41, 13)
        BancaLabel.TabIndex = 74
        BancaLabel.Text = "Banca:"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnSalva, Me.BtnAnnulla})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(138, 540)
        Me.ToolStrip1.TabIndex = 40
        Me.ToolStrip1.Text = "Azioni"
        '
        'BtnSalva
        '
        Me.BtnSalva.Image = CType(resources.GetObject("BtnSalva.Image"), System.Drawing.Image)
        Me.BtnSalva.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnSalva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnSalva.Name = "BtnSalva"
        Me.BtnSalva.Size = New System.Drawing.Size(135, 44)
        Me.BtnSalva.Text = "Salva e chiudi"
        '
        'BtnAnnulla
        '
        Me.BtnAnnulla.Image = CType(resources.GetObject("BtnAnnulla.Image"), System.Drawing.Image)
        Me.BtnAnnulla.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnAnnulla.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnAnnulla.Name = "BtnAnnulla"
        Me.BtnAnnulla.Size = New System.Drawing.Size(135, 38)
        Me.BtnAnnulla.Text = "Annulla e chiudi"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(140, -21)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(527, 561)
        Me.TabControl1.TabIndex = 41
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.BancaTextBox)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(BancaLabel)
        Me.TabPage1.Controls.Add(Me.BancaComboBox)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Ragione_socialeLabel)
        Me.TabPage1.Controls.Add(Me.Ragione_socialeTextBox)
        Me.TabPage1.Controls.Add(IndirizzoLabel)
        Me.TabPage1.Controls.Add(Me.IndirizzoTextBox)
        Me.TabPage1.Controls.Add(CAPLabel)
        Me.TabPage1.Controls.Add(Me.CAPTextBox)
        Me.TabPage1.Controls.Add(CittaLabel)
        Me.TabPage1.Controls.Add(Me.CittaTextBox)
        Me.TabPage1.Controls.Add(ProvinciaLabel)
        Me.TabPage1.Controls.Add(Me.ProvinciaTextBox)
        Me.TabPage1.Controls.Add(NazioneLabel)
        Me.TabPage1.Controls.Add(Me.NazioneTextBox)
        Me.TabPage1.Controls.Add(TelefonoLabel)
        Me.TabPage1.Controls.Add(Me.TelefonoTextBox)
        Me.TabPage1.Controls.Add(FaxLabel)
        Me.TabPage1.Controls.Add(Me.FaxTextBox)
        Me.TabPage1.Controls.Add(CellulareLabel)
        Me.TabPage1.Controls.Add(Me.CellulareTextBox)
        Me.TabPage1.Controls.Add(EmailLabel)
        Me.TabPage1.Controls.Add(Me.EmailTextBox)
        Me.TabPage1.Controls.Add(WebLabel)
        Me.TabPage1.Controls.Add(Me.WebTextBox)
        Me.TabPage1.Controls.Add(Codice_fiscaleLabel)
        Me.TabPage1.Controls.Add(Me.Codice_fiscaleTextBox)
        Me.TabPage1.Controls.Add(Partita_IVALabel)
        Me.TabPage1.Controls.Add(Me.Partita_IVATextBox)
        Me.TabPage1.Controls.Add(Capitale_socialeLabel)
        Me.TabPage1.Controls.Add(Me.Capitale_socialeTextBox)
        Me.TabPage1.Controls.Add(N_istrizione_al_tribunaleLabel)
        Me.TabPage1.Controls.Add(Me.N_istrizione_al_tribunaleTextBox)
        Me.TabPage1.Controls.Add(Tribunale_diLabel)
        Me.TabPage1.Controls.Add(Me.Tribunale_diTextBox)
        Me.TabPage1.Controls.Add(N_iscrizione_cciaaLabel)
        Me.TabPage1.Controls.Add(Me.N_iscrizione_cciaaTextBox)
        Me.TabPage1.Controls.Add(LogoLabel)
        Me.TabPage1.Controls.Add(Me.LogoTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(519, 535)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'BancaTextBox
        '
        Me.BancaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Banca", True))
        Me.BancaTextBox.Location = New System.Drawing.Point(378, -36)
        Me.BancaTextBox.Name = "BancaTextBox"
        Me.BancaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BancaTextBox.TabIndex = 77
        Me.BancaTextBox.TabStop = False
        '
        'AAziendaBindingSource
        '
        Me.AAziendaBindingSource.DataMember = "AAzienda"
        Me.AAziendaBindingSource.DataSource = Me.BaseDataSet
        '
        'BaseDataSet
        '
        Me.BaseDataSet.DataSetName = "BaseDataSet"
        Me.BaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(435, 473)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(71, 23)
        Me.Button2.TabIndex = 76
        Me.Button2.Text = "Banche..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'BancaComboBox
        '
        Me.BancaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Banca", True))
        Me.BancaComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BancaComboBox.FormattingEnabled = True
        Me.BancaComboBox.Location = New System.Drawing.Point(94, 475)
        Me.BancaComboBox.Name = "BancaComboBox"
        Me.BancaComboBox.Size = New System.Drawing.Size(335, 21)
        Me.BancaComboBox.TabIndex = 75
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(435, 435)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(71, 23)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Sfoglia..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Ragione_socialeTextBox
        '
        Me.Ragione_socialeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Ragione sociale", True))
        Me.Ragione_socialeTextBox.Location = New System.Drawing.Point(94, 9)
        Me.Ragione_socialeTextBox.MaxLength = 255
        Me.Ragione_socialeTextBox.Name = "Ragione_socialeTextBox"
        Me.Ragione_socialeTextBox.Size = New System.Drawing.Size(412, 20)
        Me.Ragione_socialeTextBox.TabIndex = 0
        '
        'IndirizzoTextBox
        '
        Me.IndirizzoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Indirizzo", True))
        Me.IndirizzoTextBox.Location = New System.Drawing.Point(94, 45)
        Me.IndirizzoTextBox.MaxLength = 255
        Me.IndirizzoTextBox.Name = "IndirizzoTextBox"
        Me.IndirizzoTextBox.Size = New System.Drawing.Size(322, 20)
        Me.IndirizzoTextBox.TabIndex = 1
        '
        'CAPTextBox
        '
        Me.CAPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "CAP", True))
        Me.CAPTextBox.Location = New System.Drawing.Point(94, 71)
        Me.CAPTextBox.MaxLength = 50
        Me.CAPTextBox.Name = "CAPTextBox"
        Me.CAPTextBox.Size = New System.Drawing.Size(73, 20)
        Me.CAPTextBox.TabIndex = 2
        '
        'CittaTextBox
        '
        Me.CittaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Citta", True))
        Me.CittaTextBox.Location = New System.Drawing.Point(231, 71)
        Me.CittaTextBox.MaxLength = 255
        Me.CittaTextBox.Name = "CittaTextBox"
        Me.CittaTextBox.Size = New System.Drawing.Size(170, 20)
        Me.CittaTextBox.TabIndex = 3
        '
        'ProvinciaTextBox
        '
        Me.ProvinciaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Provincia", True))
        Me.ProvinciaTextBox.Location = New System.Drawing.Point(94, 97)
        Me.ProvinciaTextBox.MaxLength = 50
        Me.ProvinciaTextBox.Name = "ProvinciaTextBox"
        Me.ProvinciaTextBox.Size = New System.Drawing.Size(73, 20)
        Me.ProvinciaTextBox.TabIndex = 4
        '
        'NazioneTextBox
        '
        Me.NazioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Nazione", True))
        Me.NazioneTextBox.Location = New System.Drawing.Point(249, 97)
        Me.NazioneTextBox.MaxLength = 255
        Me.NazioneTextBox.Name = "NazioneTextBox"
        Me.NazioneTextBox.Size = New System.Drawing.Size(145, 20)
        Me.NazioneTextBox.TabIndex = 5
        '
        'TelefonoTextBox
        '
        Me.TelefonoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Telefono", True))
        Me.TelefonoTextBox.Location = New System.Drawing.Point(94, 136)
        Me.TelefonoTextBox.MaxLength = 255
        Me.TelefonoTextBox.Name = "TelefonoTextBox"
        Me.TelefonoTextBox.Size = New System.Drawing.Size(335, 20)
        Me.TelefonoTextBox.TabIndex = 6
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(94, 162)
        Me.FaxTextBox.MaxLength = 255
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(335, 20)
        Me.FaxTextBox.TabIndex = 7
        '
        'CellulareTextBox
        '
        Me.CellulareTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Cellulare", True))
        Me.CellulareTextBox.Location = New System.Drawing.Point(94, 188)
        Me.CellulareTextBox.MaxLength = 255
        Me.CellulareTextBox.Name = "CellulareTextBox"
        Me.CellulareTextBox.Size = New System.Drawing.Size(335, 20)
        Me.CellulareTextBox.TabIndex = 8
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(94, 214)
        Me.EmailTextBox.MaxLength = 255
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(208, 20)
        Me.EmailTextBox.TabIndex = 9
        '
        'WebTextBox
        '
        Me.WebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Web", True))
        Me.WebTextBox.Location = New System.Drawing.Point(94, 240)
        Me.WebTextBox.MaxLength = 255
        Me.WebTextBox.Name = "WebTextBox"
        Me.WebTextBox.Size = New System.Drawing.Size(335, 20)
        Me.WebTextBox.TabIndex = 10
        '
        'Codice_fiscaleTextBox
        '
        Me.Codice_fiscaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Codice fiscale", True))
        Me.Codice_fiscaleTextBox.Location = New System.Drawing.Point(94, 281)
        Me.Codice_fiscaleTextBox.MaxLength = 50
        Me.Codice_fiscaleTextBox.Name = "Codice_fiscaleTextBox"
        Me.Codice_fiscaleTextBox.Size = New System.Drawing.Size(118, 20)
        Me.Codice_fiscaleTextBox.TabIndex = 11
        '
        'Partita_IVATextBox
        '
        Me.Partita_IVATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Partita IVA", True))
        Me.Partita_IVATextBox.Location = New System.Drawing.Point(94, 307)
        Me.Partita_IVATextBox.MaxLength = 50
        Me.Partita_IVATextBox.Name = "Partita_IVATextBox"
        Me.Partita_IVATextBox.Size = New System.Drawing.Size(106, 20)
        Me.Partita_IVATextBox.TabIndex = 12
        '
        'Capitale_socialeTextBox
        '
        Me.Capitale_socialeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Capitale sociale", True))
        Me.Capitale_socialeTextBox.Location = New System.Drawing.Point(94, 372)
        Me.Capitale_socialeTextBox.MaxLength = 50
        Me.Capitale_socialeTextBox.Name = "Capitale_socialeTextBox"
        Me.Capitale_socialeTextBox.Size = New System.Drawing.Size(106, 20)
        Me.Capitale_socialeTextBox.TabIndex = 14
        '
        'N_istrizione_al_tribunaleTextBox
        '
        Me.N_istrizione_al_tribunaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "N istrizione al tribunale", True))
        Me.N_istrizione_al_tribunaleTextBox.Location = New System.Drawing.Point(378, 395)
        Me.N_istrizione_al_tribunaleTextBox.MaxLength = 50
        Me.N_istrizione_al_tribunaleTextBox.Name = "N_istrizione_al_tribunaleTextBox"
        Me.N_istrizione_al_tribunaleTextBox.Size = New System.Drawing.Size(128, 20)
        Me.N_istrizione_al_tribunaleTextBox.TabIndex = 16
        '
        'Tribunale_diTextBox
        '
        Me.Tribunale_diTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Tribunale di", True))
        Me.Tribunale_diTextBox.Location = New System.Drawing.Point(94, 398)
        Me.Tribunale_diTextBox.MaxLength = 50
        Me.Tribunale_diTextBox.Name = "Tribunale_diTextBox"
        Me.Tribunale_diTextBox.Size = New System.Drawing.Size(170, 20)
        Me.Tribunale_diTextBox.TabIndex = 15
        '
        'N_iscrizione_cciaaTextBox
        '
        Me.N_iscrizione_cciaaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "N iscrizione cciaa", True))
        Me.N_iscrizione_cciaaTextBox.Location = New System.Drawing.Point(94, 333)
        Me.N_iscrizione_cciaaTextBox.MaxLength = 50
        Me.N_iscrizione_cciaaTextBox.Name = "N_iscrizione_cciaaTextBox"
        Me.N_iscrizione_cciaaTextBox.Size = New System.Drawing.Size(128, 20)
        Me.N_iscrizione_cciaaTextBox.TabIndex = 13
        '
        'LogoTextBox
        '
        Me.LogoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AAziendaBindingSource, "Logo", True))
        Me.LogoTextBox.Location = New System.Drawing.Point(94, 437)
        Me.LogoTextBox.MaxLength = 255
        Me.LogoTextBox.Name = "LogoTextBox"
        Me.LogoTextBox.Size = New System.Drawing.Size(335, 20)
        Me.LogoTextBox.TabIndex = 17
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "File di immagine|*.bmp;*.jpg;*.jpeg;*.wmf;*.emf"
        '
        'AAziendaTableAdapter
        '
        Me.AAziendaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AArticoliTableAdapter = Nothing
        Me.TableAdapterManager.AAziendaTableAdapter = Me.AAziendaTableAdapter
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
        Me.TableAdapterManager.SociTableAdapter = Nothing
        Me.TableAdapterManager.TabCausaliMagazzinoTableAdapter = Nothing
        Me.TableAdapterManager.TabellaIVATableAdapter = Nothing
        Me.TableAdapterManager.TariffeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VociBilancioTableAdapter = Nothing
        '
        'BancheBindingSource
        '
        Me.BancheBindingSource.DataMember = "Banche"
        Me.BancheBindingSource.DataSource = Me.BaseDataSet
        '
        'BancheTableAdapter
        '
        Me.BancheTableAdapter.ClearBeforeFill = True
        '
        'AAzienda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(666, 540)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AAzienda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Anagrafica associazione"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.AAziendaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BancheBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BaseDataSet As WindowApplication1.BaseDataSet
    Friend WithEvents AAziendaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AAziendaTableAdapter As WindowApplication1.BaseDataSetTableAdapters.AAziendaTableAdapter
    Friend WithEvents TableAdapterManager As WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnSalva As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnAnnulla As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Ragione_socialeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IndirizzoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CAPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CittaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProvinciaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NazioneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CellulareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WebTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Codice_fiscaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Partita_IVATextBox As System.Windows.Forms.TextBox
    Friend WithEvents Capitale_socialeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents N_istrizione_al_tribunaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tribunale_diTextBox As System.Windows.Forms.TextBox
    Friend WithEvents N_iscrizione_cciaaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LogoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BancaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BancheBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BancheTableAdapter As WindowApplication1.BaseDataSetTableAdapters.BancheTableAdapter
    Friend WithEvents BancaTextBox As System.Windows.Forms.TextBox
End Class
