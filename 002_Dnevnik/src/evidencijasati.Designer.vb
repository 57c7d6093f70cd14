<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class evidencijasati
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
        Dim ProjektLabel As System.Windows.Forms.Label
        Dim DatumLabel As System.Windows.Forms.Label
        Dim RedovnisatiLabel As System.Windows.Forms.Label
        Dim PrekovremenisatiLabel As System.Windows.Forms.Label
        Dim OpisLabel As System.Windows.Forms.Label
        Dim ObavijestLabel As System.Windows.Forms.Label
        Me.ProjektComboBox = New System.Windows.Forms.ComboBox()
        Me.DatumDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.RedovnisatiTextBox = New System.Windows.Forms.TextBox()
        Me.PrekovremenisatiTextBox = New System.Windows.Forms.TextBox()
        Me.OpisTextBox = New System.Windows.Forms.TextBox()
        Me.ObavijestTextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RedovnisatiDataGridView = New System.Windows.Forms.DataGridView()
        Me.ProjektiosnovnaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RedovnisatiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogbookDataSet = New Dnevnik.logbookDataSet()
        Me.ProjektiosnovnaTableAdapter = New Dnevnik.logbookDataSetTableAdapters.projektiosnovnaTableAdapter()
        Me.RedovnisatiTableAdapter = New Dnevnik.logbookDataSetTableAdapters.redovnisatiTableAdapter()
        Me.DjelatnicinaprojektuTableAdapter = New Dnevnik.logbookDataSetTableAdapters.djelatnicinaprojektuTableAdapter()
        Me.InvestitoriTableAdapter = New Dnevnik.logbookDataSetTableAdapters.investitoriTableAdapter()
        Me.ObavijestinacekanjuTableAdapter = New Dnevnik.logbookDataSetTableAdapters.obavijestinacekanjuTableAdapter()
        Me.TableAdapterManager = New Dnevnik.logbookDataSetTableAdapters.TableAdapterManager()
        ProjektLabel = New System.Windows.Forms.Label()
        DatumLabel = New System.Windows.Forms.Label()
        RedovnisatiLabel = New System.Windows.Forms.Label()
        PrekovremenisatiLabel = New System.Windows.Forms.Label()
        OpisLabel = New System.Windows.Forms.Label()
        ObavijestLabel = New System.Windows.Forms.Label()
        CType(Me.RedovnisatiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjektiosnovnaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedovnisatiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogbookDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProjektLabel
        '
        ProjektLabel.AutoSize = True
        ProjektLabel.Location = New System.Drawing.Point(30, 23)
        ProjektLabel.Name = "ProjektLabel"
        ProjektLabel.TabIndex = 0
        ProjektLabel.Text = "Projekt:"
        '
        'ProjektComboBox
        '
        Me.ProjektComboBox.DataSource = Me.ProjektiosnovnaBindingSource
        Me.ProjektComboBox.DisplayMember = "naziv"
        Me.ProjektComboBox.ValueMember = "ID"
        Me.ProjektComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProjektComboBox.Location = New System.Drawing.Point(170, 20)
        Me.ProjektComboBox.Name = "ProjektComboBox"
        Me.ProjektComboBox.Size = New System.Drawing.Size(300, 20)
        Me.ProjektComboBox.TabIndex = 1
        '
        'DatumLabel
        '
        DatumLabel.AutoSize = True
        DatumLabel.Location = New System.Drawing.Point(30, 49)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.TabIndex = 2
        DatumLabel.Text = "Datum:"
        '
        'DatumDateTimePicker
        '
        Me.DatumDateTimePicker.Location = New System.Drawing.Point(170, 46)
        Me.DatumDateTimePicker.Name = "DatumDateTimePicker"
        Me.DatumDateTimePicker.Size = New System.Drawing.Size(300, 20)
        Me.DatumDateTimePicker.TabIndex = 3
        '
        'RedovnisatiLabel
        '
        RedovnisatiLabel.AutoSize = True
        RedovnisatiLabel.Location = New System.Drawing.Point(30, 75)
        RedovnisatiLabel.Name = "RedovnisatiLabel"
        RedovnisatiLabel.TabIndex = 4
        RedovnisatiLabel.Text = "Redovni sati:"
        '
        'RedovnisatiTextBox
        '
        Me.RedovnisatiTextBox.Location = New System.Drawing.Point(170, 72)
        Me.RedovnisatiTextBox.Name = "RedovnisatiTextBox"
        Me.RedovnisatiTextBox.Size = New System.Drawing.Size(300, 20)
        Me.RedovnisatiTextBox.TabIndex = 5
        '
        'PrekovremenisatiLabel
        '
        PrekovremenisatiLabel.AutoSize = True
        PrekovremenisatiLabel.Location = New System.Drawing.Point(30, 101)
        PrekovremenisatiLabel.Name = "PrekovremenisatiLabel"
        PrekovremenisatiLabel.TabIndex = 6
        PrekovremenisatiLabel.Text = "Prekovremeni sati:"
        '
        'PrekovremenisatiTextBox
        '
        Me.PrekovremenisatiTextBox.Location = New System.Drawing.Point(170, 98)
        Me.PrekovremenisatiTextBox.Name = "PrekovremenisatiTextBox"
        Me.PrekovremenisatiTextBox.Size = New System.Drawing.Size(300, 20)
        Me.PrekovremenisatiTextBox.TabIndex = 7
        '
        'OpisLabel
        '
        OpisLabel.AutoSize = True
        OpisLabel.Location = New System.Drawing.Point(30, 127)
        OpisLabel.Name = "OpisLabel"
        OpisLabel.TabIndex = 8
        OpisLabel.Text = "Opis:"
        '
        'OpisTextBox
        '
        Me.OpisTextBox.Location = New System.Drawing.Point(170, 124)
        Me.OpisTextBox.Name = "OpisTextBox"
        Me.OpisTextBox.Size = New System.Drawing.Size(300, 20)
        Me.OpisTextBox.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Location = New System.Drawing.Point(170, 150)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Snimi sate"
        '
        'ObavijestLabel
        '
        ObavijestLabel.AutoSize = True
        ObavijestLabel.Location = New System.Drawing.Point(30, 183)
        ObavijestLabel.Name = "ObavijestLabel"
        ObavijestLabel.TabIndex = 11
        ObavijestLabel.Text = "Obavijest investitoru:"
        '
        'ObavijestTextBox
        '
        Me.ObavijestTextBox.Location = New System.Drawing.Point(170, 180)
        Me.ObavijestTextBox.Name = "ObavijestTextBox"
        Me.ObavijestTextBox.Size = New System.Drawing.Size(300, 20)
        Me.ObavijestTextBox.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label12.Location = New System.Drawing.Point(170, 206)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(150, 13)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Pošalji obavijest na čekanje"
        '
        'RedovnisatiDataGridView
        '
        Me.RedovnisatiDataGridView.AllowUserToAddRows = False
        Me.RedovnisatiDataGridView.AllowUserToDeleteRows = False
        Me.RedovnisatiDataGridView.DataSource = Me.RedovnisatiBindingSource
        Me.RedovnisatiDataGridView.Location = New System.Drawing.Point(30, 236)
        Me.RedovnisatiDataGridView.Name = "RedovnisatiDataGridView"
        Me.RedovnisatiDataGridView.ReadOnly = True
        Me.RedovnisatiDataGridView.Size = New System.Drawing.Size(640, 200)
        Me.RedovnisatiDataGridView.TabIndex = 14
        '
        'ProjektiosnovnaBindingSource
        '
        Me.ProjektiosnovnaBindingSource.DataMember = "projektiosnovna"
        Me.ProjektiosnovnaBindingSource.DataSource = Me.LogbookDataSet
        '
        'RedovnisatiBindingSource
        '
        Me.RedovnisatiBindingSource.DataMember = "redovnisati"
        Me.RedovnisatiBindingSource.DataSource = Me.LogbookDataSet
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
        'RedovnisatiTableAdapter
        '
        Me.RedovnisatiTableAdapter.ClearBeforeFill = True
        '
        'DjelatnicinaprojektuTableAdapter
        '
        Me.DjelatnicinaprojektuTableAdapter.ClearBeforeFill = True
        '
        'InvestitoriTableAdapter
        '
        Me.InvestitoriTableAdapter.ClearBeforeFill = True
        '
        'ObavijestinacekanjuTableAdapter
        '
        Me.ObavijestinacekanjuTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.djelatnicinaprojektuTableAdapter = Me.DjelatnicinaprojektuTableAdapter
        Me.TableAdapterManager.djelatniciTableAdapter = Nothing
        Me.TableAdapterManager.investitoriTableAdapter = Nothing
        Me.TableAdapterManager.limitiprojektaTableAdapter = Nothing
        Me.TableAdapterManager.obavijestinacekanjuTableAdapter = Me.ObavijestinacekanjuTableAdapter
        Me.TableAdapterManager.obavijestiTableAdapter = Nothing
        Me.TableAdapterManager.prekovremenisatiTableAdapter = Nothing
        Me.TableAdapterManager.projektiosnovnaTableAdapter = Me.ProjektiosnovnaTableAdapter
        Me.TableAdapterManager.redovnisatiTableAdapter = Me.RedovnisatiTableAdapter
        Me.TableAdapterManager.sati2TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Dnevnik.logbookDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'evidencijasati
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(700, 456)
        Me.Controls.Add(Me.RedovnisatiDataGridView)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(ProjektLabel)
        Me.Controls.Add(Me.ProjektComboBox)
        Me.Controls.Add(DatumLabel)
        Me.Controls.Add(Me.DatumDateTimePicker)
        Me.Controls.Add(RedovnisatiLabel)
        Me.Controls.Add(Me.RedovnisatiTextBox)
        Me.Controls.Add(PrekovremenisatiLabel)
        Me.Controls.Add(Me.PrekovremenisatiTextBox)
        Me.Controls.Add(OpisLabel)
        Me.Controls.Add(Me.OpisTextBox)
        Me.Controls.Add(ObavijestLabel)
        Me.Controls.Add(Me.ObavijestTextBox)
        Me.Name = "evidencijasati"
        Me.Text = "Evidencija sati"
        CType(Me.RedovnisatiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjektiosnovnaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedovnisatiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogbookDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LogbookDataSet As Dnevnik.logbookDataSet
    Friend WithEvents ProjektiosnovnaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RedovnisatiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProjektiosnovnaTableAdapter As Dnevnik.logbookDataSetTableAdapters.projektiosnovnaTableAdapter
    Friend WithEvents RedovnisatiTableAdapter As Dnevnik.logbookDataSetTableAdapters.redovnisatiTableAdapter
    Friend WithEvents DjelatnicinaprojektuTableAdapter As Dnevnik.logbookDataSetTableAdapters.djelatnicinaprojektuTableAdapter
    Friend WithEvents InvestitoriTableAdapter As Dnevnik.logbookDataSetTableAdapters.investitoriTableAdapter
    Friend WithEvents ObavijestinacekanjuTableAdapter As Dnevnik.logbookDataSetTableAdapters.obavijestinacekanjuTableAdapter
    Friend WithEvents TableAdapterManager As Dnevnik.logbookDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RedovnisatiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ProjektComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DatumDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents RedovnisatiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrekovremenisatiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OpisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ObavijestTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
