<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class projekt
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
        Dim Broj_projektaLabel As System.Windows.Forms.Label
        Dim InvestitorLabel As System.Windows.Forms.Label
        Dim NazivLabel As System.Windows.Forms.Label
        Dim DatumpocetkaLabel As System.Windows.Forms.Label
        Dim PlaniranikrajLabel As System.Windows.Forms.Label
        Dim StvarnikrajLabel As System.Windows.Forms.Label
        Dim PredvbrojsatiLabel As System.Windows.Forms.Label
        Dim LimitisplativostiLabel As System.Windows.Forms.Label
        Dim UkupnoodradjenihsatiLabel As System.Windows.Forms.Label
        Dim UkupnoredvonihsatiLabel As System.Windows.Forms.Label
        Dim UkupnoprekovremenihsatiLabel As System.Windows.Forms.Label
        Dim VrijednostredovnihsatiuknLabel As System.Windows.Forms.Label
        Dim VrijednostprekovremenihuknLabel As System.Windows.Forms.Label
        Dim UkupnovrijednostuknLabel As System.Windows.Forms.Label
        Dim VoditeljprojektaLabel As System.Windows.Forms.Label
        Dim AktivanLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(projekt))
        Me.ProjektiosnovnaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogbookDataSet = New Dnevnik.logbookDataSet()
        Me.NazivTextBox = New System.Windows.Forms.TextBox()
        Me.DatumpocetkaDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PlaniranikrajDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.StvarnikrajDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PredvbrojsatiTextBox = New System.Windows.Forms.TextBox()
        Me.LimitisplativostiTextBox = New System.Windows.Forms.TextBox()
        Me.UkupnoodradjenihsatiTextBox = New System.Windows.Forms.TextBox()
        Me.UkupnoredvonihsatiTextBox = New System.Windows.Forms.TextBox()
        Me.UkupnoprekovremenihsatiTextBox = New System.Windows.Forms.TextBox()
        Me.VrijednostredovnihsatiuknTextBox = New System.Windows.Forms.TextBox()
        Me.VrijednostprekovremenihuknTextBox = New System.Windows.Forms.TextBox()
        Me.UkupnovrijednostuknTextBox = New System.Windows.Forms.TextBox()
        Me.DjelatnicinaprojektuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatnicinaprojektuDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DjelatniciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RedovnisatiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObavijestiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObavijestiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjektiosnovnaTableAdapter = New Dnevnik.logbookDataSetTableAdapters.projektiosnovnaTableAdapter()
        Me.TableAdapterManager = New Dnevnik.logbookDataSetTableAdapters.TableAdapterManager()
        Me.DjelatnicinaprojektuTableAdapter = New Dnevnik.logbookDataSetTableAdapters.djelatnicinaprojektuTableAdapter()
        Me.ObavijestiTableAdapter = New Dnevnik.logbookDataSetTableAdapters.obavijestiTableAdapter()
        Me.RedovnisatiTableAdapter = New Dnevnik.logbookDataSetTableAdapters.redovnisatiTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AktivanCheckBox = New System.Windows.Forms.CheckBox()
        Me.InvestitorComboBox = New System.Windows.Forms.ComboBox()
        Me.InvestitoriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VoditeljprojektaComboBox = New System.Windows.Forms.ComboBox()
        Me.Broj_projektaTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.InvestitoriTableAdapter = New Dnevnik.logbookDataSetTableAdapters.investitoriTableAdapter()
        Me.DjelatniciTableAdapter = New Dnevnik.logbookDataSetTableAdapters.djelatniciTableAdapter()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Broj_projektaLabel = New System.Windows.Forms.Label()
        InvestitorLabel = New System.Windows.Forms.Label()
        NazivLabel = New System.Windows.Forms.Label()
        DatumpocetkaLabel = New System.Windows.Forms.Label()
        PlaniranikrajLabel = New System.Windows.Forms.Label()
        StvarnikrajLabel = New System.Windows.Forms.Label()
        PredvbrojsatiLabel = New System.Windows.Forms.Label()
        LimitisplativostiLabel = New System.Windows.Forms.Label()
        UkupnoodradjenihsatiLabel = New System.Windows.Forms.Label()
        UkupnoredvonihsatiLabel = New System.Windows.Forms.Label()
        UkupnoprekovremenihsatiLabel = New System.Windows.Forms.Label()
        VrijednostredovnihsatiuknLabel = New System.Windows.Forms.Label()
        VrijednostprekovremenihuknLabel = New System.Windows.Forms.Label()
        UkupnovrijednostuknLabel = New System.Windows.Forms.Label()
        VoditeljprojektaLabel = New System.Windows.Forms.Label()
        AktivanLabel = New System.Windows.Forms.Label()
        CType(Me.ProjektiosnovnaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogbookDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatnicinaprojektuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatnicinaprojektuDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedovnisatiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObavijestiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObavijestiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.InvestitoriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Broj_projektaLabel
        '
        Broj_projektaLabel.AutoSize = True
        Broj_projektaLabel.Location = New System.Drawing.Point(9, 31)
        Broj_projektaLabel.Name = "Broj_projektaLabel"
        Broj_projektaLabel.Size = New System.Drawing.Size(83, 17)
        Broj_projektaLabel.TabIndex = 3
        Broj_projektaLabel.Text = "Broj projekta"
        '
        'InvestitorLabel
        '
        InvestitorLabel.AutoSize = True
        InvestitorLabel.Location = New System.Drawing.Point(9, 60)
        InvestitorLabel.Name = "InvestitorLabel"
        InvestitorLabel.Size = New System.Drawing.Size(61, 17)
        InvestitorLabel.TabIndex = 5
        InvestitorLabel.Text = "Investitor"
        '
        'NazivLabel
        '
        NazivLabel.AutoSize = True
        NazivLabel.Location = New System.Drawing.Point(9, 83)
        NazivLabel.Name = "NazivLabel"
        NazivLabel.Size = New System.Drawing.Size(92, 17)
        NazivLabel.TabIndex = 7
        NazivLabel.Text = "Naziv projekta"
        '
        'DatumpocetkaLabel
        '
        DatumpocetkaLabel.AutoSize = True
        DatumpocetkaLabel.Location = New System.Drawing.Point(9, 29)
        DatumpocetkaLabel.Name = "DatumpocetkaLabel"
        DatumpocetkaLabel.Size = New System.Drawing.Size(98, 17)
        DatumpocetkaLabel.TabIndex = 9
        DatumpocetkaLabel.Text = "Datum projekta"
        '
        'PlaniranikrajLabel
        '
        PlaniranikrajLabel.AutoSize = True
        PlaniranikrajLabel.Location = New System.Drawing.Point(9, 57)
        PlaniranikrajLabel.Name = "PlaniranikrajLabel"
        PlaniranikrajLabel.Size = New System.Drawing.Size(140, 17)
        PlaniranikrajLabel.TabIndex = 11
        PlaniranikrajLabel.Text = "Očekivani kraj projekta"
        '
        'StvarnikrajLabel
        '
        StvarnikrajLabel.AutoSize = True
        StvarnikrajLabel.Location = New System.Drawing.Point(9, 83)
        StvarnikrajLabel.Name = "StvarnikrajLabel"
        StvarnikrajLabel.Size = New System.Drawing.Size(124, 17)
        StvarnikrajLabel.TabIndex = 13
        StvarnikrajLabel.Text = "Stvarni kraj projekta"
        '
        'PredvbrojsatiLabel
        '
        PredvbrojsatiLabel.AutoSize = True
        PredvbrojsatiLabel.Location = New System.Drawing.Point(16, 29)
        PredvbrojsatiLabel.Name = "PredvbrojsatiLabel"
        PredvbrojsatiLabel.Size = New System.Drawing.Size(121, 17)
        PredvbrojsatiLabel.TabIndex = 15
        PredvbrojsatiLabel.Text = "Predviđeni broj sati"
        '
        'LimitisplativostiLabel
        '
        LimitisplativostiLabel.AutoSize = True
        LimitisplativostiLabel.Location = New System.Drawing.Point(16, 56)
        LimitisplativostiLabel.Name = "LimitisplativostiLabel"
        LimitisplativostiLabel.Size = New System.Drawing.Size(126, 17)
        LimitisplativostiLabel.TabIndex = 17
        LimitisplativostiLabel.Text = "Limit isplativosti u %"
        '
        'UkupnoodradjenihsatiLabel
        '
        UkupnoodradjenihsatiLabel.AutoSize = True
        UkupnoodradjenihsatiLabel.Location = New System.Drawing.Point(16, 85)
        UkupnoodradjenihsatiLabel.Name = "UkupnoodradjenihsatiLabel"
        UkupnoodradjenihsatiLabel.Size = New System.Drawing.Size(141, 17)
        UkupnoodradjenihsatiLabel.TabIndex = 19
        UkupnoodradjenihsatiLabel.Text = "Ukupno odrađenih sati"
        '
        'UkupnoredvonihsatiLabel
        '
        UkupnoredvonihsatiLabel.AutoSize = True
        UkupnoredvonihsatiLabel.Location = New System.Drawing.Point(16, 109)
        UkupnoredvonihsatiLabel.Name = "UkupnoredvonihsatiLabel"
        UkupnoredvonihsatiLabel.Size = New System.Drawing.Size(132, 17)
        UkupnoredvonihsatiLabel.TabIndex = 21
        UkupnoredvonihsatiLabel.Text = "Ukupno redovnih sati"
        '
        'UkupnoprekovremenihsatiLabel
        '
        UkupnoprekovremenihsatiLabel.AutoSize = True
        UkupnoprekovremenihsatiLabel.Location = New System.Drawing.Point(16, 136)
        UkupnoprekovremenihsatiLabel.Name = "UkupnoprekovremenihsatiLabel"
        UkupnoprekovremenihsatiLabel.Size = New System.Drawing.Size(168, 17)
        UkupnoprekovremenihsatiLabel.TabIndex = 23
        UkupnoprekovremenihsatiLabel.Text = "Ukupno prekovremenih sati"
        '
        'VrijednostredovnihsatiuknLabel
        '
        VrijednostredovnihsatiuknLabel.AutoSize = True
        VrijednostredovnihsatiuknLabel.Location = New System.Drawing.Point(16, 29)
        VrijednostredovnihsatiuknLabel.Name = "VrijednostredovnihsatiuknLabel"
        VrijednostredovnihsatiuknLabel.Size = New System.Drawing.Size(107, 17)
        VrijednostredovnihsatiuknLabel.TabIndex = 25
        VrijednostredovnihsatiuknLabel.Text = "Redovni sati u kn"
        '
        'VrijednostprekovremenihuknLabel
        '
        VrijednostprekovremenihuknLabel.AutoSize = True
        VrijednostprekovremenihuknLabel.Location = New System.Drawing.Point(16, 57)
        VrijednostprekovremenihuknLabel.Name = "VrijednostprekovremenihuknLabel"
        VrijednostprekovremenihuknLabel.Size = New System.Drawing.Size(115, 17)
        VrijednostprekovremenihuknLabel.TabIndex = 27
        VrijednostprekovremenihuknLabel.Text = "Prekovremeni u kn"
        '
        'UkupnovrijednostuknLabel
        '
        UkupnovrijednostuknLabel.AutoSize = True
        UkupnovrijednostuknLabel.Location = New System.Drawing.Point(16, 83)
        UkupnovrijednostuknLabel.Name = "UkupnovrijednostuknLabel"
        UkupnovrijednostuknLabel.Size = New System.Drawing.Size(81, 17)
        UkupnovrijednostuknLabel.TabIndex = 29
        UkupnovrijednostuknLabel.Text = "Ukupno u kn"
        '
        'VoditeljprojektaLabel
        '
        VoditeljprojektaLabel.AutoSize = True
        VoditeljprojektaLabel.Location = New System.Drawing.Point(9, 109)
        VoditeljprojektaLabel.Name = "VoditeljprojektaLabel"
        VoditeljprojektaLabel.Size = New System.Drawing.Size(107, 17)
        VoditeljprojektaLabel.TabIndex = 31
        VoditeljprojektaLabel.Text = "Voditelj projekta:"
        '
        'AktivanLabel
        '
        AktivanLabel.AutoSize = True
        AktivanLabel.Location = New System.Drawing.Point(9, 132)
        AktivanLabel.Name = "AktivanLabel"
        AktivanLabel.Size = New System.Drawing.Size(52, 17)
        AktivanLabel.TabIndex = 41
        AktivanLabel.Text = "Aktivan:"
        '
        'ProjektiosnovnaBindingSource
        '
        Me.ProjektiosnovnaBindingSource.DataMember = "projektiosnovna"
        Me.ProjektiosnovnaBindingSource.DataSource = Me.LogbookDataSet
        '
        'LogbookDataSet
        '
        Me.LogbookDataSet.DataSetName = "logbookDataSet"
        Me.LogbookDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NazivTextBox
        '
        Me.NazivTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjektiosnovnaBindingSource, "naziv", True))
        Me.NazivTextBox.Location = New System.Drawing.Point(169, 79)
        Me.NazivTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NazivTextBox.Name = "NazivTextBox"
        Me.NazivTextBox.Size = New System.Drawing.Size(233, 25)
        Me.NazivTextBox.TabIndex = 3
        '
        'DatumpocetkaDateTimePicker
        '
        Me.DatumpocetkaDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProjektiosnovnaBindingSource, "datumpocetka", True))
        Me.DatumpocetkaDateTimePicker.Location = New System.Drawing.Point(169, 24)
        Me.DatumpocetkaDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DatumpocetkaDateTimePicker.Name = "DatumpocetkaDateTimePicker"
        Me.DatumpocetkaDateTimePicker.Size = New System.Drawing.Size(233, 25)
        Me.DatumpocetkaDateTimePicker.TabIndex = 5
        '
        'PlaniranikrajDateTimePicker
        '
        Me.PlaniranikrajDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProjektiosnovnaBindingSource, "planiranikraj", True))
        Me.PlaniranikrajDateTimePicker.Location = New System.Drawing.Point(169, 52)
        Me.PlaniranikrajDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PlaniranikrajDateTimePicker.Name = "PlaniranikrajDateTimePicker"
        Me.PlaniranikrajDateTimePicker.Size = New System.Drawing.Size(233, 25)
        Me.PlaniranikrajDateTimePicker.TabIndex = 6
        '
        'StvarnikrajDateTimePicker
        '
        Me.StvarnikrajDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProjektiosnovnaBindingSource, "stvarnikraj", True))
        Me.StvarnikrajDateTimePicker.Location = New System.Drawing.Point(169, 78)
        Me.StvarnikrajDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StvarnikrajDateTimePicker.Name = "StvarnikrajDateTimePicker"
        Me.StvarnikrajDateTimePicker.Size = New System.Drawing.Size(233, 25)
        Me.StvarnikrajDateTimePicker.TabIndex = 7
        '
        'PredvbrojsatiTextBox
        '
        Me.PredvbrojsatiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjektiosnovnaBindingSource, "predvbrojsati", True))
        Me.PredvbrojsatiTextBox.Location = New System.Drawing.Point(190, 25)
        Me.PredvbrojsatiTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PredvbrojsatiTextBox.Name = "PredvbrojsatiTextBox"
        Me.PredvbrojsatiTextBox.Size = New System.Drawing.Size(233, 25)
        Me.PredvbrojsatiTextBox.TabIndex = 8
        Me.PredvbrojsatiTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LimitisplativostiTextBox
        '
        Me.LimitisplativostiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjektiosnovnaBindingSource, "limitisplativosti", True))
        Me.LimitisplativostiTextBox.Location = New System.Drawing.Point(190, 52)
        Me.LimitisplativostiTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LimitisplativostiTextBox.Name = "LimitisplativostiTextBox"
        Me.LimitisplativostiTextBox.Size = New System.Drawing.Size(233, 25)
        Me.LimitisplativostiTextBox.TabIndex = 9
        Me.LimitisplativostiTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UkupnoodradjenihsatiTextBox
        '
        Me.UkupnoodradjenihsatiTextBox.BackColor = System.Drawing.Color.White
        Me.UkupnoodradjenihsatiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjektiosnovnaBindingSource, "ukupnoodradjenihsati", True))
        Me.UkupnoodradjenihsatiTextBox.Enabled = False
        Me.UkupnoodradjenihsatiTextBox.ForeColor = System.Drawing.Color.DarkRed
        Me.UkupnoodradjenihsatiTextBox.Location = New System.Drawing.Point(190, 79)
        Me.UkupnoodradjenihsatiTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UkupnoodradjenihsatiTextBox.Name = "UkupnoodradjenihsatiTextBox"
        Me.UkupnoodradjenihsatiTextBox.Size = New System.Drawing.Size(233, 25)
        Me.UkupnoodradjenihsatiTextBox.TabIndex = 10
        Me.UkupnoodradjenihsatiTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UkupnoredvonihsatiTextBox
        '
        Me.UkupnoredvonihsatiTextBox.BackColor = System.Drawing.Color.White
        Me.UkupnoredvonihsatiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjektiosnovnaBindingSource, "ukupnoredvonihsati", True))
        Me.UkupnoredvonihsatiTextBox.Enabled = False
        Me.UkupnoredvonihsatiTextBox.ForeColor = System.Drawing.Color.DarkRed
        Me.UkupnoredvonihsatiTextBox.Location = New System.Drawing.Point(190, 105)
        Me.UkupnoredvonihsatiTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UkupnoredvonihsatiTextBox.Name = "UkupnoredvonihsatiTextBox"
        Me.UkupnoredvonihsatiTextBox.Size = New System.Drawing.Size(233, 25)
        Me.UkupnoredvonihsatiTextBox.TabIndex = 11
        Me.UkupnoredvonihsatiTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UkupnoprekovremenihsatiTextBox
        '
        Me.UkupnoprekovremenihsatiTextBox.BackColor = System.Drawing.Color.White
        Me.UkupnoprekovremenihsatiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjektiosnovnaBindingSource, "ukupnoprekovremenihsati", True))
        Me.UkupnoprekovremenihsatiTextBox.Enabled = False
        Me.UkupnoprekovremenihsatiTextBox.ForeColor = System.Drawing.Color.DarkRed
        Me.UkupnoprekovremenihsatiTextBox.Location = New System.Drawing.Point(190, 132)
        Me.UkupnoprekovremenihsatiTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UkupnoprekovremenihsatiTextBox.Name = "UkupnoprekovremenihsatiTextBox"
        Me.UkupnoprekovremenihsatiTextBox.Size = New System.Drawing.Size(233, 25)
        Me.UkupnoprekovremenihsatiTextBox.TabIndex = 12
        Me.UkupnoprekovremenihsatiTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VrijednostredovnihsatiuknTextBox
        '
        Me.VrijednostredovnihsatiuknTextBox.BackColor = System.Drawing.Color.White
        Me.VrijednostredovnihsatiuknTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjektiosnovnaBindingSource, "vrijednostredovnihsatiukn", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C2"))
        Me.VrijednostredovnihsatiuknTextBox.Enabled = False
        Me.VrijednostredovnihsatiuknTextBox.Location = New System.Drawing.Point(190, 25)
        Me.VrijednostredovnihsatiuknTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VrijednostredovnihsatiuknTextBox.Name = "VrijednostredovnihsatiuknTextBox"
        Me.VrijednostredovnihsatiuknTextBox.Size = New System.Drawing.Size(233, 25)
        Me.VrijednostredovnihsatiuknTextBox.TabIndex = 13
        Me.VrijednostredovnihsatiuknTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VrijednostprekovremenihuknTextBox
        '
        Me.VrijednostprekovremenihuknTextBox.BackColor = System.Drawing.Color.White
        Me.VrijednostprekovremenihuknTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjektiosnovnaBindingSource, "vrijednostprekovremenihukn", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C2"))
        Me.VrijednostprekovremenihuknTextBox.Enabled = False
        Me.VrijednostprekovremenihuknTextBox.Location = New System.Drawing.Point(190, 51)
        Me.VrijednostprekovremenihuknTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VrijednostprekovremenihuknTextBox.Name = "VrijednostprekovremenihuknTextBox"
        Me.VrijednostprekovremenihuknTextBox.Size = New System.Drawing.Size(233, 25)
        Me.VrijednostprekovremenihuknTextBox.TabIndex = 14
        Me.VrijednostprekovremenihuknTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UkupnovrijednostuknTextBox
        '
        Me.UkupnovrijednostuknTextBox.BackColor = System.Drawing.Color.White
        Me.UkupnovrijednostuknTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjektiosnovnaBindingSource, "ukupnovrijednostukn", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C2"))
        Me.UkupnovrijednostuknTextBox.Enabled = False
        Me.UkupnovrijednostuknTextBox.Location = New System.Drawing.Point(190, 79)
        Me.UkupnovrijednostuknTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UkupnovrijednostuknTextBox.Name = "UkupnovrijednostuknTextBox"
        Me.UkupnovrijednostuknTextBox.Size = New System.Drawing.Size(233, 25)
        Me.UkupnovrijednostuknTextBox.TabIndex = 15
        Me.UkupnovrijednostuknTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DjelatnicinaprojektuBindingSource
        '
        Me.DjelatnicinaprojektuBindingSource.DataMember = "projektiosnovna_djelatnicinaprojektu"
        Me.DjelatnicinaprojektuBindingSource.DataSource = Me.ProjektiosnovnaBindingSource
        '
        'DjelatnicinaprojektuDataGridView
        '
        Me.DjelatnicinaprojektuDataGridView.AllowUserToAddRows = False
        Me.DjelatnicinaprojektuDataGridView.AutoGenerateColumns = False
        Me.DjelatnicinaprojektuDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DjelatnicinaprojektuDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DjelatnicinaprojektuDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DjelatnicinaprojektuDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.DjelatnicinaprojektuDataGridView.DataSource = Me.DjelatnicinaprojektuBindingSource
        Me.DjelatnicinaprojektuDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DjelatnicinaprojektuDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystrokeOrF2
        Me.DjelatnicinaprojektuDataGridView.Location = New System.Drawing.Point(3, 21)
        Me.DjelatnicinaprojektuDataGridView.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DjelatnicinaprojektuDataGridView.Name = "DjelatnicinaprojektuDataGridView"
        Me.DjelatnicinaprojektuDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.DjelatnicinaprojektuDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DjelatnicinaprojektuDataGridView.Size = New System.Drawing.Size(909, 161)
        Me.DjelatnicinaprojektuDataGridView.TabIndex = 16
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "idprojekta"
        Me.DataGridViewTextBoxColumn2.HeaderText = "idprojekta"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "iddjelatnika"
        Me.DataGridViewTextBoxColumn3.DataSource = Me.LogbookDataSet.djelatnici
        Me.DataGridViewTextBoxColumn3.DisplayMember = "Imeiprezime"
        Me.DataGridViewTextBoxColumn3.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn3.HeaderText = "Djelatnik"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn3.ValueMember = "ID"
        '
        'DjelatniciBindingSource
        '
        Me.DjelatniciBindingSource.DataMember = "djelatnici"
        Me.DjelatniciBindingSource.DataSource = Me.LogbookDataSet
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "vrijednostsatarada"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Vrijednost sata  rada u kn"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "predvidjenbrojsati"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Predviđeni  broj sati"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "pred vidjenouKN"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Predviđena vrijednost u kn"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "odradjenoredovnihsati"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Odrađenih redovnih sati"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "odradjenoprekovrsati"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Odrađenih prekovr. sati"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "odradjenoukupnosati"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Ukupno sati"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "odradjeniredovnisatiuKN"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Vrijednost odrađenih sati u kn"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "odradjeniprekovrsatiuKN"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Prekovr. u kn"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "odradjenisveukupnouKN"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Ukupno u kn"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "status"
        Me.DataGridViewTextBoxColumn12.HeaderText = "status"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "statusuKN"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Status u kn"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'RedovnisatiBindingSource
        '
        Me.RedovnisatiBindingSource.DataMember = "projektiosnovna_redovnisati"
        Me.RedovnisatiBindingSource.DataSource = Me.ProjektiosnovnaBindingSource
        '
        'ObavijestiBindingSource
        '
        Me.ObavijestiBindingSource.DataMember = "projektiosnovna_obavijesti"
        Me.ObavijestiBindingSource.DataSource = Me.ProjektiosnovnaBindingSource
        '
        'ObavijestiDataGridView
        '
        Me.ObavijestiDataGridView.AllowUserToAddRows = False
        Me.ObavijestiDataGridView.AutoGenerateColumns = False
        Me.ObavijestiDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ObavijestiDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.ObavijestiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ObavijestiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.ObavijestiDataGridView.DataSource = Me.ObavijestiBindingSource
        Me.ObavijestiDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ObavijestiDataGridView.Location = New System.Drawing.Point(3, 21)
        Me.ObavijestiDataGridView.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ObavijestiDataGridView.Name = "ObavijestiDataGridView"
        Me.ObavijestiDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.ObavijestiDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.ObavijestiDataGridView.Size = New System.Drawing.Size(910, 168)
        Me.ObavijestiDataGridView.TabIndex = 17
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn15.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "idprojekta"
        Me.DataGridViewTextBoxColumn16.HeaderText = "idprojekta"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "korisnik"
        Me.DataGridViewTextBoxColumn17.DataSource = Me.DjelatniciBindingSource
        Me.DataGridViewTextBoxColumn17.DisplayMember = "Imeiprezime"
        Me.DataGridViewTextBoxColumn17.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn17.HeaderText = "Djelatnik"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn17.ValueMember = "ID"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "tekstporuke"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Tekst poruke"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "poslano"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Kome je slano"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "datum"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'ProjektiosnovnaTableAdapter
        '
        Me.ProjektiosnovnaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.djelatnicinaprojektuTableAdapter = Me.DjelatnicinaprojektuTableAdapter
        Me.TableAdapterManager.djelatniciTableAdapter = Nothing
        Me.TableAdapterManager.investitoriTableAdapter = Nothing
        Me.TableAdapterManager.limitiprojektaTableAdapter = Nothing
        Me.TableAdapterManager.obavijestinacekanjuTableAdapter = Nothing
        Me.TableAdapterManager.obavijestiTableAdapter = Me.ObavijestiTableAdapter
        Me.TableAdapterManager.prekovremenisatiTableAdapter = Nothing
        Me.TableAdapterManager.projektiosnovnaTableAdapter = Me.ProjektiosnovnaTableAdapter
        Me.TableAdapterManager.redovnisatiTableAdapter = Me.RedovnisatiTableAdapter
        Me.TableAdapterManager.sati2TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Dnevnik.logbookDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DjelatnicinaprojektuTableAdapter
        '
        Me.DjelatnicinaprojektuTableAdapter.ClearBeforeFill = True
        '
        'ObavijestiTableAdapter
        '
        Me.ObavijestiTableAdapter.ClearBeforeFill = True
        '
        'RedovnisatiTableAdapter
        '
        Me.RedovnisatiTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(AktivanLabel)
        Me.GroupBox1.Controls.Add(Me.AktivanCheckBox)
        Me.GroupBox1.Controls.Add(Me.InvestitorComboBox)
        Me.GroupBox1.Controls.Add(Me.VoditeljprojektaComboBox)
        Me.GroupBox1.Controls.Add(Me.Broj_projektaTextBox)
        Me.GroupBox1.Controls.Add(Broj_projektaLabel)
        Me.GroupBox1.Controls.Add(InvestitorLabel)
        Me.GroupBox1.Controls.Add(NazivLabel)
        Me.GroupBox1.Controls.Add(Me.NazivTextBox)
        Me.GroupBox1.Controls.Add(VoditeljprojektaLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 39)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(442, 160)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Opći podaci"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(408, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 21)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "+"
        '
        'AktivanCheckBox
        '
        Me.AktivanCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProjektiosnovnaBindingSource, "aktivan", True))
        Me.AktivanCheckBox.Location = New System.Drawing.Point(169, 132)
        Me.AktivanCheckBox.Name = "AktivanCheckBox"
        Me.AktivanCheckBox.Size = New System.Drawing.Size(20, 24)
        Me.AktivanCheckBox.TabIndex = 42
        Me.AktivanCheckBox.UseVisualStyleBackColor = True
        '
        'InvestitorComboBox
        '
        Me.InvestitorComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProjektiosnovnaBindingSource, "Investitor", True))
        Me.InvestitorComboBox.DataSource = Me.InvestitoriBindingSource
        Me.InvestitorComboBox.DisplayMember = "Naziv"
        Me.InvestitorComboBox.FormattingEnabled = True
        Me.InvestitorComboBox.Location = New System.Drawing.Point(169, 52)
        Me.InvestitorComboBox.Name = "InvestitorComboBox"
        Me.InvestitorComboBox.Size = New System.Drawing.Size(233, 25)
        Me.InvestitorComboBox.TabIndex = 36
        Me.InvestitorComboBox.ValueMember = "ID"
        '
        'InvestitoriBindingSource
        '
        Me.InvestitoriBindingSource.DataMember = "investitori"
        Me.InvestitoriBindingSource.DataSource = Me.LogbookDataSet
        '
        'VoditeljprojektaComboBox
        '
        Me.VoditeljprojektaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProjektiosnovnaBindingSource, "Voditeljprojekta", True))
        Me.VoditeljprojektaComboBox.DataSource = Me.DjelatniciBindingSource
        Me.VoditeljprojektaComboBox.DisplayMember = "Imeiprezime"
        Me.VoditeljprojektaComboBox.FormattingEnabled = True
        Me.VoditeljprojektaComboBox.Location = New System.Drawing.Point(169, 105)
        Me.VoditeljprojektaComboBox.Name = "VoditeljprojektaComboBox"
        Me.VoditeljprojektaComboBox.Size = New System.Drawing.Size(233, 25)
        Me.VoditeljprojektaComboBox.TabIndex = 36
        Me.VoditeljprojektaComboBox.ValueMember = "ID"
        '
        'Broj_projektaTextBox
        '
        Me.Broj_projektaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjektiosnovnaBindingSource, "broj projekta", True))
        Me.Broj_projektaTextBox.Location = New System.Drawing.Point(169, 25)
        Me.Broj_projektaTextBox.Name = "Broj_projektaTextBox"
        Me.Broj_projektaTextBox.Size = New System.Drawing.Size(233, 25)
        Me.Broj_projektaTextBox.TabIndex = 36
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(DatumpocetkaLabel)
        Me.GroupBox2.Controls.Add(Me.DatumpocetkaDateTimePicker)
        Me.GroupBox2.Controls.Add(PlaniranikrajLabel)
        Me.GroupBox2.Controls.Add(Me.PlaniranikrajDateTimePicker)
        Me.GroupBox2.Controls.Add(StvarnikrajLabel)
        Me.GroupBox2.Controls.Add(Me.StvarnikrajDateTimePicker)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 202)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(442, 115)
        Me.GroupBox2.TabIndex = 33
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Vremenski podaci"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(PredvbrojsatiLabel)
        Me.GroupBox3.Controls.Add(Me.PredvbrojsatiTextBox)
        Me.GroupBox3.Controls.Add(LimitisplativostiLabel)
        Me.GroupBox3.Controls.Add(Me.LimitisplativostiTextBox)
        Me.GroupBox3.Controls.Add(UkupnoodradjenihsatiLabel)
        Me.GroupBox3.Controls.Add(Me.UkupnoodradjenihsatiTextBox)
        Me.GroupBox3.Controls.Add(UkupnoredvonihsatiLabel)
        Me.GroupBox3.Controls.Add(Me.UkupnoredvonihsatiTextBox)
        Me.GroupBox3.Controls.Add(UkupnoprekovremenihsatiLabel)
        Me.GroupBox3.Controls.Add(Me.UkupnoprekovremenihsatiTextBox)
        Me.GroupBox3.Location = New System.Drawing.Point(468, 39)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(465, 160)
        Me.GroupBox3.TabIndex = 34
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Radni sati"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(VrijednostredovnihsatiuknLabel)
        Me.GroupBox4.Controls.Add(Me.VrijednostredovnihsatiuknTextBox)
        Me.GroupBox4.Controls.Add(VrijednostprekovremenihuknLabel)
        Me.GroupBox4.Controls.Add(Me.VrijednostprekovremenihuknTextBox)
        Me.GroupBox4.Controls.Add(UkupnovrijednostuknLabel)
        Me.GroupBox4.Controls.Add(Me.UkupnovrijednostuknTextBox)
        Me.GroupBox4.Location = New System.Drawing.Point(468, 202)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(465, 115)
        Me.GroupBox4.TabIndex = 35
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Vrijednost radnih sati"
        '
        'InvestitoriTableAdapter
        '
        Me.InvestitoriTableAdapter.ClearBeforeFill = True
        '
        'DjelatniciTableAdapter
        '
        Me.DjelatniciTableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(939, 172)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox1.TabIndex = 36
        Me.PictureBox1.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.DjelatnicinaprojektuDataGridView)
        Me.GroupBox5.Location = New System.Drawing.Point(18, 321)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(915, 185)
        Me.GroupBox5.TabIndex = 37
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Utrošak vremena po djelatnicima"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ObavijestiDataGridView)
        Me.GroupBox6.Location = New System.Drawing.Point(17, 508)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(916, 192)
        Me.GroupBox6.TabIndex = 38
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Obavijesti po projektu"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 17)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Snimi promjene"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 37)
        Me.Panel1.TabIndex = 41
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 36)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1016, 1)
        Me.Panel2.TabIndex = 41
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(408, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 21)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "+"
        '
        'projekt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1016, 723)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ForeColor = System.Drawing.Color.DimGray
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "projekt"
        Me.Text = "Pregled stanja projekta"
        CType(Me.ProjektiosnovnaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogbookDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatnicinaprojektuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatnicinaprojektuDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedovnisatiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObavijestiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObavijestiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.InvestitoriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LogbookDataSet As Dnevnik.logbookDataSet
    Friend WithEvents ProjektiosnovnaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProjektiosnovnaTableAdapter As Dnevnik.logbookDataSetTableAdapters.projektiosnovnaTableAdapter
    Friend WithEvents TableAdapterManager As Dnevnik.logbookDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DjelatnicinaprojektuTableAdapter As Dnevnik.logbookDataSetTableAdapters.djelatnicinaprojektuTableAdapter
    Friend WithEvents NazivTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumpocetkaDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PlaniranikrajDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents StvarnikrajDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PredvbrojsatiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LimitisplativostiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UkupnoodradjenihsatiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UkupnoredvonihsatiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UkupnoprekovremenihsatiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VrijednostredovnihsatiuknTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VrijednostprekovremenihuknTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UkupnovrijednostuknTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DjelatnicinaprojektuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RedovnisatiTableAdapter As Dnevnik.logbookDataSetTableAdapters.redovnisatiTableAdapter
    Friend WithEvents DjelatnicinaprojektuDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RedovnisatiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ObavijestiTableAdapter As Dnevnik.logbookDataSetTableAdapters.obavijestiTableAdapter
    Friend WithEvents ObavijestiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ObavijestiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Broj_projektaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InvestitorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VoditeljprojektaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents InvestitoriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvestitoriTableAdapter As Dnevnik.logbookDataSetTableAdapters.investitoriTableAdapter
    Friend WithEvents DjelatniciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatniciTableAdapter As Dnevnik.logbookDataSetTableAdapters.djelatniciTableAdapter
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents AktivanCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
