<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class admin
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
        Dim ImeiprezimeLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim broj_projektaLabel As System.Windows.Forms.Label
        Dim datumodLabel As System.Windows.Forms.Label
        Dim datumdoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(admin))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panelprojekti = New System.Windows.Forms.Panel()
        Me.ProjektiosnovnaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.InvestitoriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogbookDataSet = New Dnevnik.logbookDataSet()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DjelatniciBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ObrišiIzabraniprojektToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProjektiosnovnaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DjelatniciDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DjelatniciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panelpostavkeprograma = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.InvestitoriDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panelizvjestaji = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ProjektiosnovnaBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DjelatniciBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LimitiprojektaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProjektiosnovnaTableAdapter = New Dnevnik.logbookDataSetTableAdapters.projektiosnovnaTableAdapter()
        Me.TableAdapterManager = New Dnevnik.logbookDataSetTableAdapters.TableAdapterManager()
        Me.InvestitoriTableAdapter = New Dnevnik.logbookDataSetTableAdapters.investitoriTableAdapter()
        Me.LimitiprojektaTableAdapter = New Dnevnik.logbookDataSetTableAdapters.limitiprojektaTableAdapter()
        Me.DjelatniciTableAdapter = New Dnevnik.logbookDataSetTableAdapters.djelatniciTableAdapter()
        Me.Panelobavijesti = New System.Windows.Forms.Panel()
        Me.ObavijestinacekanjuDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PošaljiInvestitoruToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PoništiObavijestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtvoriObavijestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OsvježiListuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObavijestinacekanjuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObavijestinacekanjuTableAdapter = New Dnevnik.logbookDataSetTableAdapters.obavijestinacekanjuTableAdapter()
        Me.ObavijestiTableAdapter1 = New Dnevnik.logbookDataSetTableAdapters.obavijestiTableAdapter()
        ImeiprezimeLabel = New System.Windows.Forms.Label()
        broj_projektaLabel = New System.Windows.Forms.Label()
        datumodLabel = New System.Windows.Forms.Label()
        datumdoLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panelprojekti.SuspendLayout()
        CType(Me.ProjektiosnovnaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvestitoriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogbookDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ProjektiosnovnaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.DjelatniciDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panelpostavkeprograma.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.InvestitoriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panelizvjestaji.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ProjektiosnovnaBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitiprojektaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelobavijesti.SuspendLayout()
        CType(Me.ObavijestinacekanjuDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.ObavijestinacekanjuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImeiprezimeLabel
        '
        ImeiprezimeLabel.AutoSize = True
        ImeiprezimeLabel.Location = New System.Drawing.Point(33, 24)
        ImeiprezimeLabel.Name = "ImeiprezimeLabel"
        ImeiprezimeLabel.Size = New System.Drawing.Size(60, 17)
        ImeiprezimeLabel.TabIndex = 0
        ImeiprezimeLabel.Text = "Djelatnik:"
        '
        'broj_projektaLabel
        '
        broj_projektaLabel.AutoSize = True
        broj_projektaLabel.Location = New System.Drawing.Point(224, 21)
        broj_projektaLabel.Name = "Broj_projektaLabel"
        broj_projektaLabel.Size = New System.Drawing.Size(86, 17)
        broj_projektaLabel.TabIndex = 2
        broj_projektaLabel.Text = "Broj projekta:"
        '
        'datumodLabel
        '
        datumodLabel.AutoSize = True
        datumodLabel.Location = New System.Drawing.Point(387, 21)
        datumodLabel.Name = "Label23"
        datumodLabel.Size = New System.Drawing.Size(69, 17)
        datumodLabel.TabIndex = 6
        datumodLabel.Text = "Datum od:"
        '
        'datumdoLabel
        '
        datumdoLabel.AutoSize = True
        datumdoLabel.Location = New System.Drawing.Point(616, 21)
        datumdoLabel.Name = "Label24"
        datumdoLabel.Size = New System.Drawing.Size(69, 17)
        datumdoLabel.TabIndex = 7
        datumdoLabel.Text = "Datum do:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1013, 47)
        Me.Panel1.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(848, 12)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(0, 17)
        Me.Label22.TabIndex = 10
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label13.Location = New System.Drawing.Point(781, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 17)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Obavijesti"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label25.Location = New System.Drawing.Point(672, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 17)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "Izvještaji"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label12.Location = New System.Drawing.Point(293, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 17)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Osvježi listu"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label10.Location = New System.Drawing.Point(424, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(89, 17)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Evidencija sati"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Location = New System.Drawing.Point(158, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Novi projekt"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Location = New System.Drawing.Point(555, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Postavke"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Location = New System.Drawing.Point(14, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 17)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Otvori projekt"
        '
        'Panelprojekti
        '
        Me.Panelprojekti.Controls.Add(Me.ProjektiosnovnaDataGridView)
        Me.Panelprojekti.Location = New System.Drawing.Point(17, 80)
        Me.Panelprojekti.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panelprojekti.Name = "Panelprojekti"
        Me.Panelprojekti.Size = New System.Drawing.Size(49, 81)
        Me.Panelprojekti.TabIndex = 3
        '
        'ProjektiosnovnaDataGridView
        '
        Me.ProjektiosnovnaDataGridView.AllowUserToAddRows = False
        Me.ProjektiosnovnaDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.DimGray
        Me.ProjektiosnovnaDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.ProjektiosnovnaDataGridView.AutoGenerateColumns = False
        Me.ProjektiosnovnaDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.ProjektiosnovnaDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ProjektiosnovnaDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ProjektiosnovnaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProjektiosnovnaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.Column1, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.ProjektiosnovnaDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ProjektiosnovnaDataGridView.DataSource = Me.ProjektiosnovnaBindingSource
        Me.ProjektiosnovnaDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProjektiosnovnaDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ProjektiosnovnaDataGridView.GridColor = System.Drawing.Color.DimGray
        Me.ProjektiosnovnaDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ProjektiosnovnaDataGridView.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProjektiosnovnaDataGridView.Name = "ProjektiosnovnaDataGridView"
        Me.ProjektiosnovnaDataGridView.ReadOnly = True
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ProjektiosnovnaDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.ProjektiosnovnaDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        Me.ProjektiosnovnaDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle17
        Me.ProjektiosnovnaDataGridView.RowTemplate.Height = 33
        Me.ProjektiosnovnaDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProjektiosnovnaDataGridView.Size = New System.Drawing.Size(49, 81)
        Me.ProjektiosnovnaDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 24
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "broj projekta"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Br. projekta"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 92
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Investitor"
        Me.DataGridViewTextBoxColumn3.DataSource = Me.InvestitoriBindingSource
        Me.DataGridViewTextBoxColumn3.DisplayMember = "Naziv"
        Me.DataGridViewTextBoxColumn3.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn3.HeaderText = "Investitor"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn3.ValueMember = "ID"
        Me.DataGridViewTextBoxColumn3.Width = 86
        '
        'InvestitoriBindingSource
        '
        Me.InvestitoriBindingSource.DataMember = "investitori"
        Me.InvestitoriBindingSource.DataSource = Me.LogbookDataSet
        '
        'LogbookDataSet
        '
        Me.LogbookDataSet.DataSetName = "logbookDataSet"
        Me.LogbookDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "naziv"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Naziv"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 65
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "datumpocetka"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn5.HeaderText = "Datum poč."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 92
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "planiranikraj"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn6.HeaderText = "Planirani kraj"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 98
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "stvarnikraj"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn7.HeaderText = "Stvarni kraj"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 89
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "predvbrojsati"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn8.HeaderText = "Predv. broj sati"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 93
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "limitisplativosti"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn9.HeaderText = "Limit u %"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.Width = 60
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ukupnoodradjenihsati"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn10.HeaderText = "Odrađeno sati"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 107
        '
        'Column1
        '
        Me.Column1.HeaderText = "Statusradova"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 90
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ukupnoredvonihsati"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn11.HeaderText = "Ukupno red. h"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 97
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ukupnoprekovremenihsati"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn12.HeaderText = "Ukupno prekovr. h"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 129
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "vrijednostredovnihsatiukn"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "C2"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn13.HeaderText = "Red. sati u KN"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 90
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "vrijednostprekovremenihukn"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "C2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn14.HeaderText = "Prekovr. sati u KN"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 99
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ukupnovrijednostukn"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "C2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn15.HeaderText = "Ukupno u KN"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 86
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Voditeljprojekta"
        Me.DataGridViewTextBoxColumn16.DataSource = Me.DjelatniciBindingSource1
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn16.DisplayMember = "Imeiprezime"
        Me.DataGridViewTextBoxColumn16.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn16.HeaderText = "Voditeljprojekta"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn16.ValueMember = "ID"
        Me.DataGridViewTextBoxColumn16.Width = 125
        '
        'DjelatniciBindingSource1
        '
        Me.DjelatniciBindingSource1.DataMember = "djelatnici"
        Me.DjelatniciBindingSource1.DataSource = Me.LogbookDataSet
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ObrišiIzabraniprojektToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(190, 26)
        '
        'ObrišiIzabraniprojektToolStripMenuItem
        '
        Me.ObrišiIzabraniprojektToolStripMenuItem.Name = "ObrišiIzabraniprojektToolStripMenuItem"
        Me.ObrišiIzabraniprojektToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ObrišiIzabraniprojektToolStripMenuItem.Text = "Obriši izabrani projekt"
        '
        'ProjektiosnovnaBindingSource
        '
        Me.ProjektiosnovnaBindingSource.DataMember = "projektiosnovna"
        Me.ProjektiosnovnaBindingSource.DataSource = Me.LogbookDataSet
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.DjelatniciDataGridView)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 61)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(887, 159)
        Me.Panel2.TabIndex = 1
        '
        'DjelatniciDataGridView
        '
        Me.DjelatniciDataGridView.AllowUserToAddRows = False
        Me.DjelatniciDataGridView.AutoGenerateColumns = False
        Me.DjelatniciDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DjelatniciDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DjelatniciDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DjelatniciDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DjelatniciDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        Me.DjelatniciDataGridView.DataSource = Me.DjelatniciBindingSource
        Me.DjelatniciDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DjelatniciDataGridView.GridColor = System.Drawing.Color.DimGray
        Me.DjelatniciDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.DjelatniciDataGridView.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DjelatniciDataGridView.Name = "DjelatniciDataGridView"
        Me.DjelatniciDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.DjelatniciDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle18
        Me.DjelatniciDataGridView.Size = New System.Drawing.Size(887, 159)
        Me.DjelatniciDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn17.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Imeiprezime"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Ime i prezime"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Kategorija"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Kategorija"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Email"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Lozinka"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Lozinka"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DjelatniciBindingSource
        '
        Me.DjelatniciBindingSource.DataMember = "djelatnici"
        Me.DjelatniciBindingSource.DataSource = Me.LogbookDataSet
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(3, 21)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(887, 40)
        Me.Panel3.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 17)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Dodaj korisnika"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(484, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(384, 17)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Napomena: kategorija 1= Administrator,   kategorija 2= Korisnik"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(176, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 17)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Snimi promjene"
        '
        'Panelpostavkeprograma
        '
        Me.Panelpostavkeprograma.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panelpostavkeprograma.Controls.Add(Me.GroupBox4)
        Me.Panelpostavkeprograma.Controls.Add(Me.TextBox1)
        Me.Panelpostavkeprograma.Controls.Add(Me.GroupBox3)
        Me.Panelpostavkeprograma.Controls.Add(Me.GroupBox2)
        Me.Panelpostavkeprograma.Location = New System.Drawing.Point(577, 294)
        Me.Panelpostavkeprograma.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panelpostavkeprograma.Name = "Panelpostavkeprograma"
        Me.Panelpostavkeprograma.Size = New System.Drawing.Size(302, 299)
        Me.Panelpostavkeprograma.TabIndex = 6
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel2)
        Me.GroupBox4.Controls.Add(Me.Panel3)
        Me.GroupBox4.Location = New System.Drawing.Point(20, 427)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(893, 223)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Popis djelatnika"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "mailserver", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Location = New System.Drawing.Point(38, 36)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(310, 25)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = My.MySettings.Default.mailserver
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.InvestitoriDataGridView)
        Me.GroupBox3.Controls.Add(Me.Panel4)
        Me.GroupBox3.Location = New System.Drawing.Point(23, 115)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(890, 307)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Popis investitora"
        '
        'InvestitoriDataGridView
        '
        Me.InvestitoriDataGridView.AllowUserToAddRows = False
        Me.InvestitoriDataGridView.AutoGenerateColumns = False
        Me.InvestitoriDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.InvestitoriDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.InvestitoriDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.InvestitoriDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InvestitoriDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29})
        Me.InvestitoriDataGridView.DataSource = Me.InvestitoriBindingSource
        Me.InvestitoriDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InvestitoriDataGridView.GridColor = System.Drawing.Color.DimGray
        Me.InvestitoriDataGridView.Location = New System.Drawing.Point(3, 61)
        Me.InvestitoriDataGridView.Name = "InvestitoriDataGridView"
        Me.InvestitoriDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.InvestitoriDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle19
        Me.InvestitoriDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.InvestitoriDataGridView.Size = New System.Drawing.Size(884, 243)
        Me.InvestitoriDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn22.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Naziv"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Naziv"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 426
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Kontaktosoba"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Kontakt osoba"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 118
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Adresa"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Adresa"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 74
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Tel"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Tel"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 50
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 52
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Email"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 64
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Napomena"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Napomena"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 98
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(3, 21)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(884, 40)
        Me.Panel4.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(21, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 17)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Dodaj investitora"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(187, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(99, 17)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Snimi promjene"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Location = New System.Drawing.Point(22, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(497, 107)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Odlazni email server"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Location = New System.Drawing.Point(346, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Snimi promjene"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(2, 66)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(329, 17)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Odlazni email server kojeg koristite za slanje obavijesti."
        '
        'Panelizvjestaji
        '
        Me.Panelizvjestaji.Controls.Add(Me.Label21)
        Me.Panelizvjestaji.Controls.Add(Me.Label20)
        Me.Panelizvjestaji.Controls.Add(Me.Label19)
        Me.Panelizvjestaji.Controls.Add(Me.Label18)
        Me.Panelizvjestaji.Controls.Add(Me.Label17)
        Me.Panelizvjestaji.Controls.Add(Me.Label16)
        Me.Panelizvjestaji.Controls.Add(Me.Label6)
        Me.Panelizvjestaji.Controls.Add(Me.GroupBox5)
        Me.Panelizvjestaji.Location = New System.Drawing.Point(84, 164)
        Me.Panelizvjestaji.Name = "Panelizvjestaji"
        Me.Panelizvjestaji.Size = New System.Drawing.Size(352, 501)
        Me.Panelizvjestaji.TabIndex = 7
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label21.Location = New System.Drawing.Point(291, 450)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(226, 17)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Lista aktivnih projekata sa financijama"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label20.Location = New System.Drawing.Point(289, 406)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(210, 17)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "Raspored djelatnika po projektima"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label19.Location = New System.Drawing.Point(288, 362)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(238, 17)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Jedan projekt datumski pregled radova"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label18.Location = New System.Drawing.Point(288, 318)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(147, 17)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Jedan projekt svi radovi"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label17.Location = New System.Drawing.Point(288, 274)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(239, 17)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Jedan djelatnik  jedan projekt svi radovi"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.Location = New System.Drawing.Point(288, 230)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(291, 17)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Jedan djelatnik datumski izvještaj za sve projekte"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Location = New System.Drawing.Point(288, 186)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(297, 17)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Jedan djelatnik datumski izvještaj za jedan projekt"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox2)
        Me.GroupBox5.Controls.Add(Me.ComboBox1)
        Me.GroupBox5.Controls.Add(datumdoLabel)
        Me.GroupBox5.Controls.Add(datumodLabel)
        Me.GroupBox5.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox5.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox5.Controls.Add(broj_projektaLabel)
        Me.GroupBox5.Controls.Add(ImeiprezimeLabel)
        Me.GroupBox5.Location = New System.Drawing.Point(18, 61)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(848, 86)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Parametri izvještaja"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.ProjektiosnovnaBindingSource1
        Me.ComboBox2.DisplayMember = "broj projekta"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(221, 43)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(142, 25)
        Me.ComboBox2.TabIndex = 10
        Me.ComboBox2.ValueMember = "ID"
        '
        'ProjektiosnovnaBindingSource1
        '
        Me.ProjektiosnovnaBindingSource1.DataMember = "projektiosnovna"
        Me.ProjektiosnovnaBindingSource1.DataSource = Me.LogbookDataSet
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.DjelatniciBindingSource2
        Me.ComboBox1.DisplayMember = "Imeiprezime"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(28, 43)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(177, 25)
        Me.ComboBox1.TabIndex = 9
        Me.ComboBox1.ValueMember = "ID"
        '
        'DjelatniciBindingSource2
        '
        Me.DjelatniciBindingSource2.DataMember = "djelatnici"
        Me.DjelatniciBindingSource2.DataSource = Me.LogbookDataSet
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(619, 43)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 25)
        Me.DateTimePicker2.TabIndex = 5
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(387, 43)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 25)
        Me.DateTimePicker1.TabIndex = 4
        '
        'LimitiprojektaBindingSource
        '
        Me.LimitiprojektaBindingSource.DataMember = "limitiprojekta"
        Me.LimitiprojektaBindingSource.DataSource = Me.LogbookDataSet
        '
        'ProjektiosnovnaTableAdapter
        '
        Me.ProjektiosnovnaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.djelatnicinaprojektuTableAdapter = Nothing
        Me.TableAdapterManager.djelatniciTableAdapter = Nothing
        Me.TableAdapterManager.investitoriTableAdapter = Me.InvestitoriTableAdapter
        Me.TableAdapterManager.limitiprojektaTableAdapter = Me.LimitiprojektaTableAdapter
        Me.TableAdapterManager.obavijestinacekanjuTableAdapter = Nothing
        Me.TableAdapterManager.obavijestiTableAdapter = Nothing
        Me.TableAdapterManager.prekovremenisatiTableAdapter = Nothing
        Me.TableAdapterManager.projektiosnovnaTableAdapter = Me.ProjektiosnovnaTableAdapter
        Me.TableAdapterManager.redovnisatiTableAdapter = Nothing
        Me.TableAdapterManager.sati2TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Dnevnik.logbookDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'InvestitoriTableAdapter
        '
        Me.InvestitoriTableAdapter.ClearBeforeFill = True
        '
        'LimitiprojektaTableAdapter
        '
        Me.LimitiprojektaTableAdapter.ClearBeforeFill = True
        '
        'DjelatniciTableAdapter
        '
        Me.DjelatniciTableAdapter.ClearBeforeFill = True
        '
        'Panelobavijesti
        '
        Me.Panelobavijesti.Controls.Add(Me.ObavijestinacekanjuDataGridView)
        Me.Panelobavijesti.Location = New System.Drawing.Point(316, 68)
        Me.Panelobavijesti.Name = "Panelobavijesti"
        Me.Panelobavijesti.Size = New System.Drawing.Size(744, 90)
        Me.Panelobavijesti.TabIndex = 8
        '
        'ObavijestinacekanjuDataGridView
        '
        Me.ObavijestinacekanjuDataGridView.AllowUserToAddRows = False
        Me.ObavijestinacekanjuDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.DimGray
        Me.ObavijestinacekanjuDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.ObavijestinacekanjuDataGridView.AutoGenerateColumns = False
        Me.ObavijestinacekanjuDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ObavijestinacekanjuDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.ObavijestinacekanjuDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ObavijestinacekanjuDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35})
        Me.ObavijestinacekanjuDataGridView.ContextMenuStrip = Me.ContextMenuStrip2
        Me.ObavijestinacekanjuDataGridView.DataSource = Me.ObavijestinacekanjuBindingSource
        Me.ObavijestinacekanjuDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ObavijestinacekanjuDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ObavijestinacekanjuDataGridView.Name = "ObavijestinacekanjuDataGridView"
        Me.ObavijestinacekanjuDataGridView.ReadOnly = True
        Me.ObavijestinacekanjuDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        Me.ObavijestinacekanjuDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.ObavijestinacekanjuDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ObavijestinacekanjuDataGridView.Size = New System.Drawing.Size(744, 90)
        Me.ObavijestinacekanjuDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn30.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "idprojekta"
        Me.DataGridViewTextBoxColumn31.DataSource = Me.ProjektiosnovnaBindingSource
        Me.DataGridViewTextBoxColumn31.DisplayMember = "broj projekta"
        Me.DataGridViewTextBoxColumn31.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn31.HeaderText = "Broj projekta"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn31.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn31.ValueMember = "ID"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "korisnik"
        Me.DataGridViewTextBoxColumn32.DataSource = Me.DjelatniciBindingSource
        Me.DataGridViewTextBoxColumn32.DisplayMember = "Imeiprezime"
        Me.DataGridViewTextBoxColumn32.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn32.HeaderText = "Djelatnik"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn32.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn32.ValueMember = "ID"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "tekstporuke"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Tekst poruke"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "poslano"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Obavijest poslana"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "datum"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PošaljiInvestitoruToolStripMenuItem, Me.PoništiObavijestToolStripMenuItem, Me.OtvoriObavijestToolStripMenuItem, Me.OsvježiListuToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(170, 92)
        '
        'PošaljiInvestitoruToolStripMenuItem
        '
        Me.PošaljiInvestitoruToolStripMenuItem.Name = "PošaljiInvestitoruToolStripMenuItem"
        Me.PošaljiInvestitoruToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.PošaljiInvestitoruToolStripMenuItem.Text = "Pošalji investitoru"
        '
        'PoništiObavijestToolStripMenuItem
        '
        Me.PoništiObavijestToolStripMenuItem.Name = "PoništiObavijestToolStripMenuItem"
        Me.PoništiObavijestToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.PoništiObavijestToolStripMenuItem.Text = "Poništi obavijest"
        '
        'OtvoriObavijestToolStripMenuItem
        '
        Me.OtvoriObavijestToolStripMenuItem.Name = "OtvoriObavijestToolStripMenuItem"
        Me.OtvoriObavijestToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.OtvoriObavijestToolStripMenuItem.Text = "Otvori obavijest"
        '
        'OsvježiListuToolStripMenuItem
        '
        Me.OsvježiListuToolStripMenuItem.Name = "OsvježiListuToolStripMenuItem"
        Me.OsvježiListuToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.OsvježiListuToolStripMenuItem.Text = "Osvježi listu"
        '
        'ObavijestinacekanjuBindingSource
        '
        Me.ObavijestinacekanjuBindingSource.DataMember = "obavijestinacekanju"
        Me.ObavijestinacekanjuBindingSource.DataSource = Me.LogbookDataSet
        '
        'ObavijestinacekanjuTableAdapter
        '
        Me.ObavijestinacekanjuTableAdapter.ClearBeforeFill = True
        '
        'ObavijestiTableAdapter1
        '
        Me.ObavijestiTableAdapter1.ClearBeforeFill = True
        '
        'admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1016, 723)
        Me.Controls.Add(Me.Panelpostavkeprograma)
        Me.Controls.Add(Me.Panelobavijesti)
        Me.Controls.Add(Me.Panelprojekti)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panelizvjestaji)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ForeColor = System.Drawing.Color.DimGray
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "admin"
        Me.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Text = "Osnovna forma programa"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panelprojekti.ResumeLayout(False)
        CType(Me.ProjektiosnovnaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvestitoriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogbookDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ProjektiosnovnaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.DjelatniciDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panelpostavkeprograma.ResumeLayout(False)
        Me.Panelpostavkeprograma.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.InvestitoriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panelizvjestaji.ResumeLayout(False)
        Me.Panelizvjestaji.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.ProjektiosnovnaBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LimitiprojektaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelobavijesti.ResumeLayout(False)
        CType(Me.ObavijestinacekanjuDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.ObavijestinacekanjuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panelprojekti As System.Windows.Forms.Panel
    Friend WithEvents LogbookDataSet As Dnevnik.logbookDataSet
    Friend WithEvents ProjektiosnovnaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProjektiosnovnaTableAdapter As Dnevnik.logbookDataSetTableAdapters.projektiosnovnaTableAdapter
    Friend WithEvents TableAdapterManager As Dnevnik.logbookDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ProjektiosnovnaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LimitiprojektaTableAdapter As Dnevnik.logbookDataSetTableAdapters.limitiprojektaTableAdapter
    Friend WithEvents LimitiprojektaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvestitoriTableAdapter As Dnevnik.logbookDataSetTableAdapters.investitoriTableAdapter
    Friend WithEvents InvestitoriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panelpostavkeprograma As System.Windows.Forms.Panel
    Friend WithEvents DjelatniciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatniciTableAdapter As Dnevnik.logbookDataSetTableAdapters.djelatniciTableAdapter
    Friend WithEvents DjelatniciDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents DjelatniciBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents InvestitoriDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Panelizvjestaji As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ProjektiosnovnaBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DjelatniciBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ObrišiIzabraniprojektToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panelobavijesti As System.Windows.Forms.Panel
    Friend WithEvents ObavijestinacekanjuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ObavijestinacekanjuTableAdapter As Dnevnik.logbookDataSetTableAdapters.obavijestinacekanjuTableAdapter
    Friend WithEvents ObavijestinacekanjuDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PošaljiInvestitoruToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObavijestiTableAdapter1 As Dnevnik.logbookDataSetTableAdapters.obavijestiTableAdapter
    Friend WithEvents PoništiObavijestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OtvoriObavijestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OsvježiListuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
