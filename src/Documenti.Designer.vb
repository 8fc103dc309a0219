Partial Class Documenti
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Documenti))
        Dim Spese_di_trasportoLabel As System.Windows.Forms.Label
        Dim Spese_bancarieLabel As System.Windows.Forms.Label
        Dim DataLabel As System.Windows.Forms.Label
        Dim NumeroLabel As System.Windows.Forms.Label
        Dim Modalità_di_pagamentoLabel As System.Windows.Forms.Label
        Dim NoteLabel1 As System.Windows.Forms.Label
        Dim Aspetto_esteriore_dei_beniLabel As System.Windows.Forms.Label
        Dim Peso_lordoLabel As System.Windows.Forms.Label
        Dim ColliLabel As System.Windows.Forms.Label
        Dim PortoLabel As System.Windows.Forms.Label
        Dim Trasporto_a_cura_diLabel As System.Windows.Forms.Label
        Dim Data_inizio_trasportoLabel As System.Windows.Forms.Label
        Dim Ora_inizio_trasportoLabel As System.Windows.Forms.Label
        Dim VettoreLabel As System.Windows.Forms.Label
        Dim Causale_del_trasportoLabel As System.Windows.Forms.Label
        Dim Codice_fiscaleLabel As System.Windows.Forms.Label
        Dim Partita_IVALabel As System.Windows.Forms.Label
        Dim DestinazioneLabel As System.Windows.Forms.Label
        Dim IndirizzoLabel As System.Windows.Forms.Label
        Dim Ragione_socialeLabel As System.Windows.Forms.Label
        Dim CAPLabel As System.Windows.Forms.Label
        Dim CittaLabel As System.Windows.Forms.Label
        Dim ProvinciaLabel As System.Windows.Forms.Label
        Dim NazioneLabel As System.Windows.Forms.Label
        Dim TotaleLabel As System.Windows.Forms.Label
        Dim BancaLabelLabel As System.Windows.Forms.Label
        Dim Codice_IBANLabel As System.Windows.Forms.Label
        Dim Codice_BICLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.BtnStampa = New System.Windows.Forms.ToolStripButton()
        Me.BtnPersonalizza = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnCompila = New System.Windows.Forms.ToolStripButton()
        Me.CmbCompila = New System.Windows.Forms.ToolStripComboBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ClientiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumeroDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RagioneSocialeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotaleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatoDocumentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocumentiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet = New WindowApplication1.BaseDataSet()
        Me.TipoLabel1 = New System.Windows.Forms.Label()
        Me.AnnoLbl = New System.Windows.Forms.Label()
        Me.Stato_documentoLabel1 = New System.Windows.Forms.Label()
        Me.BancaTextBox = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.BancaLabelTextBox = New System.Windows.Forms.TextBox()
        Me.Codice_IBANTextBox = New System.Windows.Forms.TextBox()
        Me.Codice_BICTextBox = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TxtRitenuta = New System.Windows.Forms.Label()
        Me.ChkRitenuta = New System.Windows.Forms.CheckBox()
        Me.MagazzinoCheckBox = New System.Windows.Forms.CheckBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Condizioni_di_pagamentoTextBox = New System.Windows.Forms.TextBox()
        Me.DataDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TotaleLabel1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.NazioneTextBox = New System.Windows.Forms.TextBox()
        Me.ProvinciaTextBox = New System.Windows.Forms.TextBox()
        Me.CittaTextBox = New System.Windows.Forms.TextBox()
        Me.CAPTextBox = New System.Windows.Forms.TextBox()
        Me.Ragione_socialeTextBox = New System.Windows.Forms.TextBox()
        Me.IndirizzoTextBox = New System.Windows.Forms.TextBox()
        Me.DestinazioneTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Codice_fiscaleTextBox = New System.Windows.Forms.TextBox()
        Me.Partita_IVATextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Condizioni_di_pagamentoComboBox = New System.Windows.Forms.ComboBox()
        Me.NumeroTextBox = New System.Windows.Forms.TextBox()
        Me.DataTextBox = New System.Windows.Forms.TextBox()
        Me.Spese_bancarieTextBox = New System.Windows.Forms.TextBox()
        Me.Spese_di_trasportoTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Ora_inizio_trasportoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Data_inizio_trasportoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.NoteTextBox1 = New System.Windows.Forms.TextBox()
        Me.Aspetto_esteriore_dei_beniTextBox = New System.Windows.Forms.TextBox()
        Me.Peso_lordoTextBox = New System.Windows.Forms.TextBox()
        Me.ColliTextBox = New System.Windows.Forms.TextBox()
        Me.PortoTextBox = New System.Windows.Forms.TextBox()
        Me.Trasporto_a_cura_diTextBox = New System.Windows.Forms.TextBox()
        Me.Data_inizio_trasportoTextBox = New System.Windows.Forms.TextBox()
        Me.Ora_inizio_trasportoTextBox = New System.Windows.Forms.TextBox()
        Me.VettoreTextBox = New System.Windows.Forms.TextBox()
        Me.Causale_del_trasportoTextBox = New System.Windows.Forms.TextBox()
        Me.DocumentiTableAdapter = New WindowApplication1.BaseDataSetTableAdapters.DocumentiTableAdapter()
        Me.TableAdapterManager = New WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager()
        Spese_di_trasportoLabel = New System.Windows.Forms.Label()
        Spese_bancarieLabel = New System.Windows.Forms.Label()
        DataLabel = New System.Windows.Forms.Label()
        NumeroLabel = New System.Windows.Forms.Label()
        Modalità_di_pagamentoLabel = New System.Windows.Forms.Label()
        NoteLabel1 = New System.Windows.Forms.Label()
        Aspetto_esteriore_dei_beniLabel = New System.Windows.Forms.Label()
        Peso_lordoLabel = New System.Windows.Forms.Label()
        ColliLabel = New System.Windows.Forms.Label()
        PortoLabel = New System.Windows.Forms.Label()
        Trasporto_a_cura_diLabel = New System.Windows.Forms.Label()
        Data_inizio_trasportoLabel = New System.Windows.Forms.Label()
        Ora_inizio_trasportoLabel = New System.Windows.Forms.Label()
        VettoreLabel = New System.Windows.Forms.Label()
        Causale_del_trasportoLabel = New System.Windows.Forms.Label()
        Codice_fiscaleLabel = New System.Windows.Forms.Label()
        Partita_IVALabel = New System.Windows.Forms.Label()
        DestinazioneLabel = New System.Windows.Forms.Label()
        IndirizzoLabel = New System.Windows.Forms.Label()
        Ragione_socialeLabel = New System.Windows.Forms.Label()
        CAPLabel = New System.Windows.Forms.Label()
        CittaLabel = New System.Windows.Forms.Label()
        ProvinciaLabel = New System.Windows.Forms.Label()
        NazioneLabel = New System.Windows.Forms.Label()
        TotaleLabel = New System.Windows.Forms.Label()
        BancaLabelLabel = New System.Windows.Forms.Label()
        Codice_IBANLabel = New System.Windows.Forms.Label()
        Codice_BICLabel = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.ClientiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Spese_di_trasportoLabel
        '
        Spese_di_trasportoLabel.AutoSize = True
        Spese_di_trasportoLabel.Location = New System.Drawing.Point(13, 638)
        Spese_di_trasportoLabel.Name = "Spese_di_trasportoLabel"
        Spese_di_trasportoLabel.Size = New System.Drawing.Size(95, 13)
        Spese_di_trasportoLabel.TabIndex = 26
        Spese_di_trasportoLabel.Text = "Spese di trasporto:"
        '
        'Spese_bancarieLabel
        '
        Spese_bancarieLabel.AutoSize = True
        Spese_bancarieLabel.Location = New System.Drawing.Point(13, 664)
        Spese_bancarieLabel.Name = "Spese_bancarieLabel"
        Spese_bancarieLabel.Size = New System.Drawing.Size(84, 13)
        Spese_bancarieLabel.TabIndex = 24
        Spese_bancarieLabel.Text = "Spese bancarie:"
        '
        'DataLabel
        '
        DataLabel.AutoSize = True
        DataLabel.Location = New System.Drawing.Point(202, 18)
        DataLabel.Name = "DataLabel"
        DataLabel.Size = New System.Drawing.Size(33, 13)
        DataLabel.TabIndex = 4
        DataLabel.Text = "Data:"
        '
        'NumeroLabel
        '
        NumeroLabel.AutoSize = True
        NumeroLabel.Location = New System.Drawing.Point(9, 18)
        NumeroLabel.Name = "NumeroLabel"
        NumeroLabel.Size = New System.Drawing.Size(47, 13)
        NumeroLabel.TabIndex = 2
        NumeroLabel.Text = "Numero:"
        '
        'Modalità_di_pagamentoLabel
        '
        Modalità_di_pagamentoLabel.AutoSize = True
        Modalità_di_pagamentoLabel.Location = New System.Drawing.Point(11, 392)
        Modalità_di_pagamentoLabel.Name = "Modalità_di_pagamentoLabel"
        Modalità_di_pagamentoLabel.Size = New System.Drawing.Size(125, 13)
        Modalità_di_pagamentoLabel.TabIndex = 48
        Modalità_di_pagamentoLabel.Text = "Condizioni di pagamento:"
        '
        'NoteLabel1
        '
        NoteLabel1.AutoSize = True
        NoteLabel1.Location = New System.Drawing.Point(6, 14)
        NoteLabel1.Name = "NoteLabel1"
        NoteLabel1.Size = New System.Drawing.Size(33, 13)
        NoteLabel1.TabIndex = 48
        NoteLabel1.Text = "Note:"
        '
        'Aspetto_esteriore_dei_beniLabel
        '
        Aspetto_esteriore_dei_beniLabel.AutoSize = True
        Aspetto_esteriore_dei_beniLabel.Location = New System.Drawing.Point(6, 40)
        Aspetto_esteriore_dei_beniLabel.Name = "Aspetto_esteriore_dei_beniLabel"
        Aspetto_esteriore_dei_beniLabel.Size = New System.Drawing.Size(129, 13)
        Aspetto_esteriore_dei_beniLabel.TabIndex = 50
        Aspetto_esteriore_dei_beniLabel.Text = "Aspetto esteriore dei beni:"
        '
        'Peso_lordoLabel
        '
        Peso_lordoLabel.AutoSize = True
        Peso_lordoLabel.Location = New System.Drawing.Point(6, 66)
        Peso_lordoLabel.Name = "Peso_lordoLabel"
        Peso_lordoLabel.Size = New System.Drawing.Size(60, 13)
        Peso_lordoLabel.TabIndex = 52
        Peso_lordoLabel.Text = "Peso lordo:"
        '
        'ColliLabel
        '
        ColliLabel.AutoSize = True
        ColliLabel.Location = New System.Drawing.Point(6, 92)
        ColliLabel.Name = "ColliLabel"
        ColliLabel.Size = New System.Drawing.Size(29, 13)
        ColliLabel.TabIndex = 54
        ColliLabel.Text = "Colli:"
        '
        'PortoLabel
        '
        PortoLabel.AutoSize = True
        PortoLabel.Location = New System.Drawing.Point(6, 118)
        PortoLabel.Name = "PortoLabel"
        PortoLabel.Size = New System.Drawing.Size(35, 13)
        PortoLabel.TabIndex = 56
        PortoLabel.Text = "Porto:"
        '
        'Trasporto_a_cura_diLabel
        '
        Trasporto_a_cura_diLabel.AutoSize = True
        Trasporto_a_cura_diLabel.Location = New System.Drawing.Point(6, 144)
        Trasporto_a_cura_diLabel.Name = "Trasporto_a_cura_diLabel"
        Trasporto_a_cura_diLabel.Size = New System.Drawing.Size(99, 13)
        Trasporto_a_cura_diLabel.TabIndex = 58
        Trasporto_a_cura_diLabel.Text = "Trasporto a cura di:"
        '
        'Data_inizio_trasportoLabel
        '
        Data_inizio_trasportoLabel.AutoSize = True
        Data_inizio_trasportoLabel.Location = New System.Drawing.Point(6, 170)
        Data_inizio_trasportoLabel.Name = "Data_inizio_trasportoLabel"
        Data_inizio_trasportoLabel.Size = New System.Drawing.Size(103, 13)
        Data_inizio_trasportoLabel.TabIndex = 60
        Data_inizio_trasportoLabel.Text = "Data inizio trasporto:"
        '
        'Ora_inizio_trasportoLabel
        '
        Ora_inizio_trasportoLabel.AutoSize = True
        Ora_inizio_trasportoLabel.Location = New System.Drawing.Point(6, 196)
        Ora_inizio_trasportoLabel.Name = "Ora_inizio_trasportoLabel"
        Ora_inizio_trasportoLabel.Size = New System.Drawing.Size(97, 13)
        Ora_inizio_trasportoLabel.TabIndex = 62
        Ora_inizio_trasportoLabel.Text = "Ora inizio trasporto:"
        '
        'VettoreLabel
        '
        VettoreLabel.AutoSize = True
        VettoreLabel.Location = New System.Drawing.Point(6, 222)
        VettoreLabel.Name = "VettoreLabel"
        VettoreLabel.Size = New System.Drawing.Size(44, 13)
        VettoreLabel.TabIndex = 64
        VettoreLabel.Text = "Vettore:"
        '
        'Causale_del_trasportoLabel
        '
        Causale_del_trasportoLabel.AutoSize = True
        Causale_del_trasportoLabel.Location = New System.Drawing.Point(6, 248)
        Causale_del_trasportoLabel.Name = "Causale_del_trasportoLabel"
        Causale_del_trasportoLabel.Size = New System.Drawing.Size(109, 13)
        Causale_del_trasportoLabel.TabIndex = 66
        Causale_del_trasportoLabel.Text = "Causale del trasporto:"
        '
        'Codice_fiscaleLabel
        '
        Codice_fiscaleLabel.AutoSize = True
        Codice_fiscaleLabel.Location = New System.Drawing.Point(161, 143)
        Codice_fiscaleLabel.Name = "Codice_fiscaleLabel"
        Codice_fiscaleLabel.Size = New System.Drawing.Size(76, 13)
        Codice_fiscaleLabel.TabIndex = 60
        Codice_fiscaleLabel.Text = "Codice fiscale:"
        '
        'Partita_IVALabel
        '
        Partita_IVALabel.AutoSize = True
        Partita_IVALabel.Location = New System.Drawing.Point(160, 169)
        Partita_IVALabel.Name = "Partita_IVALabel"
        Partita_IVALabel.Size = New System.Drawing.Size(60, 13)
        Partita_IVALabel.TabIndex = 62
        Partita_IVALabel.Text = "Partita IVA:"
        '
        'DestinazioneLabel
        '
        DestinazioneLabel.AutoSize = True
        DestinazioneLabel.Location = New System.Drawing.Point(161, 213)
        DestinazioneLabel.Name = "DestinazioneLabel"
        DestinazioneLabel.Size = New System.Drawing.Size(71, 13)
        DestinazioneLabel.TabIndex = 65
        DestinazioneLabel.Text = "Destinazione:"
        '
        'IndirizzoLabel
        '
        IndirizzoLabel.AutoSize = True
        IndirizzoLabel.Location = New System.Drawing.Point(161, 48)
        IndirizzoLabel.Name = "IndirizzoLabel"
        IndirizzoLabel.Size = New System.Drawing.Size(48, 13)
        IndirizzoLabel.TabIndex = 76
        IndirizzoLabel.Text = "Indirizzo:"
        '
        'Ragione_socialeLabel
        '
        Ragione_socialeLabel.AutoSize = True
        Ragione_socialeLabel.Location = New System.Drawing.Point(159, 19)
        Ragione_socialeLabel.Name = "Ragione_socialeLabel"
        Ragione_socialeLabel.Size = New System.Drawing.Size(86, 13)
        Ragione_socialeLabel.TabIndex = 77
        Ragione_socialeLabel.Text = "Ragione sociale:"
        '
        'CAPLabel
        '
        CAPLabel.AutoSize = True
        CAPLabel.Location = New System.Drawing.Point(161, 74)
        CAPLabel.Name = "CAPLabel"
        CAPLabel.Size = New System.Drawing.Size(31, 13)
        CAPLabel.TabIndex = 78
        CAPLabel.Text = "CAP:"
        '
        'CittaLabel
        '
        CittaLabel.AutoSize = True
        CittaLabel.Location = New System.Drawing.Point(320, 74)
        CittaLabel.Name = "CittaLabel"
        CittaLabel.Size = New System.Drawing.Size(31, 13)
        CittaLabel.TabIndex = 79
        CittaLabel.Text = "Città:"
        '
        'ProvinciaLabel
        '
        ProvinciaLabel.AutoSize = True
        ProvinciaLabel.Location = New System.Drawing.Point(161, 100)
        ProvinciaLabel.Name = "ProvinciaLabel"
        ProvinciaLabel.Size = New System.Drawing.Size(54, 13)
        ProvinciaLabel.TabIndex = 80
        ProvinciaLabel.Text = "Provincia:"
        '
        'NazioneLabel
        '
        NazioneLabel.AutoSize = True
        NazioneLabel.Location = New System.Drawing.Point(320, 100)
        NazioneLabel.Name = "NazioneLabel"
        NazioneLabel.Size = New System.Drawing.Size(49, 13)
        NazioneLabel.TabIndex = 81
        NazioneLabel.Text = "Nazione:"
        '
        'TotaleLabel
        '
        TotaleLabel.AutoSize = True
        TotaleLabel.Location = New System.Drawing.Point(13, 716)
        TotaleLabel.Name = "TotaleLabel"
        TotaleLabel.Size = New System.Drawing.Size(40, 13)
        TotaleLabel.TabIndex = 59
        TotaleLabel.Text = "Totale:"
        '
        'BancaLabelLabel
        '
        BancaLabelLabel.AutoSize = True
        BancaLabelLabel.Location = New System.Drawing.Point(11, 430)
        BancaLabelLabel.Name = "BancaLabelLabel"
        BancaLabelLabel.Size = New System.Drawing.Size(41, 13)
        BancaLabelLabel.TabIndex = 71
        BancaLabelLabel.Text = "Banca:"
        '
        'Codice_IBANLabel
        '
        Codice_IBANLabel.AutoSize = True
        Codice_IBANLabel.Location = New System.Drawing.Point(283, 429)
        Codice_IBANLabel.Name = "Codice_IBANLabel"
        Codice_IBANLabel.Size = New System.Drawing.Size(35, 13)
        Codice_IBANLabel.TabIndex = 70
        Codice_IBANLabel.Text = "IBAN:"
        '
        'Codice_BICLabel
        '
        Codice_BICLabel.AutoSize = True
        Codice_BICLabel.Location = New System.Drawing.Point(517, 430)
        Codice_BICLabel.Name = "Codice_BICLabel"
        Codice_BICLabel.Size = New System.Drawing.Size(27, 13)
        Codice_BICLabel.TabIndex = 68
        Codice_BICLabel.Text = "BIC:"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNuovo, Me.BtnModifica, Me.ToolStripSeparator3, Me.BtnSalva, Me.BtnAnnulla, Me.ToolStripSeparator4, Me.BtnElimina, Me.ToolStripSeparator1, Me.BtnCerca, Me.ToolStripSeparator2, Me.BtnStampa, Me.BtnPersonalizza, Me.ToolStripSeparator5, Me.BtnCompila, Me.CmbCompila})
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(127, 6)
        '
        'BtnStampa
        '
        Me.BtnStampa.Image = CType(resources.GetObject("BtnStampa.Image"), System.Drawing.Image)
        Me.BtnStampa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnStampa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnStampa.Name = "BtnStampa"
        Me.BtnStampa.Size = New System.Drawing.Size(127, 44)
        Me.BtnStampa.Text = "Stampa"
        '
        'BtnPersonalizza
        '
        Me.BtnPersonalizza.Image = CType(resources.GetObject("BtnPersonalizza.Image"), System.Drawing.Image)
        Me.BtnPersonalizza.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnPersonalizza.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnPersonalizza.Name = "BtnPersonalizza"
        Me.BtnPersonalizza.Size = New System.Drawing.Size(127, 44)
        Me.BtnPersonalizza.Text = "Personalizza"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(127, 6)
        '
        'BtnCompila
        '
        Me.BtnCompila.Image = CType(resources.GetObject("BtnCompila.Image"), System.Drawing.Image)
        Me.BtnCompila.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnCompila.Name = "BtnCompila"
        Me.BtnCompila.Size = New System.Drawing.Size(127, 20)
        Me.BtnCompila.Text = "Compila:"
        '
        'CmbCompila
        '
        Me.CmbCompila.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCompila.Name = "CmbCompila"
        Me.CmbCompila.Size = New System.Drawing.Size(125, 23)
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.TipoLabel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AnnoLbl)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Stato_documentoLabel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BancaTextBox)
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
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientiDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ClientiDataGridView.AutoGenerateColumns = False
        Me.ClientiDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ClientiDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.ClientiDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClientiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataDataGridViewTextBoxColumn, Me.NumeroDataGridViewTextBoxColumn, Me.RagioneSocialeDataGridViewTextBoxColumn, Me.TotaleDataGridViewTextBoxColumn, Me.StatoDocumentoDataGridViewTextBoxColumn})
        Me.ClientiDataGridView.DataSource = Me.DocumentiBindingSource
        Me.ClientiDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientiDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ClientiDataGridView.Name = "ClientiDataGridView"
        Me.ClientiDataGridView.ReadOnly = True
        Me.ClientiDataGridView.RowHeadersVisible = False
        Me.ClientiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ClientiDataGridView.Size = New System.Drawing.Size(662, 153)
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
        'NumeroDataGridViewTextBoxColumn
        '
        Me.NumeroDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.NumeroDataGridViewTextBoxColumn.DataPropertyName = "Numero"
        Me.NumeroDataGridViewTextBoxColumn.HeaderText = "Numero"
        Me.NumeroDataGridViewTextBoxColumn.Name = "NumeroDataGridViewTextBoxColumn"
        Me.NumeroDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumeroDataGridViewTextBoxColumn.Width = 69
        '
        'RagioneSocialeDataGridViewTextBoxColumn
        '
        Me.RagioneSocialeDataGridViewTextBoxColumn.DataPropertyName = "Ragione sociale"
        Me.RagioneSocialeDataGridViewTextBoxColumn.HeaderText = "Destinatario"
        Me.RagioneSocialeDataGridViewTextBoxColumn.Name = "RagioneSocialeDataGridViewTextBoxColumn"
        Me.RagioneSocialeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotaleDataGridViewTextBoxColumn
        '
        Me.TotaleDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.TotaleDataGridViewTextBoxColumn.DataPropertyName = "Totale"
        Me.TotaleDataGridViewTextBoxColumn.HeaderText = "Totale"
        Me.TotaleDataGridViewTextBoxColumn.Name = "TotaleDataGridViewTextBoxColumn"
        Me.TotaleDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotaleDataGridViewTextBoxColumn.Width = 62
        '
        'StatoDocumentoDataGridViewTextBoxColumn
        '
        Me.StatoDocumentoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.StatoDocumentoDataGridViewTextBoxColumn.DataPropertyName = "Stato documento"
        Me.StatoDocumentoDataGridViewTextBoxColumn.HeaderText = "Stato documento"
        Me.StatoDocumentoDataGridViewTextBoxColumn.Name = "StatoDocumentoDataGridViewTextBoxColumn"
        Me.StatoDocumentoDataGridViewTextBoxColumn.ReadOnly = True
        Me.StatoDocumentoDataGridViewTextBoxColumn.Width = 113
        '
        'DocumentiBindingSource
        '
        Me.DocumentiBindingSource.DataMember = "Documenti"
        Me.DocumentiBindingSource.DataSource = Me.BaseDataSet
        '
        'BaseDataSet
        '
        Me.BaseDataSet.DataSetName = "BaseDataSet"
        Me.BaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TipoLabel1
        '
        Me.TipoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Tipo", True))
        Me.TipoLabel1.Location = New System.Drawing.Point(345, 78)
        Me.TipoLabel1.Name = "TipoLabel1"
        Me.TipoLabel1.Size = New System.Drawing.Size(100, 23)
        Me.TipoLabel1.TabIndex = 60
        Me.TipoLabel1.Text = "Label1"
        '
        'AnnoLbl
        '
        Me.AnnoLbl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Anno", True))
        Me.AnnoLbl.Location = New System.Drawing.Point(285, 65)
        Me.AnnoLbl.Name = "AnnoLbl"
        Me.AnnoLbl.Size = New System.Drawing.Size(100, 23)
        Me.AnnoLbl.TabIndex = 61
        Me.AnnoLbl.Text = "Label1"
        '
        'Stato_documentoLabel1
        '
        Me.Stato_documentoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Stato documento", True))
        Me.Stato_documentoLabel1.Location = New System.Drawing.Point(370, 78)
        Me.Stato_documentoLabel1.Name = "Stato_documentoLabel1"
        Me.Stato_documentoLabel1.Size = New System.Drawing.Size(100, 23)
        Me.Stato_documentoLabel1.TabIndex = 64
        Me.Stato_documentoLabel1.Text = "Label1"
        '
        'BancaTextBox
        '
        Me.BancaTextBox.AutoSize = True
        Me.BancaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Banca", True))
        Me.BancaTextBox.Location = New System.Drawing.Point(316, 70)
        Me.BancaTextBox.Name = "BancaTextBox"
        Me.BancaTextBox.Size = New System.Drawing.Size(39, 13)
        Me.BancaTextBox.TabIndex = 67
        Me.BancaTextBox.Text = "Label1"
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
        Me.TabPage1.Controls.Add(BancaLabelLabel)
        Me.TabPage1.Controls.Add(Me.BancaLabelTextBox)
        Me.TabPage1.Controls.Add(Codice_IBANLabel)
        Me.TabPage1.Controls.Add(Me.Codice_IBANTextBox)
        Me.TabPage1.Controls.Add(Codice_BICLabel)
        Me.TabPage1.Controls.Add(Me.Codice_BICTextBox)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.TxtRitenuta)
        Me.TabPage1.Controls.Add(Me.ChkRitenuta)
        Me.TabPage1.Controls.Add(Me.MagazzinoCheckBox)
        Me.TabPage1.Controls.Add(Me.ListBox2)
        Me.TabPage1.Controls.Add(Me.ListBox1)
        Me.TabPage1.Controls.Add(Me.Condizioni_di_pagamentoTextBox)
        Me.TabPage1.Controls.Add(Me.DataDateTimePicker)
        Me.TabPage1.Controls.Add(TotaleLabel)
        Me.TabPage1.Controls.Add(Me.TotaleLabel1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Modalità_di_pagamentoLabel)
        Me.TabPage1.Controls.Add(Me.Condizioni_di_pagamentoComboBox)
        Me.TabPage1.Controls.Add(NumeroLabel)
        Me.TabPage1.Controls.Add(Me.NumeroTextBox)
        Me.TabPage1.Controls.Add(DataLabel)
        Me.TabPage1.Controls.Add(Me.DataTextBox)
        Me.TabPage1.Controls.Add(Spese_bancarieLabel)
        Me.TabPage1.Controls.Add(Me.Spese_bancarieTextBox)
        Me.TabPage1.Controls.Add(Spese_di_trasportoLabel)
        Me.TabPage1.Controls.Add(Me.Spese_di_trasportoTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(654, 383)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dettagli"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'BancaLabelTextBox
        '
        Me.BancaLabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "BancaLabel", True))
        Me.BancaLabelTextBox.Location = New System.Drawing.Point(58, 427)
        Me.BancaLabelTextBox.MaxLength = 255
        Me.BancaLabelTextBox.Name = "BancaLabelTextBox"
        Me.BancaLabelTextBox.Size = New System.Drawing.Size(210, 20)
        Me.BancaLabelTextBox.TabIndex = 14
        '
        'Codice_IBANTextBox
        '
        Me.Codice_IBANTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Codice IBAN", True))
        Me.Codice_IBANTextBox.Location = New System.Drawing.Point(324, 426)
        Me.Codice_IBANTextBox.MaxLength = 50
        Me.Codice_IBANTextBox.Name = "Codice_IBANTextBox"
        Me.Codice_IBANTextBox.Size = New System.Drawing.Size(177, 20)
        Me.Codice_IBANTextBox.TabIndex = 15
        '
        'Codice_BICTextBox
        '
        Me.Codice_BICTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Codice BIC", True))
        Me.Codice_BICTextBox.Location = New System.Drawing.Point(550, 427)
        Me.Codice_BICTextBox.MaxLength = 50
        Me.Codice_BICTextBox.Name = "Codice_BICTextBox"
        Me.Codice_BICTextBox.Size = New System.Drawing.Size(66, 20)
        Me.Codice_BICTextBox.TabIndex = 16
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(456, 387)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(154, 23)
        Me.Button7.TabIndex = 67
        Me.Button7.TabStop = False
        Me.Button7.Text = "Condizioni di pagamento..."
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TxtRitenuta
        '
        Me.TxtRitenuta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Ritenuta", True))
        Me.TxtRitenuta.Location = New System.Drawing.Point(117, 690)
        Me.TxtRitenuta.Name = "TxtRitenuta"
        Me.TxtRitenuta.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TxtRitenuta.Size = New System.Drawing.Size(100, 13)
        Me.TxtRitenuta.TabIndex = 66
        Me.TxtRitenuta.Text = "Label1"
        '
        'ChkRitenuta
        '
        Me.ChkRitenuta.AutoSize = True
        Me.ChkRitenuta.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DocumentiBindingSource, "ChkRitenuta", True))
        Me.ChkRitenuta.Location = New System.Drawing.Point(16, 689)
        Me.ChkRitenuta.Name = "ChkRitenuta"
        Me.ChkRitenuta.Size = New System.Drawing.Size(83, 17)
        Me.ChkRitenuta.TabIndex = 20
        Me.ChkRitenuta.Text = "Ritenuta 4%"
        Me.ChkRitenuta.UseVisualStyleBackColor = True
        '
        'MagazzinoCheckBox
        '
        Me.MagazzinoCheckBox.AutoSize = True
        Me.MagazzinoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DocumentiBindingSource, "Magazzino", True))
        Me.MagazzinoCheckBox.Location = New System.Drawing.Point(384, 18)
        Me.MagazzinoCheckBox.Name = "MagazzinoCheckBox"
        Me.MagazzinoCheckBox.Size = New System.Drawing.Size(144, 17)
        Me.MagazzinoCheckBox.TabIndex = 64
        Me.MagazzinoCheckBox.TabStop = False
        Me.MagazzinoCheckBox.Text = "Fattura accompagnatoria"
        Me.MagazzinoCheckBox.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(485, 635)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(120, 43)
        Me.ListBox2.TabIndex = 63
        Me.ListBox2.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(359, 634)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 43)
        Me.ListBox1.TabIndex = 4
        Me.ListBox1.Visible = False
        '
        'Condizioni_di_pagamentoTextBox
        '
        Me.Condizioni_di_pagamentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Modalità di pagamento", True))
        Me.Condizioni_di_pagamentoTextBox.Location = New System.Drawing.Point(141, 389)
        Me.Condizioni_di_pagamentoTextBox.MaxLength = 255
        Me.Condizioni_di_pagamentoTextBox.Name = "Condizioni_di_pagamentoTextBox"
        Me.Condizioni_di_pagamentoTextBox.Size = New System.Drawing.Size(309, 20)
        Me.Condizioni_di_pagamentoTextBox.TabIndex = 62
        '
        'DataDateTimePicker
        '
        Me.DataDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Data", True))
        Me.DataDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DataDateTimePicker.Location = New System.Drawing.Point(241, 15)
        Me.DataDateTimePicker.Name = "DataDateTimePicker"
        Me.DataDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.DataDateTimePicker.TabIndex = 1
        '
        'TotaleLabel1
        '
        Me.TotaleLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Totale", True))
        Me.TotaleLabel1.Location = New System.Drawing.Point(118, 716)
        Me.TotaleLabel1.Name = "TotaleLabel1"
        Me.TotaleLabel1.Size = New System.Drawing.Size(100, 23)
        Me.TotaleLabel1.TabIndex = 60
        Me.TotaleLabel1.Text = "Label1"
        Me.TotaleLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(NazioneLabel)
        Me.GroupBox2.Controls.Add(Me.NazioneTextBox)
        Me.GroupBox2.Controls.Add(ProvinciaLabel)
        Me.GroupBox2.Controls.Add(Me.ProvinciaTextBox)
        Me.GroupBox2.Controls.Add(CittaLabel)
        Me.GroupBox2.Controls.Add(Me.CittaTextBox)
        Me.GroupBox2.Controls.Add(CAPLabel)
        Me.GroupBox2.Controls.Add(Me.CAPTextBox)
        Me.GroupBox2.Controls.Add(Ragione_socialeLabel)
        Me.GroupBox2.Controls.Add(Me.Ragione_socialeTextBox)
        Me.GroupBox2.Controls.Add(IndirizzoLabel)
        Me.GroupBox2.Controls.Add(Me.IndirizzoTextBox)
        Me.GroupBox2.Controls.Add(DestinazioneLabel)
        Me.GroupBox2.Controls.Add(Me.DestinazioneTextBox)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Codice_fiscaleLabel)
        Me.GroupBox2.Controls.Add(Me.Codice_fiscaleTextBox)
        Me.GroupBox2.Controls.Add(Partita_IVALabel)
        Me.GroupBox2.Controls.Add(Me.Partita_IVATextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 57)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(611, 313)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Destinatario"
        '
        'Button8
        '
        Me.Button8.AutoSize = True
        Me.Button8.Location = New System.Drawing.Point(18, 154)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(121, 23)
        Me.Button8.TabIndex = 82
        Me.Button8.TabStop = False
        Me.Button8.Text = "Seleziona un socio..."
        Me.Button8.UseVisualStyleBackColor = True
        '
        'NazioneTextBox
        '
        Me.NazioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Nazione", True))
        Me.NazioneTextBox.Location = New System.Drawing.Point(375, 97)
        Me.NazioneTextBox.MaxLength = 255
        Me.NazioneTextBox.Name = "NazioneTextBox"
        Me.NazioneTextBox.Size = New System.Drawing.Size(167, 20)
        Me.NazioneTextBox.TabIndex = 8
        '
        'ProvinciaTextBox
        '
        Me.ProvinciaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Provincia", True))
        Me.ProvinciaTextBox.Location = New System.Drawing.Point(253, 97)
        Me.ProvinciaTextBox.MaxLength = 50
        Me.ProvinciaTextBox.Name = "ProvinciaTextBox"
        Me.ProvinciaTextBox.Size = New System.Drawing.Size(35, 20)
        Me.ProvinciaTextBox.TabIndex = 7
        '
        'CittaTextBox
        '
        Me.CittaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Citta", True))
        Me.CittaTextBox.Location = New System.Drawing.Point(375, 71)
        Me.CittaTextBox.MaxLength = 255
        Me.CittaTextBox.Name = "CittaTextBox"
        Me.CittaTextBox.Size = New System.Drawing.Size(180, 20)
        Me.CittaTextBox.TabIndex = 6
        '
        'CAPTextBox
        '
        Me.CAPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "CAP", True))
        Me.CAPTextBox.Location = New System.Drawing.Point(253, 71)
        Me.CAPTextBox.MaxLength = 50
        Me.CAPTextBox.Name = "CAPTextBox"
        Me.CAPTextBox.Size = New System.Drawing.Size(45, 20)
        Me.CAPTextBox.TabIndex = 5
        '
        'Ragione_socialeTextBox
        '
        Me.Ragione_socialeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Ragione sociale", True))
        Me.Ragione_socialeTextBox.Location = New System.Drawing.Point(253, 16)
        Me.Ragione_socialeTextBox.MaxLength = 255
        Me.Ragione_socialeTextBox.Name = "Ragione_socialeTextBox"
        Me.Ragione_socialeTextBox.Size = New System.Drawing.Size(338, 20)
        Me.Ragione_socialeTextBox.TabIndex = 3
        '
        'IndirizzoTextBox
        '
        Me.IndirizzoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Indirizzo", True))
        Me.IndirizzoTextBox.Location = New System.Drawing.Point(253, 45)
        Me.IndirizzoTextBox.MaxLength = 255
        Me.IndirizzoTextBox.Name = "IndirizzoTextBox"
        Me.IndirizzoTextBox.Size = New System.Drawing.Size(316, 20)
        Me.IndirizzoTextBox.TabIndex = 4
        '
        'DestinazioneTextBox
        '
        Me.DestinazioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Destinazione", True))
        Me.DestinazioneTextBox.Location = New System.Drawing.Point(253, 210)
        Me.DestinazioneTextBox.MaxLength = 255
        Me.DestinazioneTextBox.Multiline = True
        Me.DestinazioneTextBox.Name = "DestinazioneTextBox"
        Me.DestinazioneTextBox.Size = New System.Drawing.Size(338, 83)
        Me.DestinazioneTextBox.TabIndex = 11
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.Location = New System.Drawing.Point(18, 125)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.TabStop = False
        Me.Button1.Text = "Seleziona un cliente..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Codice_fiscaleTextBox
        '
        Me.Codice_fiscaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Codice fiscale", True))
        Me.Codice_fiscaleTextBox.Location = New System.Drawing.Point(253, 140)
        Me.Codice_fiscaleTextBox.MaxLength = 50
        Me.Codice_fiscaleTextBox.Name = "Codice_fiscaleTextBox"
        Me.Codice_fiscaleTextBox.Size = New System.Drawing.Size(126, 20)
        Me.Codice_fiscaleTextBox.TabIndex = 9
        '
        'Partita_IVATextBox
        '
        Me.Partita_IVATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Partita IVA", True))
        Me.Partita_IVATextBox.Location = New System.Drawing.Point(253, 166)
        Me.Partita_IVATextBox.MaxLength = 50
        Me.Partita_IVATextBox.Name = "Partita_IVATextBox"
        Me.Partita_IVATextBox.Size = New System.Drawing.Size(103, 20)
        Me.Partita_IVATextBox.TabIndex = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.ListView1)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 467)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(607, 145)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Articoli e prestazioni"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(181, 116)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(122, 23)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "Inserisci servizio..."
        Me.Button6.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.Location = New System.Drawing.Point(7, 19)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(589, 91)
        Me.ListView1.TabIndex = 4
        Me.ListView1.TabStop = False
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Codice"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Descrizione"
        Me.ColumnHeader2.Width = 220
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "UM"
        Me.ColumnHeader3.Width = 32
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Quantità"
        Me.ColumnHeader4.Width = 57
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Prezzo"
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Sconto %"
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Importo"
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "IVA"
        Me.ColumnHeader8.Width = 33
        '
        'Button5
        '
        Me.Button5.AutoSize = True
        Me.Button5.Location = New System.Drawing.Point(309, 116)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(112, 23)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "Inserisci riga libera..."
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(521, 116)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Elimina"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(440, 116)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Modifica"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.Location = New System.Drawing.Point(6, 116)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(169, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Inserisci articolo da anagrafica..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Condizioni_di_pagamentoComboBox
        '
        Me.Condizioni_di_pagamentoComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Condizioni_di_pagamentoComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Condizioni_di_pagamentoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Modalità di pagamento", True))
        Me.Condizioni_di_pagamentoComboBox.FormattingEnabled = True
        Me.Condizioni_di_pagamentoComboBox.Location = New System.Drawing.Point(142, 389)
        Me.Condizioni_di_pagamentoComboBox.MaxLength = 255
        Me.Condizioni_di_pagamentoComboBox.Name = "Condizioni_di_pagamentoComboBox"
        Me.Condizioni_di_pagamentoComboBox.Size = New System.Drawing.Size(308, 21)
        Me.Condizioni_di_pagamentoComboBox.TabIndex = 13
        '
        'NumeroTextBox
        '
        Me.NumeroTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.NumeroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Numero", True))
        Me.NumeroTextBox.Location = New System.Drawing.Point(93, 15)
        Me.NumeroTextBox.MaxLength = 7
        Me.NumeroTextBox.Name = "NumeroTextBox"
        Me.NumeroTextBox.ReadOnly = True
        Me.NumeroTextBox.Size = New System.Drawing.Size(90, 20)
        Me.NumeroTextBox.TabIndex = 0
        '
        'DataTextBox
        '
        Me.DataTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Data", True))
        Me.DataTextBox.Location = New System.Drawing.Point(241, 15)
        Me.DataTextBox.Name = "DataTextBox"
        Me.DataTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DataTextBox.TabIndex = 5
        '
        'Spese_bancarieTextBox
        '
        Me.Spese_bancarieTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Spese bancarie", True))
        Me.Spese_bancarieTextBox.Location = New System.Drawing.Point(114, 661)
        Me.Spese_bancarieTextBox.MaxLength = 50
        Me.Spese_bancarieTextBox.Name = "Spese_bancarieTextBox"
        Me.Spese_bancarieTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Spese_bancarieTextBox.TabIndex = 19
        Me.Spese_bancarieTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Spese_di_trasportoTextBox
        '
        Me.Spese_di_trasportoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Spese di trasporto", True))
        Me.Spese_di_trasportoTextBox.Location = New System.Drawing.Point(114, 635)
        Me.Spese_di_trasportoTextBox.MaxLength = 50
        Me.Spese_di_trasportoTextBox.Name = "Spese_di_trasportoTextBox"
        Me.Spese_di_trasportoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Spese_di_trasportoTextBox.TabIndex = 18
        Me.Spese_di_trasportoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.Ora_inizio_trasportoDateTimePicker)
        Me.TabPage2.Controls.Add(Me.Data_inizio_trasportoDateTimePicker)
        Me.TabPage2.Controls.Add(NoteLabel1)
        Me.TabPage2.Controls.Add(Me.NoteTextBox1)
        Me.TabPage2.Controls.Add(Aspetto_esteriore_dei_beniLabel)
        Me.TabPage2.Controls.Add(Me.Aspetto_esteriore_dei_beniTextBox)
        Me.TabPage2.Controls.Add(Peso_lordoLabel)
        Me.TabPage2.Controls.Add(Me.Peso_lordoTextBox)
        Me.TabPage2.Controls.Add(ColliLabel)
        Me.TabPage2.Controls.Add(Me.ColliTextBox)
        Me.TabPage2.Controls.Add(PortoLabel)
        Me.TabPage2.Controls.Add(Me.PortoTextBox)
        Me.TabPage2.Controls.Add(Trasporto_a_cura_diLabel)
        Me.TabPage2.Controls.Add(Me.Trasporto_a_cura_diTextBox)
        Me.TabPage2.Controls.Add(Data_inizio_trasportoLabel)
        Me.TabPage2.Controls.Add(Me.Data_inizio_trasportoTextBox)
        Me.TabPage2.Controls.Add(Ora_inizio_trasportoLabel)
        Me.TabPage2.Controls.Add(Me.Ora_inizio_trasportoTextBox)
        Me.TabPage2.Controls.Add(VettoreLabel)
        Me.TabPage2.Controls.Add(Me.VettoreTextBox)
        Me.TabPage2.Controls.Add(Causale_del_trasportoLabel)
        Me.TabPage2.Controls.Add(Me.Causale_del_trasportoTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(654, 383)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Altro"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Ora_inizio_trasportoDateTimePicker
        '
        Me.Ora_inizio_trasportoDateTimePicker.CustomFormat = "H:mm"
        Me.Ora_inizio_trasportoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DocumentiBindingSource, "Ora inizio trasporto", True))
        Me.Ora_inizio_trasportoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Ora_inizio_trasportoDateTimePicker.Location = New System.Drawing.Point(141, 193)
        Me.Ora_inizio_trasportoDateTimePicker.Name = "Ora_inizio_trasportoDateTimePicker"
        Me.Ora_inizio_trasportoDateTimePicker.ShowUpDown = True
        Me.Ora_inizio_trasportoDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.Ora_inizio_trasportoDateTimePicker.TabIndex = 69
        '
        'Data_inizio_trasportoDateTimePicker
        '
        Me.Data_inizio_trasportoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Data inizio trasporto", True))
        Me.Data_inizio_trasportoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Data_inizio_trasportoDateTimePicker.Location = New System.Drawing.Point(141, 167)
        Me.Data_inizio_trasportoDateTimePicker.Name = "Data_inizio_trasportoDateTimePicker"
        Me.Data_inizio_trasportoDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.Data_inizio_trasportoDateTimePicker.TabIndex = 68
        '
        'NoteTextBox1
        '
        Me.NoteTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Note", True))
        Me.NoteTextBox1.Location = New System.Drawing.Point(141, 11)
        Me.NoteTextBox1.MaxLength = 255
        Me.NoteTextBox1.Name = "NoteTextBox1"
        Me.NoteTextBox1.Size = New System.Drawing.Size(488, 20)
        Me.NoteTextBox1.TabIndex = 49
        '
        'Aspetto_esteriore_dei_beniTextBox
        '
        Me.Aspetto_esteriore_dei_beniTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Aspetto esteriore dei beni", True))
        Me.Aspetto_esteriore_dei_beniTextBox.Location = New System.Drawing.Point(141, 37)
        Me.Aspetto_esteriore_dei_beniTextBox.MaxLength = 50
        Me.Aspetto_esteriore_dei_beniTextBox.Name = "Aspetto_esteriore_dei_beniTextBox"
        Me.Aspetto_esteriore_dei_beniTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Aspetto_esteriore_dei_beniTextBox.TabIndex = 51
        '
        'Peso_lordoTextBox
        '
        Me.Peso_lordoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Peso lordo", True))
        Me.Peso_lordoTextBox.Location = New System.Drawing.Point(141, 63)
        Me.Peso_lordoTextBox.MaxLength = 50
        Me.Peso_lordoTextBox.Name = "Peso_lordoTextBox"
        Me.Peso_lordoTextBox.Size = New System.Drawing.Size(70, 20)
        Me.Peso_lordoTextBox.TabIndex = 53
        '
        'ColliTextBox
        '
        Me.ColliTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Colli", True))
        Me.ColliTextBox.Location = New System.Drawing.Point(141, 89)
        Me.ColliTextBox.MaxLength = 50
        Me.ColliTextBox.Name = "ColliTextBox"
        Me.ColliTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ColliTextBox.TabIndex = 55
        '
        'PortoTextBox
        '
        Me.PortoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Porto", True))
        Me.PortoTextBox.Location = New System.Drawing.Point(141, 115)
        Me.PortoTextBox.MaxLength = 50
        Me.PortoTextBox.Name = "PortoTextBox"
        Me.PortoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PortoTextBox.TabIndex = 57
        '
        'Trasporto_a_cura_diTextBox
        '
        Me.Trasporto_a_cura_diTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Trasporto a cura di", True))
        Me.Trasporto_a_cura_diTextBox.Location = New System.Drawing.Point(141, 141)
        Me.Trasporto_a_cura_diTextBox.MaxLength = 50
        Me.Trasporto_a_cura_diTextBox.Name = "Trasporto_a_cura_diTextBox"
        Me.Trasporto_a_cura_diTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Trasporto_a_cura_diTextBox.TabIndex = 59
        '
        'Data_inizio_trasportoTextBox
        '
        Me.Data_inizio_trasportoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Data inizio trasporto", True))
        Me.Data_inizio_trasportoTextBox.Location = New System.Drawing.Point(141, 167)
        Me.Data_inizio_trasportoTextBox.Name = "Data_inizio_trasportoTextBox"
        Me.Data_inizio_trasportoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Data_inizio_trasportoTextBox.TabIndex = 61
        '
        'Ora_inizio_trasportoTextBox
        '
        Me.Ora_inizio_trasportoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Ora inizio trasporto", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "t"))
        Me.Ora_inizio_trasportoTextBox.Location = New System.Drawing.Point(141, 193)
        Me.Ora_inizio_trasportoTextBox.Name = "Ora_inizio_trasportoTextBox"
        Me.Ora_inizio_trasportoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Ora_inizio_trasportoTextBox.TabIndex = 63
        '
        'VettoreTextBox
        '
        Me.VettoreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Vettore", True))
        Me.VettoreTextBox.Location = New System.Drawing.Point(141, 219)
        Me.VettoreTextBox.MaxLength = 255
        Me.VettoreTextBox.Name = "VettoreTextBox"
        Me.VettoreTextBox.Size = New System.Drawing.Size(354, 20)
        Me.VettoreTextBox.TabIndex = 65
        '
        'Causale_del_trasportoTextBox
        '
        Me.Causale_del_trasportoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DocumentiBindingSource, "Causale del trasporto", True))
        Me.Causale_del_trasportoTextBox.Location = New System.Drawing.Point(141, 245)
        Me.Causale_del_trasportoTextBox.MaxLength = 50
        Me.Causale_del_trasportoTextBox.Name = "Causale_del_trasportoTextBox"
        Me.Causale_del_trasportoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Causale_del_trasportoTextBox.TabIndex = 67
        '
        'DocumentiTableAdapter
        '
        Me.DocumentiTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.DocumentiTableAdapter = Me.DocumentiTableAdapter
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
        'Documenti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Documenti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Documenti"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.ClientiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
