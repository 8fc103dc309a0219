<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OperazioniCassa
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
        Dim DataLabel As System.Windows.Forms.Label
        Dim DescrizioneLabel As System.Windows.Forms.Label
        Dim OperazioneLabel As System.Windows.Forms.Label
        Dim Cb1Label As System.Windows.Forms.Label
        Dim Conto_movimentatoLabel As System.Windows.Forms.Label
        Dim Conto_movimentato_2Label As System.Windows.Forms.Label
        Dim ContropartitaLabel As System.Windows.Forms.Label
        Dim VoceBilancioLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OperazioniCassa))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.ClientiDataGridView = New System.Windows.Forms.DataGridView
        Me.OperazioniCassaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet = New WindowApplication1.BaseDataSet
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button4 = New System.Windows.Forms.Button
        Me.DataTextBox = New System.Windows.Forms.TextBox
        Me.Cb2TextBox = New System.Windows.Forms.TextBox
        Me.VoceBilancioTextBox = New System.Windows.Forms.TextBox
        Me.Conto_movimentato_2TextBox = New System.Windows.Forms.TextBox
        Me.Conto_movimentatoTextBox = New System.Windows.Forms.TextBox
        Me.OperazioneTextBox = New System.Windows.Forms.TextBox
        Me.VoceBilancioComboBox = New System.Windows.Forms.ComboBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.BancaRadioButton = New System.Windows.Forms.RadioButton
        Me.CassaRadioButton = New System.Windows.Forms.RadioButton
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ContropartitaTextBox = New System.Windows.Forms.TextBox
        Me.Banca1RadioButton = New System.Windows.Forms.RadioButton
        Me.Cassa1RadioButton = New System.Windows.Forms.RadioButton
        Me.Conto_movimentato_2ComboBox = New System.Windows.Forms.ComboBox
        Me.Conto_movimentatoComboBox = New System.Windows.Forms.ComboBox
        Me.Cb1TextBox = New System.Windows.Forms.TextBox
        Me.OperazioneComboBox = New System.Windows.Forms.ComboBox
        Me.DescrizioneTextBox = New System.Windows.Forms.TextBox
        Me.DataDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.OperazioniCassaTableAdapter = New WindowApplication1.BaseDataSetTableAdapters.OperazioniCassaTableAdapter
        Me.TableAdapterManager = New WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager
        Me.Data = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescrizioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cb1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        DataLabel = New System.Windows.Forms.Label
        DescrizioneLabel = New System.Windows.Forms.Label
        OperazioneLabel = New System.Windows.Forms.Label
        Cb1Label = New System.Windows.Forms.Label
        Conto_movimentatoLabel = New System.Windows.Forms.Label
        Conto_movimentato_2Label = New System.Windows.Forms.Label
        ContropartitaLabel = New System.Windows.Forms.Label
        VoceBilancioLabel = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.ClientiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperazioniCassaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataLabel
        '
        DataLabel.AutoSize = True
        DataLabel.Location = New System.Drawing.Point(6, 13)
        DataLabel.Name = "DataLabel"
        DataLabel.Size = New System.Drawing.Size(95, 13)
        DataLabel.TabIndex = 0
        DataLabel.Text = "Data registrazione:"
        '
        'DescrizioneLabel
        '
        DescrizioneLabel.AutoSize = True
        DescrizioneLabel.Location = New System.Drawing.Point(6, 53)
        DescrizioneLabel.Name = "DescrizioneLabel"
        DescrizioneLabel.Size = New System.Drawing.Size(65, 13)
        DescrizioneLabel.TabIndex = 2
        DescrizioneLabel.Text = "Descrizione:"
        '
        'OperazioneLabel
        '
        OperazioneLabel.AutoSize = True
        OperazioneLabel.Location = New System.Drawing.Point(7, 90)
        OperazioneLabel.Name = "OperazioneLabel"
        OperazioneLabel.Size = New System.Drawing.Size(64, 13)
        OperazioneLabel.TabIndex = 4
        OperazioneLabel.Text = "Operazione:"
        '
        'Cb1Label
        '
        Cb1Label.AutoSize = True
        Cb1Label.Location = New System.Drawing.Point(7, 117)
        Cb1Label.Name = "Cb1Label"
        Cb1Label.Size = New System.Drawing.Size(45, 13)
        Cb1Label.TabIndex = 6
        Cb1Label.Text = "Importo:"
        '
        'Conto_movimentatoLabel
        '
        Conto_movimentatoLabel.AutoSize = True
        Conto_movimentatoLabel.Location = New System.Drawing.Point(7, 164)
        Conto_movimentatoLabel.Name = "Conto_movimentatoLabel"
        Conto_movimentatoLabel.Size = New System.Drawing.Size(101, 13)
        Conto_movimentatoLabel.TabIndex = 8
        Conto_movimentatoLabel.Text = "Conto movimentato:"
        '
        'Conto_movimentato_2Label
        '
        Conto_movimentato_2Label.AutoSize = True
        Conto_movimentato_2Label.Location = New System.Drawing.Point(7, 191)
        Conto_movimentato_2Label.Name = "Conto_movimentato_2Label"
        Conto_movimentato_2Label.Size = New System.Drawing.Size(110, 13)
        Conto_movimentato_2Label.TabIndex = 13
        Conto_movimentato_2Label.Text = "Conto movimentato 2:"
        '
        'ContropartitaLabel
        '
        ContropartitaLabel.AutoSize = True
        ContropartitaLabel.Location = New System.Drawing.Point(7, 235)
        ContropartitaLabel.Name = "ContropartitaLabel"
        ContropartitaLabel.Size = New System.Drawing.Size(63, 13)
        ContropartitaLabel.TabIndex = 16
        ContropartitaLabel.Text = "Nominativo:"
        '
        'VoceBilancioLabel
        '
        VoceBilancioLabel.AutoSize = True
        VoceBilancioLabel.Location = New System.Drawing.Point(7, 272)
        VoceBilancioLabel.Name = "VoceBilancioLabel"
        VoceBilancioLabel.Size = New System.Drawing.Size(85, 13)
        VoceBilancioLabel.TabIndex = 20
        VoceBilancioLabel.Text = "Voce di bilancio:"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNuovo, Me.BtnModifica, Me.ToolStripSeparator3, Me.BtnSalva, Me.BtnAnnulla, Me.ToolStripSeparator4, Me.BtnElimina, Me.ToolStripSeparator1, Me.BtnCerca})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(122, 457)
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
        Me.SplitContainer1.Size = New System.Drawing.Size(567, 457)
        Me.SplitContainer1.SplitterDistance = 124
        Me.SplitContainer1.TabIndex = 70
        Me.SplitContainer1.TabStop = False
        '
        'ClientiDataGridView
        '
        Me.ClientiDataGridView.AllowUserToAddRows = False
        Me.ClientiDataGridView.AllowUserToDeleteRows = False
        Me.ClientiDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientiDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.ClientiDataGridView.AutoGenerateColumns = False
        Me.ClientiDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ClientiDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.ClientiDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClientiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Data, Me.DescrizioneDataGridViewTextBoxColumn, Me.cb1})
        Me.ClientiDataGridView.DataSource = Me.OperazioniCassaBindingSource
        Me.ClientiDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientiDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ClientiDataGridView.Name = "ClientiDataGridView"
        Me.ClientiDataGridView.ReadOnly = True
        Me.ClientiDataGridView.RowHeadersVisible = False
        Me.ClientiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ClientiDataGridView.Size = New System.Drawing.Size(567, 124)
        Me.ClientiDataGridView.TabIndex = 32
        Me.ClientiDataGridView.TabStop = False
        '
        'OperazioniCassaBindingSource
        '
        Me.OperazioniCassaBindingSource.DataMember = "OperazioniCassa"
        Me.OperazioniCassaBindingSource.DataSource = Me.BaseDataSet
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
        Me.TabControl1.Size = New System.Drawing.Size(567, 329)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.DataTextBox)
        Me.TabPage1.Controls.Add(Me.Cb2TextBox)
        Me.TabPage1.Controls.Add(Me.VoceBilancioTextBox)
        Me.TabPage1.Controls.Add(Me.Conto_movimentato_2TextBox)
        Me.TabPage1.Controls.Add(Me.Conto_movimentatoTextBox)
        Me.TabPage1.Controls.Add(Me.OperazioneTextBox)
        Me.TabPage1.Controls.Add(Me.VoceBilancioComboBox)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(VoceBilancioLabel)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(ContropartitaLabel)
        Me.TabPage1.Controls.Add(Me.ContropartitaTextBox)
        Me.TabPage1.Controls.Add(Me.Banca1RadioButton)
        Me.TabPage1.Controls.Add(Me.Cassa1RadioButton)
        Me.TabPage1.Controls.Add(Conto_movimentato_2Label)
        Me.TabPage1.Controls.Add(Me.Conto_movimentato_2ComboBox)
        Me.TabPage1.Controls.Add(Me.Conto_movimentatoComboBox)
        Me.TabPage1.Controls.Add(Conto_movimentatoLabel)
        Me.TabPage1.Controls.Add(Cb1Label)
        Me.TabPage1.Controls.Add(Me.Cb1TextBox)
        Me.TabPage1.Controls.Add(OperazioneLabel)
        Me.TabPage1.Controls.Add(Me.OperazioneComboBox)
        Me.TabPage1.Controls.Add(DescrizioneLabel)
        Me.TabPage1.Controls.Add(Me.DescrizioneTextBox)
        Me.TabPage1.Controls.Add(DataLabel)
        Me.TabPage1.Controls.Add(Me.DataDateTimePicker)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(559, 303)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dettagli"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.Location = New System.Drawing.Point(544, 230)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 23)
        Me.Button4.TabIndex = 30
        Me.Button4.Text = "Seleziona socio..."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'DataTextBox
        '
        Me.DataTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperazioniCassaBindingSource, "Data", True))
        Me.DataTextBox.Location = New System.Drawing.Point(107, 10)
        Me.DataTextBox.Name = "DataTextBox"
        Me.DataTextBox.Size = New System.Drawing.Size(91, 20)
        Me.DataTextBox.TabIndex = 29
        '
        'Cb2TextBox
        '
        Me.Cb2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperazioniCassaBindingSource, "cb2", True))
        Me.Cb2TextBox.Location = New System.Drawing.Point(396, -26)
        Me.Cb2TextBox.Name = "Cb2TextBox"
        Me.Cb2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Cb2TextBox.TabIndex = 28
        Me.Cb2TextBox.TabStop = False
        '
        'VoceBilancioTextBox
        '
        Me.VoceBilancioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperazioniCassaBindingSource, "VoceBilancio", True))
        Me.VoceBilancioTextBox.Location = New System.Drawing.Point(98, 269)
        Me.VoceBilancioTextBox.Name = "VoceBilancioTextBox"
        Me.VoceBilancioTextBox.Size = New System.Drawing.Size(292, 20)
        Me.VoceBilancioTextBox.TabIndex = 27
        '
        'Conto_movimentato_2TextBox
        '
        Me.Conto_movimentato_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperazioniCassaBindingSource, "Conto movimentato 2", True))
        Me.Conto_movimentato_2TextBox.Location = New System.Drawing.Point(245, 188)
        Me.Conto_movimentato_2TextBox.Name = "Conto_movimentato_2TextBox"
        Me.Conto_movimentato_2TextBox.Size = New System.Drawing.Size(293, 20)
        Me.Conto_movimentato_2TextBox.TabIndex = 26
        '
        'Conto_movimentatoTextBox
        '
        Me.Conto_movimentatoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperazioniCassaBindingSource, "Conto movimentato", True))
        Me.Conto_movimentatoTextBox.Location = New System.Drawing.Point(245, 161)
        Me.Conto_movimentatoTextBox.Name = "Conto_movimentatoTextBox"
        Me.Conto_movimentatoTextBox.Size = New System.Drawing.Size(293, 20)
        Me.Conto_movimentatoTextBox.TabIndex = 25
        '
        'OperazioneTextBox
        '
        Me.OperazioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperazioniCassaBindingSource, "Operazione", True))
        Me.OperazioneTextBox.Location = New System.Drawing.Point(77, 87)
        Me.OperazioneTextBox.Name = "OperazioneTextBox"
        Me.OperazioneTextBox.Size = New System.Drawing.Size(121, 20)
        Me.OperazioneTextBox.TabIndex = 24
        '
        'VoceBilancioComboBox
        '
        Me.VoceBilancioComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperazioniCassaBindingSource, "VoceBilancio", True))
        Me.VoceBilancioComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VoceBilancioComboBox.FormattingEnabled = True
        Me.VoceBilancioComboBox.Location = New System.Drawing.Point(98, 268)
        Me.VoceBilancioComboBox.Name = "VoceBilancioComboBox"
        Me.VoceBilancioComboBox.Size = New System.Drawing.Size(292, 21)
        Me.VoceBilancioComboBox.TabIndex = 14
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.Location = New System.Drawing.Point(396, 266)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(97, 23)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = "Voci di bilancio..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BancaRadioButton)
        Me.Panel1.Controls.Add(Me.CassaRadioButton)
        Me.Panel1.Location = New System.Drawing.Point(120, 159)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(116, 20)
        Me.Panel1.TabIndex = 20
        '
        'BancaRadioButton
        '
        Me.BancaRadioButton.AutoSize = True
        Me.BancaRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OperazioniCassaBindingSource, "Banca", True))
        Me.BancaRadioButton.Location = New System.Drawing.Point(63, 3)
        Me.BancaRadioButton.Name = "BancaRadioButton"
        Me.BancaRadioButton.Size = New System.Drawing.Size(56, 17)
        Me.BancaRadioButton.TabIndex = 6
        Me.BancaRadioButton.TabStop = True
        Me.BancaRadioButton.Text = "Banca"
        Me.BancaRadioButton.UseVisualStyleBackColor = True
        '
        'CassaRadioButton
        '
        Me.CassaRadioButton.AutoSize = True
        Me.CassaRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OperazioniCassaBindingSource, "Cassa", True))
        Me.CassaRadioButton.Location = New System.Drawing.Point(3, 3)
        Me.CassaRadioButton.Name = "CassaRadioButton"
        Me.CassaRadioButton.Size = New System.Drawing.Size(54, 17)
        Me.CassaRadioButton.TabIndex = 5
        Me.CassaRadioButton.TabStop = True
        Me.CassaRadioButton.Text = "Cassa"
        Me.CassaRadioButton.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.Location = New System.Drawing.Point(425, 230)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(113, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Seleziona fornitore..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.Location = New System.Drawing.Point(313, 230)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Seleziona cliente..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ContropartitaTextBox
        '
        Me.ContropartitaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperazioniCassaBindingSource, "Contropartita", True))
        Me.ContropartitaTextBox.Location = New System.Drawing.Point(83, 232)
        Me.ContropartitaTextBox.MaxLength = 255
        Me.ContropartitaTextBox.Name = "ContropartitaTextBox"
        Me.ContropartitaTextBox.Size = New System.Drawing.Size(224, 20)
        Me.ContropartitaTextBox.TabIndex = 11
        '
        'Banca1RadioButton
        '
        Me.Banca1RadioButton.AutoSize = True
        Me.Banca1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OperazioniCassaBindingSource, "Banca1", True))
        Me.Banca1RadioButton.Location = New System.Drawing.Point(183, 188)
        Me.Banca1RadioButton.Name = "Banca1RadioButton"
        Me.Banca1RadioButton.Size = New System.Drawing.Size(56, 17)
        Me.Banca1RadioButton.TabIndex = 16
        Me.Banca1RadioButton.TabStop = True
        Me.Banca1RadioButton.Text = "Banca"
        Me.Banca1RadioButton.UseVisualStyleBackColor = True
        '
        'Cassa1RadioButton
        '
        Me.Cassa1RadioButton.AutoSize = True
        Me.Cassa1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.OperazioniCassaBindingSource, "Cassa1", True))
        Me.Cassa1RadioButton.Location = New System.Drawing.Point(123, 189)
        Me.Cassa1RadioButton.Name = "Cassa1RadioButton"
        Me.Cassa1RadioButton.Size = New System.Drawing.Size(54, 17)
        Me.Cassa1RadioButton.TabIndex = 15
        Me.Cassa1RadioButton.TabStop = True
        Me.Cassa1RadioButton.Text = "Cassa"
        Me.Cassa1RadioButton.UseVisualStyleBackColor = True
        '
        'Conto_movimentato_2ComboBox
        '
        Me.Conto_movimentato_2ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperazioniCassaBindingSource, "Conto movimentato 2", True))
        Me.Conto_movimentato_2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Conto_movimentato_2ComboBox.FormattingEnabled = True
        Me.Conto_movimentato_2ComboBox.Location = New System.Drawing.Point(245, 188)
        Me.Conto_movimentato_2ComboBox.Name = "Conto_movimentato_2ComboBox"
        Me.Conto_movimentato_2ComboBox.Size = New System.Drawing.Size(293, 21)
        Me.Conto_movimentato_2ComboBox.TabIndex = 10
        '
        'Conto_movimentatoComboBox
        '
        Me.Conto_movimentatoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperazioniCassaBindingSource, "Conto movimentato", True))
        Me.Conto_movimentatoComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Conto_movimentatoComboBox.FormattingEnabled = True
        Me.Conto_movimentatoComboBox.Location = New System.Drawing.Point(245, 161)
        Me.Conto_movimentatoComboBox.Name = "Conto_movimentatoComboBox"
        Me.Conto_movimentatoComboBox.Size = New System.Drawing.Size(293, 21)
        Me.Conto_movimentatoComboBox.TabIndex = 7
        '
        'Cb1TextBox
        '
        Me.Cb1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperazioniCassaBindingSource, "cb1", True))
        Me.Cb1TextBox.Location = New System.Drawing.Point(77, 114)
        Me.Cb1TextBox.MaxLength = 50
        Me.Cb1TextBox.Name = "Cb1TextBox"
        Me.Cb1TextBox.Size = New System.Drawing.Size(121, 20)
        Me.Cb1TextBox.TabIndex = 4
        Me.Cb1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OperazioneComboBox
        '
        Me.OperazioneComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperazioniCassaBindingSource, "Operazione", True))
        Me.OperazioneComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OperazioneComboBox.FormattingEnabled = True
        Me.OperazioneComboBox.Items.AddRange(New Object() {"Entrata", "Uscita", "Giroconto"})
        Me.OperazioneComboBox.Location = New System.Drawing.Point(77, 87)
        Me.OperazioneComboBox.Name = "OperazioneComboBox"
        Me.OperazioneComboBox.Size = New System.Drawing.Size(121, 21)
        Me.OperazioneComboBox.TabIndex = 3
        '
        'DescrizioneTextBox
        '
        Me.DescrizioneTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.DescrizioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperazioniCassaBindingSource, "Descrizione", True))
        Me.DescrizioneTextBox.Location = New System.Drawing.Point(77, 50)
        Me.DescrizioneTextBox.MaxLength = 255
        Me.DescrizioneTextBox.Name = "DescrizioneTextBox"
        Me.DescrizioneTextBox.ReadOnly = True
        Me.DescrizioneTextBox.Size = New System.Drawing.Size(461, 20)
        Me.DescrizioneTextBox.TabIndex = 2
        '
        'DataDateTimePicker
        '
        Me.DataDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OperazioniCassaBindingSource, "Data", True))
        Me.DataDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DataDateTimePicker.Location = New System.Drawing.Point(107, 9)
        Me.DataDateTimePicker.Name = "DataDateTimePicker"
        Me.DataDateTimePicker.Size = New System.Drawing.Size(91, 20)
        Me.DataDateTimePicker.TabIndex = 1
        '
        'OperazioniCassaTableAdapter
        '
        Me.OperazioniCassaTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.OperazioniCassaTableAdapter = Me.OperazioniCassaTableAdapter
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
        'Data
        '
        Me.Data.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Data.DataPropertyName = "Data"
        Me.Data.HeaderText = "Data"
        Me.Data.Name = "Data"
        Me.Data.ReadOnly = True
        Me.Data.Width = 55
        '
        'DescrizioneDataGridViewTextBoxColumn
        '
        Me.DescrizioneDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DescrizioneDataGridViewTextBoxColumn.DataPropertyName = "Descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn.HeaderText = "Descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn.Name = "DescrizioneDataGridViewTextBoxColumn"
        Me.DescrizioneDataGridViewTextBoxColumn.ReadOnly = True
        '
        'cb1
        '
        Me.cb1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cb1.DataPropertyName = "cb1"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.cb1.DefaultCellStyle = DataGridViewCellStyle9
        Me.cb1.HeaderText = "Importo"
        Me.cb1.Name = "cb1"
        Me.cb1.ReadOnly = True
        Me.cb1.Width = 67
        '
        'OperazioniCassa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(689, 457)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "OperazioniCassa"
        Me.Text = "Operazioni cassa"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.ClientiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperazioniCassaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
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
    Friend WithEvents ClientiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents BaseDataSet As WindowApplication1.BaseDataSet
    Friend WithEvents OperazioniCassaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OperazioniCassaTableAdapter As WindowApplication1.BaseDataSetTableAdapters.OperazioniCassaTableAdapter
    Friend WithEvents TableAdapterManager As WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents OperazioneComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DescrizioneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Conto_movimentato_2ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Conto_movimentatoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cb1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContropartitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Banca1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Cassa1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BancaRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents CassaRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents VoceBilancioComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents VoceBilancioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Conto_movimentato_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Conto_movimentatoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OperazioneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cb2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Data As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescrizioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cb1 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
