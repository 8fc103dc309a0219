<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AFornitori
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NoteLabel As System.Windows.Forms.Label
        Dim CodiceLabel As System.Windows.Forms.Label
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
        Dim BancaLabel As System.Windows.Forms.Label
        Dim Codice_IBANLabel As System.Windows.Forms.Label
        Dim Codice_BICLabel As System.Windows.Forms.Label
        Dim C_I_A_A_Label As System.Windows.Forms.Label
        Dim Registro_IVALabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AFornitori))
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
        Me.BtnStampa = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ElencoToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchedaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnPersonalizza = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ElencoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchedaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.AutDatiPersCheckBox = New System.Windows.Forms.CheckBox()
        Me.FornitoriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet = New WindowApplication1.BaseDataSet()
        Me.Registro_IVATextBox = New System.Windows.Forms.TextBox()
        Me.C_I_A_A_TextBox = New System.Windows.Forms.TextBox()
        Me.Codice_BICTextBox = New System.Windows.Forms.TextBox()
        Me.Codice_IBANTextBox = New System.Windows.Forms.TextBox()
        Me.BancaTextBox = New System.Windows.Forms.TextBox()
        Me.Partita_IVATextBox = New System.Windows.Forms.TextBox()
        Me.Codice_fiscaleTextBox = New System.Windows.Forms.TextBox()
        Me.WebTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.CellulareTextBox = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.TelefonoTextBox = New System.Windows.Forms.TextBox()
        Me.NazioneTextBox = New System.Windows.Forms.TextBox()
        Me.ProvinciaTextBox = New System.Windows.Forms.TextBox()
        Me.CittaTextBox = New System.Windows.Forms.TextBox()
        Me.CAPTextBox = New System.Windows.Forms.TextBox()
        Me.IndirizzoTextBox = New System.Windows.Forms.TextBox()
        Me.Ragione_socialeTextBox = New System.Windows.Forms.TextBox()
        Me.CodiceTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.NoteTextBox = New System.Windows.Forms.TextBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.FornitoriDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Citta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FornitoriTableAdapter = New WindowApplication1.BaseDataSetTableAdapters.FornitoriTableAdapter()
        Me.TableAdapterManager = New WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.BtnSeleziona = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnFiltro = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnChiudi = New System.Windows.Forms.ToolStripButton()
        NoteLabel = New System.Windows.Forms.Label()
        CodiceLabel = New System.Windows.Forms.Label()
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
        BancaLabel = New System.Windows.Forms.Label()
        Codice_IBANLabel = New System.Windows.Forms.Label()
        Codice_BICLabel = New System.Windows.Forms.Label()
        C_I_A_A_Label = New System.Windows.Forms.Label()
        Registro_IVALabel = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.FornitoriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.FornitoriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CodiceLabel.Location = New System.Drawing.Point(20, 9)
        CodiceLabel.Name = "CodiceLabel"
        CodiceLabel.Size = New System.Drawing.Size(43, 13)
        CodiceLabel.TabIndex = 0
        CodiceLabel.Text = "Codice:"
        '
        'Ragione_socialeLabel
        '
        Ragione_socialeLabel.AutoSize = True
        Ragione_socialeLabel.Location = New System.Drawing.Point(20, 48)
        Ragione_socialeLabel.Name = "Ragione_socialeLabel"
        Ragione_socialeLabel.Size = New System.Drawing.Size(86, 13)
        Ragione_socialeLabel.TabIndex = 2
        Ragione_socialeLabel.Text = "Ragione sociale:"
        '
        'IndirizzoLabel
        '
        IndirizzoLabel.AutoSize = True
        IndirizzoLabel.Location = New System.Drawing.Point(20, 142)
        IndirizzoLabel.Name = "IndirizzoLabel"
        IndirizzoLabel.Size = New System.Drawing.Size(48, 13)
        IndirizzoLabel.TabIndex = 4
        IndirizzoLabel.Text = "Indirizzo:"
        '
        'CAPLabel
        '
        CAPLabel.AutoSize = True
        CAPLabel.Location = New System.Drawing.Point(20, 168)
        CAPLabel.Name = "CAPLabel"
        CAPLabel.Size = New System.Drawing.Size(31, 13)
        CAPLabel.TabIndex = 6
        CAPLabel.Text = "CAP:"
        '
        'CittaLabel
        '
        CittaLabel.AutoSize = True
        CittaLabel.Location = New System.Drawing.Point(172, 168)
        CittaLabel.Name = "CittaLabel"
        CittaLabel.Size = New System.Drawing.Size(31, 13)
        CittaLabel.TabIndex = 8
        CittaLabel.Text = "Città:"
        '
        'ProvinciaLabel
        '
        ProvinciaLabel.AutoSize = True
        ProvinciaLabel.Location = New System.Drawing.Point(20, 194)
        ProvinciaLabel.Name = "ProvinciaLabel"
        ProvinciaLabel.Size = New System.Drawing.Size(54, 13)
        ProvinciaLabel.TabIndex = 10
        ProvinciaLabel.Text = "Provincia:"
        '
        'NazioneLabel
        '
        NazioneLabel.AutoSize = True
        NazioneLabel.Location = New System.Drawing.Point(172, 194)
        NazioneLabel.Name = "NazioneLabel"
        NazioneLabel.Size = New System.Drawing.Size(49, 13)
        NazioneLabel.TabIndex = 12
        NazioneLabel.Text = "Nazione:"
        '
        'TelefonoLabel
        '
        TelefonoLabel.AutoSize = True
        TelefonoLabel.Location = New System.Drawing.Point(20, 236)
        TelefonoLabel.Name = "TelefonoLabel"
        TelefonoLabel.Size = New System.Drawing.Size(52, 13)
        TelefonoLabel.TabIndex = 14
        TelefonoLabel.Text = "Telefono:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(24, 288)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(27, 13)
        FaxLabel.TabIndex = 16
        FaxLabel.Text = "Fax:"
        '
        'CellulareLabel
        '
        CellulareLabel.AutoSize = True
        CellulareLabel.Location = New System.Drawing.Point(24, 262)
        CellulareLabel.Name = "CellulareLabel"
        CellulareLabel.Size = New System.Drawing.Size(50, 13)
        CellulareLabel.TabIndex = 18
        CellulareLabel.Text = "Cellulare:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(24, 314)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 20
        EmailLabel.Text = "Email:"
        '
        'WebLabel
        '
        WebLabel.AutoSize = True
        WebLabel.Location = New System.Drawing.Point(24, 340)
        WebLabel.Name = "WebLabel"
        WebLabel.Size = New System.Drawing.Size(33, 13)
        WebLabel.TabIndex = 22
        WebLabel.Text = "Web:"
        '
        'Codice_fiscaleLabel
        '
        Codice_fiscaleLabel.AutoSize = True
        Codice_fiscaleLabel.Location = New System.Drawing.Point(20, 74)
        Codice_fiscaleLabel.Name = "Codice_fiscaleLabel"
        Codice_fiscaleLabel.Size = New System.Drawing.Size(76, 13)
        Codice_fiscaleLabel.TabIndex = 24
        Codice_fiscaleLabel.Text = "Codice fiscale:"
        '
        'Partita_IVALabel
        '
        Partita_IVALabel.AutoSize = True
        Partita_IVALabel.Location = New System.Drawing.Point(20, 100)
        Partita_IVALabel.Name = "Partita_IVALabel"
        Partita_IVALabel.Size = New System.Drawing.Size(60, 13)
        Partita_IVALabel.TabIndex = 26
        Partita_IVALabel.Text = "Partita IVA:"
        '
        'BancaLabel
        '
        BancaLabel.AutoSize = True
        BancaLabel.Location = New System.Drawing.Point(24, 379)
        BancaLabel.Name = "BancaLabel"
        BancaLabel.Size = New System.Drawing.Size(41, 13)
        BancaLabel.TabIndex = 28
        BancaLabel.Text = "Banca:"
        '
        'Codice_IBANLabel
        '
        Codice_IBANLabel.AutoSize = True
        Codice_IBANLabel.Location = New System.Drawing.Point(24, 405)
        Codice_IBANLabel.Name = "Codice_IBANLabel"
        Codice_IBANLabel.Size = New System.Drawing.Size(71, 13)
        Codice_IBANLabel.TabIndex = 30
        Codice_IBANLabel.Text = "Codice IBAN:"
        '
        'Codice_BICLabel
        '
        Codice_BICLabel.AutoSize = True
        Codice_BICLabel.Location = New System.Drawing.Point(24, 431)
        Codice_BICLabel.Name = "Codice_BICLabel"
        Codice_BICLabel.Size = New System.Drawing.Size(63, 13)
        Codice_BICLabel.TabIndex = 32
        Codice_BICLabel.Text = "Codice BIC:"
        '
        'C_I_A_A_Label
        '
        C_I_A_A_Label.AutoSize = True
        C_I_A_A_Label.Location = New System.Drawing.Point(24, 469)
        C_I_A_A_Label.Name = "C_I_A_A_Label"
        C_I_A_A_Label.Size = New System.Drawing.Size(46, 13)
        C_I_A_A_Label.TabIndex = 34
        C_I_A_A_Label.Text = "C I A A :"
        '
        'Registro_IVALabel
        '
        Registro_IVALabel.AutoSize = True
        Registro_IVALabel.Location = New System.Drawing.Point(24, 495)
        Registro_IVALabel.Name = "Registro_IVALabel"
        Registro_IVALabel.Size = New System.Drawing.Size(69, 13)
        Registro_IVALabel.TabIndex = 36
        Registro_IVALabel.Text = "Registro IVA:"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNuovo, Me.BtnModifica, Me.ToolStripSeparator3, Me.BtnSalva, Me.BtnAnnulla, Me.ToolStripSeparator4, Me.BtnElimina, Me.ToolStripSeparator1, Me.BtnCerca, Me.ToolStripSeparator2, Me.BtnStampa, Me.BtnPersonalizza})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(122, 566)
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(670, 409)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.AutDatiPersCheckBox)
        Me.TabPage1.Controls.Add(Registro_IVALabel)
        Me.TabPage1.Controls.Add(Me.Registro_IVATextBox)
        Me.TabPage1.Controls.Add(C_I_A_A_Label)
        Me.TabPage1.Controls.Add(Me.C_I_A_A_TextBox)
        Me.TabPage1.Controls.Add(Codice_BICLabel)
        Me.TabPage1.Controls.Add(Me.Codice_BICTextBox)
        Me.TabPage1.Controls.Add(Codice_IBANLabel)
        Me.TabPage1.Controls.Add(Me.Codice_IBANTextBox)
        Me.TabPage1.Controls.Add(BancaLabel)
        Me.TabPage1.Controls.Add(Me.BancaTextBox)
        Me.TabPage1.Controls.Add(Partita_IVALabel)
        Me.TabPage1.Controls.Add(Me.Partita_IVATextBox)
        Me.TabPage1.Controls.Add(Codice_fiscaleLabel)
        Me.TabPage1.Controls.Add(Me.Codice_fiscaleTextBox)
        Me.TabPage1.Controls.Add(WebLabel)
        Me.TabPage1.Controls.Add(Me.WebTextBox)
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
        Me.TabPage1.Controls.Add(Ragione_socialeLabel)
        Me.TabPage1.Controls.Add(Me.Ragione_socialeTextBox)
        Me.TabPage1.Controls.Add(CodiceLabel)
        Me.TabPage1.Controls.Add(Me.CodiceTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(662, 383)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dettagli"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'AutDatiPersCheckBox
        '
        Me.AutDatiPersCheckBox.AutoSize = True
        Me.AutDatiPersCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FornitoriBindingSource, "AutDatiPers", True))
        Me.AutDatiPersCheckBox.Location = New System.Drawing.Point(27, 529)
        Me.AutDatiPersCheckBox.Name = "AutDatiPersCheckBox"
        Me.AutDatiPersCheckBox.Size = New System.Drawing.Size(424, 17)
        Me.AutDatiPersCheckBox.TabIndex = 19
        Me.AutDatiPersCheckBox.Text = "Autorizza il trattamento dei dati personali ai sensi del D. Lgs n196 del 30 giugn" & _
    "o 2003"
        Me.AutDatiPersCheckBox.UseVisualStyleBackColor = True
        '
        'FornitoriBindingSource
        '
        Me.FornitoriBindingSource.DataMember = "Fornitori"
        Me.FornitoriBindingSource.DataSource = Me.BaseDataSet
        '
        'BaseDataSet
        '
        Me.BaseDataSet.DataSetName = "BaseDataSet"
        Me.BaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Registro_IVATextBox
        '
        Me.Registro_IVATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Registro IVA", True))
        Me.Registro_IVATextBox.Location = New System.Drawing.Point(112, 492)
        Me.Registro_IVATextBox.MaxLength = 50
        Me.Registro_IVATextBox.Name = "Registro_IVATextBox"
        Me.Registro_IVATextBox.Size = New System.Drawing.Size(134, 20)
        Me.Registro_IVATextBox.TabIndex = 18
        '
        'C_I_A_A_TextBox
        '
        Me.C_I_A_A_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "CCIAA", True))
        Me.C_I_A_A_TextBox.Location = New System.Drawing.Point(112, 466)
        Me.C_I_A_A_TextBox.MaxLength = 50
        Me.C_I_A_A_TextBox.Name = "C_I_A_A_TextBox"
        Me.C_I_A_A_TextBox.Size = New System.Drawing.Size(134, 20)
        Me.C_I_A_A_TextBox.TabIndex = 17
        '
        'Codice_BICTextBox
        '
        Me.Codice_BICTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Codice BIC", True))
        Me.Codice_BICTextBox.Location = New System.Drawing.Point(112, 428)
        Me.Codice_BICTextBox.MaxLength = 50
        Me.Codice_BICTextBox.Name = "Codice_BICTextBox"
        Me.Codice_BICTextBox.Size = New System.Drawing.Size(211, 20)
        Me.Codice_BICTextBox.TabIndex = 16
        '
        'Codice_IBANTextBox
        '
        Me.Codice_IBANTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Codice IBAN", True))
        Me.Codice_IBANTextBox.Location = New System.Drawing.Point(112, 402)
        Me.Codice_IBANTextBox.MaxLength = 50
        Me.Codice_IBANTextBox.Name = "Codice_IBANTextBox"
        Me.Codice_IBANTextBox.Size = New System.Drawing.Size(211, 20)
        Me.Codice_IBANTextBox.TabIndex = 15
        '
        'BancaTextBox
        '
        Me.BancaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Banca", True))
        Me.BancaTextBox.Location = New System.Drawing.Point(112, 376)
        Me.BancaTextBox.MaxLength = 255
        Me.BancaTextBox.Name = "BancaTextBox"
        Me.BancaTextBox.Size = New System.Drawing.Size(331, 20)
        Me.BancaTextBox.TabIndex = 14
        '
        'Partita_IVATextBox
        '
        Me.Partita_IVATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Partita IVA", True))
        Me.Partita_IVATextBox.Location = New System.Drawing.Point(112, 97)
        Me.Partita_IVATextBox.MaxLength = 50
        Me.Partita_IVATextBox.Name = "Partita_IVATextBox"
        Me.Partita_IVATextBox.Size = New System.Drawing.Size(113, 20)
        Me.Partita_IVATextBox.TabIndex = 3
        '
        'Codice_fiscaleTextBox
        '
        Me.Codice_fiscaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Codice fiscale", True))
        Me.Codice_fiscaleTextBox.Location = New System.Drawing.Point(113, 71)
        Me.Codice_fiscaleTextBox.MaxLength = 50
        Me.Codice_fiscaleTextBox.Name = "Codice_fiscaleTextBox"
        Me.Codice_fiscaleTextBox.Size = New System.Drawing.Size(134, 20)
        Me.Codice_fiscaleTextBox.TabIndex = 2
        '
        'WebTextBox
        '
        Me.WebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Web", True))
        Me.WebTextBox.Location = New System.Drawing.Point(112, 337)
        Me.WebTextBox.MaxLength = 255
        Me.WebTextBox.Name = "WebTextBox"
        Me.WebTextBox.Size = New System.Drawing.Size(331, 20)
        Me.WebTextBox.TabIndex = 13
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(112, 311)
        Me.EmailTextBox.MaxLength = 255
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(216, 20)
        Me.EmailTextBox.TabIndex = 12
        '
        'CellulareTextBox
        '
        Me.CellulareTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Cellulare", True))
        Me.CellulareTextBox.Location = New System.Drawing.Point(112, 259)
        Me.CellulareTextBox.MaxLength = 255
        Me.CellulareTextBox.Name = "CellulareTextBox"
        Me.CellulareTextBox.Size = New System.Drawing.Size(177, 20)
        Me.CellulareTextBox.TabIndex = 10
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(112, 285)
        Me.FaxTextBox.MaxLength = 255
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(177, 20)
        Me.FaxTextBox.TabIndex = 11
        '
        'TelefonoTextBox
        '
        Me.TelefonoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Telefono", True))
        Me.TelefonoTextBox.Location = New System.Drawing.Point(112, 233)
        Me.TelefonoTextBox.MaxLength = 255
        Me.TelefonoTextBox.Name = "TelefonoTextBox"
        Me.TelefonoTextBox.Size = New System.Drawing.Size(177, 20)
        Me.TelefonoTextBox.TabIndex = 9
        '
        'NazioneTextBox
        '
        Me.NazioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Nazione", True))
        Me.NazioneTextBox.Location = New System.Drawing.Point(227, 191)
        Me.NazioneTextBox.MaxLength = 255
        Me.NazioneTextBox.Name = "NazioneTextBox"
        Me.NazioneTextBox.Size = New System.Drawing.Size(206, 20)
        Me.NazioneTextBox.TabIndex = 8
        '
        'ProvinciaTextBox
        '
        Me.ProvinciaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Provincia", True))
        Me.ProvinciaTextBox.Location = New System.Drawing.Point(113, 191)
        Me.ProvinciaTextBox.MaxLength = 50
        Me.ProvinciaTextBox.Name = "ProvinciaTextBox"
        Me.ProvinciaTextBox.Size = New System.Drawing.Size(27, 20)
        Me.ProvinciaTextBox.TabIndex = 7
        '
        'CittaTextBox
        '
        Me.CittaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Citta", True))
        Me.CittaTextBox.Location = New System.Drawing.Point(227, 165)
        Me.CittaTextBox.MaxLength = 255
        Me.CittaTextBox.Name = "CittaTextBox"
        Me.CittaTextBox.Size = New System.Drawing.Size(216, 20)
        Me.CittaTextBox.TabIndex = 6
        '
        'CAPTextBox
        '
        Me.CAPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "CAP", True))
        Me.CAPTextBox.Location = New System.Drawing.Point(113, 165)
        Me.CAPTextBox.MaxLength = 50
        Me.CAPTextBox.Name = "CAPTextBox"
        Me.CAPTextBox.Size = New System.Drawing.Size(44, 20)
        Me.CAPTextBox.TabIndex = 5
        '
        'IndirizzoTextBox
        '
        Me.IndirizzoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Indirizzo", True))
        Me.IndirizzoTextBox.Location = New System.Drawing.Point(113, 139)
        Me.IndirizzoTextBox.MaxLength = 255
        Me.IndirizzoTextBox.Name = "IndirizzoTextBox"
        Me.IndirizzoTextBox.Size = New System.Drawing.Size(340, 20)
        Me.IndirizzoTextBox.TabIndex = 4
        '
        'Ragione_socialeTextBox
        '
        Me.Ragione_socialeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Ragione sociale", True))
        Me.Ragione_socialeTextBox.Location = New System.Drawing.Point(112, 45)
        Me.Ragione_socialeTextBox.MaxLength = 255
        Me.Ragione_socialeTextBox.Name = "Ragione_socialeTextBox"
        Me.Ragione_socialeTextBox.Size = New System.Drawing.Size(485, 20)
        Me.Ragione_socialeTextBox.TabIndex = 1
        '
        'CodiceTextBox
        '
        Me.CodiceTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.CodiceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Codice", True))
        Me.CodiceTextBox.Location = New System.Drawing.Point(112, 6)
        Me.CodiceTextBox.MaxLength = 50
        Me.CodiceTextBox.Name = "CodiceTextBox"
        Me.CodiceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CodiceTextBox.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(NoteLabel)
        Me.TabPage2.Controls.Add(Me.NoteTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(662, 383)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Annotazioni"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'NoteTextBox
        '
        Me.NoteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Note", True))
        Me.NoteTextBox.Location = New System.Drawing.Point(18, 31)
        Me.NoteTextBox.Multiline = True
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NoteTextBox.Size = New System.Drawing.Size(596, 330)
        Me.NoteTextBox.TabIndex = 20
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
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.FornitoriDataGridView)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(670, 566)
        Me.SplitContainer1.SplitterDistance = 153
        Me.SplitContainer1.TabIndex = 35
        Me.SplitContainer1.TabStop = False
        '
        'FornitoriDataGridView
        '
        Me.FornitoriDataGridView.AllowUserToAddRows = False
        Me.FornitoriDataGridView.AllowUserToDeleteRows = False
        Me.FornitoriDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.FornitoriDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.FornitoriDataGridView.AutoGenerateColumns = False
        Me.FornitoriDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.FornitoriDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FornitoriDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Citta})
        Me.FornitoriDataGridView.DataSource = Me.FornitoriBindingSource
        Me.FornitoriDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FornitoriDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.FornitoriDataGridView.Name = "FornitoriDataGridView"
        Me.FornitoriDataGridView.ReadOnly = True
        Me.FornitoriDataGridView.RowHeadersVisible = False
        Me.FornitoriDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.FornitoriDataGridView.Size = New System.Drawing.Size(670, 153)
        Me.FornitoriDataGridView.TabIndex = 33
        Me.FornitoriDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Codice"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Codice"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 65
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Ragione sociale"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Ragione sociale"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'Citta
        '
        Me.Citta.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Citta.DataPropertyName = "Citta"
        Me.Citta.HeaderText = "Città"
        Me.Citta.Name = "Citta"
        Me.Citta.ReadOnly = True
        Me.Citta.Width = 53
        '
        'FornitoriTableAdapter
        '
        Me.FornitoriTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AArticoliTableAdapter = Nothing
        Me.TableAdapterManager.AAziendaTableAdapter = Nothing
        Me.TableAdapterManager.APrestazioniTableAdapter = Nothing
        Me.TableAdapterManager.Articoli_FornitoriTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientiTableAdapter = Nothing
        Me.TableAdapterManager.CollaboratoriTableAdapter = Nothing
        Me.TableAdapterManager.CondizioniPagamentoTableAdapter = Nothing
        Me.TableAdapterManager.DatiArticoliTableAdapter = Nothing
        Me.TableAdapterManager.DConformitaTableAdapter = Nothing
        Me.TableAdapterManager.DocumentiTableAdapter = Nothing
        Me.TableAdapterManager.FornitoriTableAdapter = Me.FornitoriTableAdapter
        Me.TableAdapterManager.LavorazioniTableAdapter = Nothing
        Me.TableAdapterManager.ListiniTableAdapter = Nothing
        Me.TableAdapterManager.MagazziniTableAdapter = Nothing
        Me.TableAdapterManager.MagazzinoTableAdapter = Nothing
        Me.TableAdapterManager.PromozioniTableAdapter = Nothing
        Me.TableAdapterManager.TabCausaliMagazzinoTableAdapter = Nothing
        Me.TableAdapterManager.TabellaIVATableAdapter = Nothing
        Me.TableAdapterManager.TariffeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnSeleziona, Me.ToolStripSeparator5, Me.BtnFiltro, Me.ToolStripSeparator7, Me.BtnChiudi})
        Me.ToolStrip2.Location = New System.Drawing.Point(122, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(122, 566)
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
        Me.BtnSeleziona.Size = New System.Drawing.Size(119, 44)
        Me.BtnSeleziona.Text = "Seleziona"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(119, 6)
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
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(119, 6)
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
        'AFornitori
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "AFornitori"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anagrafica fornitori"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.FornitoriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.FornitoriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents AutDatiPersCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Registro_IVATextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_I_A_A_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Codice_BICTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Codice_IBANTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BancaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Partita_IVATextBox As System.Windows.Forms.TextBox
    Friend WithEvents Codice_fiscaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WebTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CellulareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NazioneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProvinciaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CittaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CAPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IndirizzoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ragione_socialeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodiceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents BaseDataSet As WindowApplication1.BaseDataSet
    Friend WithEvents FornitoriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FornitoriTableAdapter As WindowApplication1.BaseDataSetTableAdapters.FornitoriTableAdapter
    Friend WithEvents TableAdapterManager As WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FornitoriDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Citta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnSeleziona As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnFiltro As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnChiudi As System.Windows.Forms.ToolStripButton
End Class
