<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class noviprojekt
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
        Dim NazivLabel As System.Windows.Forms.Label
        Dim InvestitorLabel As System.Windows.Forms.Label
        Dim DatumpocetkaLabel As System.Windows.Forms.Label
        Dim PlaniranikrajLabel As System.Windows.Forms.Label
        Dim PredvbrojsatiLabel As System.Windows.Forms.Label
        Dim LimitisplativostiLabel As System.Windows.Forms.Label
        Dim VoditeljprojektaLabel As System.Windows.Forms.Label
        Me.Broj_projektaTextBox = New System.Windows.Forms.TextBox()
        Me.NazivTextBox = New System.Windows.Forms.TextBox()
        Me.InvestitorComboBox = New System.Windows.Forms.ComboBox()
        Me.DatumpocetkaDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PlaniranikrajDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PredvbrojsatiTextBox = New System.Windows.Forms.TextBox()
        Me.LimitisplativostiTextBox = New System.Windows.Forms.TextBox()
        Me.VoditeljprojektaComboBox = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ProjektiosnovnaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvestitoriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatniciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogbookDataSet = New Dnevnik.logbookDataSet()
        Me.ProjektiosnovnaTableAdapter = New Dnevnik.logbookDataSetTableAdapters.projektiosnovnaTableAdapter()
        Me.InvestitoriTableAdapter = New Dnevnik.logbookDataSetTableAdapters.investitoriTableAdapter()
        Me.DjelatniciTableAdapter = New Dnevnik.logbookDataSetTableAdapters.djelatniciTableAdapter()
        Broj_projektaLabel = New System.Windows.Forms.Label()
        NazivLabel = New System.Windows.Forms.Label()
        InvestitorLabel = New System.Windows.Forms.Label()
        DatumpocetkaLabel = New System.Windows.Forms.Label()
        PlaniranikrajLabel = New System.Windows.Forms.Label()
        PredvbrojsatiLabel = New System.Windows.Forms.Label()
        LimitisplativostiLabel = New System.Windows.Forms.Label()
        VoditeljprojektaLabel = New System.Windows.Forms.Label()
        CType(Me.ProjektiosnovnaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvestitoriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogbookDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Broj_projektaLabel
        '
        Broj_projektaLabel.AutoSize = True
        Broj_projektaLabel.Location = New System.Drawing.Point(30, 23)
        Broj_projektaLabel.Name = "Broj_projektaLabel"
        Broj_projektaLabel.TabIndex = 0
        Broj_projektaLabel.Text = "Broj projekta:"
        '
        'Broj_projektaTextBox
        '
        Me.Broj_projektaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjektiosnovnaBindingSource, "broj projekta", True))
        Me.Broj_projektaTextBox.Location = New System.Drawing.Point(170, 20)
        Me.Broj_projektaTextBox.Name = "Broj_projektaTextBox"
        Me.Broj_projektaTextBox.Size = New System.Drawing.Size(232, 20)
        Me.Broj_projektaTextBox.TabIndex = 1
        '
        'NazivLabel
        '
        NazivLabel.AutoSize = True
        NazivLabel.Location = New System.Drawing.Point(30, 49)
        NazivLabel.Name = "NazivLabel"
        NazivLabel.TabIndex = 2
        NazivLabel.Text = "Naziv:"
        '
        'NazivTextBox
        '
        Me.NazivTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjektiosnovnaBindingSource, "naziv", True))
        Me.NazivTextBox.Location = New System.Drawing.Point(170, 46)
        Me.NazivTextBox.Name = "NazivTextBox"
        Me.NazivTextBox.Size = New System.Drawing.Size(232, 20)
        Me.NazivTextBox.TabIndex = 3
        '
        'InvestitorLabel
        '
        InvestitorLabel.AutoSize = True
        InvestitorLabel.Location = New System.Drawing.Point(30, 75)
        InvestitorLabel.Name = "InvestitorLabel"
        InvestitorLabel.TabIndex = 4
        InvestitorLabel.Text = "Investitor:"
        '
        'InvestitorComboBox
        '
        Me.InvestitorComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProjektiosnovnaBindingSource, "Investitor", True))
        Me.InvestitorComboBox.DataSource = Me.InvestitoriBindingSource
        Me.InvestitorComboBox.DisplayMember = "Naziv"
        Me.InvestitorComboBox.ValueMember = "ID"
        Me.InvestitorComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InvestitorComboBox.Location = New System.Drawing.Point(170, 72)
        Me.InvestitorComboBox.Name = "InvestitorComboBox"
        Me.InvestitorComboBox.Size = New System.Drawing.Size(232, 20)
        Me.InvestitorComboBox.TabIndex = 5
        '
        'DatumpocetkaLabel
        '
        DatumpocetkaLabel.AutoSize = True
        DatumpocetkaLabel.Location = New System.Drawing.Point(30, 101)
        DatumpocetkaLabel.Name = "DatumpocetkaLabel"
        DatumpocetkaLabel.TabIndex = 6
        DatumpocetkaLabel.Text = "Datum početka:"
        '
        'DatumpocetkaDateTimePicker
        '
        Me.DatumpocetkaDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProjektiosnovnaBindingSource, "datumpocetka", True))
        Me.DatumpocetkaDateTimePicker.Location = New System.Drawing.Point(170, 98)
        Me.DatumpocetkaDateTimePicker.Name = "DatumpocetkaDateTimePicker"
        Me.DatumpocetkaDateTimePicker.Size = New System.Drawing.Size(232, 20)
        Me.DatumpocetkaDateTimePicker.TabIndex = 7
        '
        'PlaniranikrajLabel
        '
        PlaniranikrajLabel.AutoSize = True
        PlaniranikrajLabel.Location = New System.Drawing.Point(30, 127)
        PlaniranikrajLabel.Name = "PlaniranikrajLabel"
        PlaniranikrajLabel.TabIndex = 8
        PlaniranikrajLabel.Text = "Planirani kraj:"
        '
        'PlaniranikrajDateTimePicker
        '
        Me.PlaniranikrajDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProjektiosnovnaBindingSource, "planiranikraj", True))
        Me.PlaniranikrajDateTimePicker.Location = New System.Drawing.Point(170, 124)
        Me.PlaniranikrajDateTimePicker.Name = "PlaniranikrajDateTimePicker"
        Me.PlaniranikrajDateTimePicker.Size = New System.Drawing.Size(232, 20)
        Me.PlaniranikrajDateTimePicker.TabIndex = 9
        '
        'PredvbrojsatiLabel
        '
        PredvbrojsatiLabel.AutoSize = True
        PredvbrojsatiLabel.Location = New System.Drawing.Point(30, 153)
        PredvbrojsatiLabel.Name = "PredvbrojsatiLabel"
        PredvbrojsatiLabel.TabIndex = 10
        PredvbrojsatiLabel.Text = "Predviđen broj sati:"
        '
        'PredvbrojsatiTextBox
        '
        Me.PredvbrojsatiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjektiosnovnaBindingSource, "predvbrojsati", True))
        Me.PredvbrojsatiTextBox.Location = New System.Drawing.Point(170, 150)
        Me.PredvbrojsatiTextBox.Name = "PredvbrojsatiTextBox"
        Me.PredvbrojsatiTextBox.Size = New System.Drawing.Size(232, 20)
        Me.PredvbrojsatiTextBox.TabIndex = 11
        '
        'LimitisplativostiLabel
        '
        LimitisplativostiLabel.AutoSize = True
        LimitisplativostiLabel.Location = New System.Drawing.Point(30, 179)
        LimitisplativostiLabel.Name = "LimitisplativostiLabel"
        LimitisplativostiLabel.TabIndex = 12
        LimitisplativostiLabel.Text = "Limit isplativosti (%):"
        '
        'LimitisplativostiTextBox
        '
        Me.LimitisplativostiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjektiosnovnaBindingSource, "limitisplativosti", True))
        Me.LimitisplativostiTextBox.Location = New System.Drawing.Point(170, 176)
        Me.LimitisplativostiTextBox.Name = "LimitisplativostiTextBox"
        Me.LimitisplativostiTextBox.Size = New System.Drawing.Size(232, 20)
        Me.LimitisplativostiTextBox.TabIndex = 13
        '
        'VoditeljprojektaLabel
        '
        VoditeljprojektaLabel.AutoSize = True
        VoditeljprojektaLabel.Location = New System.Drawing.Point(30, 205)
        VoditeljprojektaLabel.Name = "VoditeljprojektaLabel"
        VoditeljprojektaLabel.TabIndex = 14
        VoditeljprojektaLabel.Text = "Voditelj projekta:"
        '
        'VoditeljprojektaComboBox
        '
        Me.VoditeljprojektaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProjektiosnovnaBindingSource, "Voditeljprojekta", True))
        Me.VoditeljprojektaComboBox.DataSource = Me.DjelatniciBindingSource
        Me.VoditeljprojektaComboBox.DisplayMember = "Imeiprezime"
        Me.VoditeljprojektaComboBox.ValueMember = "ID"
        Me.VoditeljprojektaComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VoditeljprojektaComboBox.Location = New System.Drawing.Point(170, 202)
        Me.VoditeljprojektaComboBox.Name = "VoditeljprojektaComboBox"
        Me.VoditeljprojektaComboBox.Size = New System.Drawing.Size(232, 20)
        Me.VoditeljprojektaComboBox.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Location = New System.Drawing.Point(12, 248)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Odustani"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Location = New System.Drawing.Point(300, 248)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(117, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Snimi promjene i zatvori"
        '
        'ProjektiosnovnaBindingSource
        '
        Me.ProjektiosnovnaBindingSource.DataMember = "projektiosnovna"
        Me.ProjektiosnovnaBindingSource.DataSource = Me.LogbookDataSet
        '
        'InvestitoriBindingSource
        '
        Me.InvestitoriBindingSource.DataMember = "investitori"
        Me.InvestitoriBindingSource.DataSource = Me.LogbookDataSet
        '
        'DjelatniciBindingSource
        '
        Me.DjelatniciBindingSource.DataMember = "djelatnici"
        Me.DjelatniciBindingSource.DataSource = Me.LogbookDataSet
        '
        'LogbookDataSet
        '
        Me.LogbookDataSet.DataSetName = "logbookDataSet"
        Me.LogbookDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProjektiosnovnaTableAdapter
        '
        Me.ProjektiosnovnaTableAdapter.ClearBeforeFill = True
        '
        'InvestitoriTableAdapter
        '
        Me.InvestitoriTableAdapter.ClearBeforeFill = True
        '
        'DjelatniciTableAdapter
        '
        Me.DjelatniciTableAdapter.ClearBeforeFill = True
        '
        'noviprojekt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(440, 273)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Broj_projektaLabel)
        Me.Controls.Add(Me.Broj_projektaTextBox)
        Me.Controls.Add(NazivLabel)
        Me.Controls.Add(Me.NazivTextBox)
        Me.Controls.Add(InvestitorLabel)
        Me.Controls.Add(Me.InvestitorComboBox)
        Me.Controls.Add(DatumpocetkaLabel)
        Me.Controls.Add(Me.DatumpocetkaDateTimePicker)
        Me.Controls.Add(PlaniranikrajLabel)
        Me.Controls.Add(Me.PlaniranikrajDateTimePicker)
        Me.Controls.Add(PredvbrojsatiLabel)
        Me.Controls.Add(Me.PredvbrojsatiTextBox)
        Me.Controls.Add(LimitisplativostiLabel)
        Me.Controls.Add(Me.LimitisplativostiTextBox)
        Me.Controls.Add(VoditeljprojektaLabel)
        Me.Controls.Add(Me.VoditeljprojektaComboBox)
        Me.Name = "noviprojekt"
        Me.Text = "Novi projekt"
        CType(Me.ProjektiosnovnaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvestitoriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogbookDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LogbookDataSet As Dnevnik.logbookDataSet
    Friend WithEvents ProjektiosnovnaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvestitoriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatniciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProjektiosnovnaTableAdapter As Dnevnik.logbookDataSetTableAdapters.projektiosnovnaTableAdapter
    Friend WithEvents InvestitoriTableAdapter As Dnevnik.logbookDataSetTableAdapters.investitoriTableAdapter
    Friend WithEvents DjelatniciTableAdapter As Dnevnik.logbookDataSetTableAdapters.djelatniciTableAdapter
    Friend WithEvents Broj_projektaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NazivTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InvestitorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DatumpocetkaDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PlaniranikrajDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PredvbrojsatiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LimitisplativostiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VoditeljprojektaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
