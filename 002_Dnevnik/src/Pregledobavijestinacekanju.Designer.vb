<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pregledobavijestinacekanju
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
        Dim IDLabel As System.Windows.Forms.Label
        Dim IdprojektaLabel As System.Windows.Forms.Label
        Dim DatumLabel As System.Windows.Forms.Label
        Dim TekstporukeLabel1 As System.Windows.Forms.Label
        Dim KorisnikLabel1 As System.Windows.Forms.Label
        Dim PoslanoLabel As System.Windows.Forms.Label
        Me.LogbookDataSet = New Dnevnik.logbookDataSet()
        Me.ObavijestinacekanjuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObavijestinacekanjuTableAdapter = New Dnevnik.logbookDataSetTableAdapters.obavijestinacekanjuTableAdapter()
        Me.TableAdapterManager = New Dnevnik.logbookDataSetTableAdapters.TableAdapterManager()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.IdprojektaTextBox = New System.Windows.Forms.TextBox()
        Me.DatumDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TekstporukeRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.KorisnikComboBox = New System.Windows.Forms.ComboBox()
        Me.DjelatniciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatniciTableAdapter = New Dnevnik.logbookDataSetTableAdapters.djelatniciTableAdapter()
        Me.InvestitoriTableAdapter1 = New Dnevnik.logbookDataSetTableAdapters.investitoriTableAdapter()
        Me.ProjektiosnovnaTableAdapter1 = New Dnevnik.logbookDataSetTableAdapters.projektiosnovnaTableAdapter()
        Me.PoslanoTextBox = New System.Windows.Forms.TextBox()
        Me.ObavijestiTableAdapter1 = New Dnevnik.logbookDataSetTableAdapters.obavijestiTableAdapter()
        IDLabel = New System.Windows.Forms.Label()
        IdprojektaLabel = New System.Windows.Forms.Label()
        DatumLabel = New System.Windows.Forms.Label()
        TekstporukeLabel1 = New System.Windows.Forms.Label()
        KorisnikLabel1 = New System.Windows.Forms.Label()
        PoslanoLabel = New System.Windows.Forms.Label()
        CType(Me.LogbookDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObavijestinacekanjuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.ForeColor = System.Drawing.Color.Navy
        IDLabel.Location = New System.Drawing.Point(588, 511)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(23, 17)
        IDLabel.TabIndex = 1
        IDLabel.Text = "ID:"
        '
        'IdprojektaLabel
        '
        IdprojektaLabel.AutoSize = True
        IdprojektaLabel.ForeColor = System.Drawing.Color.Navy
        IdprojektaLabel.Location = New System.Drawing.Point(588, 545)
        IdprojektaLabel.Name = "IdprojektaLabel"
        IdprojektaLabel.Size = New System.Drawing.Size(70, 17)
        IdprojektaLabel.TabIndex = 3
        IdprojektaLabel.Text = "idprojekta:"
        '
        'DatumLabel
        '
        DatumLabel.AutoSize = True
        DatumLabel.ForeColor = System.Drawing.Color.White
        DatumLabel.Location = New System.Drawing.Point(81, 73)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(49, 17)
        DatumLabel.TabIndex = 11
        DatumLabel.Text = "Datum:"
        '
        'TekstporukeLabel1
        '
        TekstporukeLabel1.AutoSize = True
        TekstporukeLabel1.ForeColor = System.Drawing.Color.White
        TekstporukeLabel1.Location = New System.Drawing.Point(81, 170)
        TekstporukeLabel1.Name = "TekstporukeLabel1"
        TekstporukeLabel1.Size = New System.Drawing.Size(86, 17)
        TekstporukeLabel1.TabIndex = 16
        TekstporukeLabel1.Text = "Tekst poruke:"
        '
        'KorisnikLabel1
        '
        KorisnikLabel1.AutoSize = True
        KorisnikLabel1.ForeColor = System.Drawing.Color.White
        KorisnikLabel1.Location = New System.Drawing.Point(81, 122)
        KorisnikLabel1.Name = "KorisnikLabel1"
        KorisnikLabel1.Size = New System.Drawing.Size(60, 17)
        KorisnikLabel1.TabIndex = 17
        KorisnikLabel1.Text = "Djelatnik:"
        '
        'PoslanoLabel
        '
        PoslanoLabel.AutoSize = True
        PoslanoLabel.ForeColor = System.Drawing.Color.Navy
        PoslanoLabel.Location = New System.Drawing.Point(452, 639)
        PoslanoLabel.Name = "PoslanoLabel"
        PoslanoLabel.Size = New System.Drawing.Size(58, 17)
        PoslanoLabel.TabIndex = 18
        PoslanoLabel.Text = "poslano:"
        '
        'LogbookDataSet
        '
        Me.LogbookDataSet.DataSetName = "logbookDataSet"
        Me.LogbookDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.djelatnicinaprojektuTableAdapter = Nothing
        Me.TableAdapterManager.djelatniciTableAdapter = Nothing
        Me.TableAdapterManager.investitoriTableAdapter = Nothing
        Me.TableAdapterManager.limitiprojektaTableAdapter = Nothing
        Me.TableAdapterManager.obavijestinacekanjuTableAdapter = Me.ObavijestinacekanjuTableAdapter
        Me.TableAdapterManager.obavijestiTableAdapter = Nothing
        Me.TableAdapterManager.prekovremenisatiTableAdapter = Nothing
        Me.TableAdapterManager.projektiosnovnaTableAdapter = Nothing
        Me.TableAdapterManager.redovnisatiTableAdapter = Nothing
        Me.TableAdapterManager.sati2TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Dnevnik.logbookDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'IDTextBox
        '
        Me.IDTextBox.BackColor = System.Drawing.Color.Navy
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ObavijestinacekanjuBindingSource, "ID", True))
        Me.IDTextBox.ForeColor = System.Drawing.Color.Navy
        Me.IDTextBox.Location = New System.Drawing.Point(672, 507)
        Me.IDTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(1, 24)
        Me.IDTextBox.TabIndex = 2
        '
        'IdprojektaTextBox
        '
        Me.IdprojektaTextBox.BackColor = System.Drawing.Color.Navy
        Me.IdprojektaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ObavijestinacekanjuBindingSource, "idprojekta", True))
        Me.IdprojektaTextBox.ForeColor = System.Drawing.Color.Navy
        Me.IdprojektaTextBox.Location = New System.Drawing.Point(672, 541)
        Me.IdprojektaTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IdprojektaTextBox.Name = "IdprojektaTextBox"
        Me.IdprojektaTextBox.Size = New System.Drawing.Size(1, 24)
        Me.IdprojektaTextBox.TabIndex = 4
        '
        'DatumDateTimePicker
        '
        Me.DatumDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ObavijestinacekanjuBindingSource, "datum", True))
        Me.DatumDateTimePicker.Enabled = False
        Me.DatumDateTimePicker.Location = New System.Drawing.Point(188, 68)
        Me.DatumDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DatumDateTimePicker.Name = "DatumDateTimePicker"
        Me.DatumDateTimePicker.Size = New System.Drawing.Size(233, 24)
        Me.DatumDateTimePicker.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(234, 347)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 17)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Pošalji"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(637, 347)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 17)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Obriši"
        '
        'TekstporukeRichTextBox
        '
        Me.TekstporukeRichTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ObavijestinacekanjuBindingSource, "tekstporuke", True))
        Me.TekstporukeRichTextBox.Location = New System.Drawing.Point(188, 166)
        Me.TekstporukeRichTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TekstporukeRichTextBox.Name = "TekstporukeRichTextBox"
        Me.TekstporukeRichTextBox.Size = New System.Drawing.Size(577, 124)
        Me.TekstporukeRichTextBox.TabIndex = 17
        Me.TekstporukeRichTextBox.Text = ""
        '
        'KorisnikComboBox
        '
        Me.KorisnikComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ObavijestinacekanjuBindingSource, "korisnik", True))
        Me.KorisnikComboBox.DataSource = Me.DjelatniciBindingSource
        Me.KorisnikComboBox.DisplayMember = "Imeiprezime"
        Me.KorisnikComboBox.FormattingEnabled = True
        Me.KorisnikComboBox.Location = New System.Drawing.Point(188, 118)
        Me.KorisnikComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.KorisnikComboBox.Name = "KorisnikComboBox"
        Me.KorisnikComboBox.Size = New System.Drawing.Size(233, 25)
        Me.KorisnikComboBox.TabIndex = 18
        Me.KorisnikComboBox.ValueMember = "ID"
        '
        'DjelatniciBindingSource
        '
        Me.DjelatniciBindingSource.DataMember = "djelatnici"
        Me.DjelatniciBindingSource.DataSource = Me.LogbookDataSet
        '
        'DjelatniciTableAdapter
        '
        Me.DjelatniciTableAdapter.ClearBeforeFill = True
        '
        'InvestitoriTableAdapter1
        '
        Me.InvestitoriTableAdapter1.ClearBeforeFill = True
        '
        'ProjektiosnovnaTableAdapter1
        '
        Me.ProjektiosnovnaTableAdapter1.ClearBeforeFill = True
        '
        'PoslanoTextBox
        '
        Me.PoslanoTextBox.BackColor = System.Drawing.Color.Navy
        Me.PoslanoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ObavijestinacekanjuBindingSource, "poslano", True))
        Me.PoslanoTextBox.ForeColor = System.Drawing.Color.Navy
        Me.PoslanoTextBox.Location = New System.Drawing.Point(516, 636)
        Me.PoslanoTextBox.Name = "PoslanoTextBox"
        Me.PoslanoTextBox.Size = New System.Drawing.Size(1, 24)
        Me.PoslanoTextBox.TabIndex = 19
        '
        'ObavijestiTableAdapter1
        '
        Me.ObavijestiTableAdapter1.ClearBeforeFill = True
        '
        'Pregledobavijestinacekanju
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(1003, 413)
        Me.Controls.Add(PoslanoLabel)
        Me.Controls.Add(Me.PoslanoTextBox)
        Me.Controls.Add(KorisnikLabel1)
        Me.Controls.Add(Me.KorisnikComboBox)
        Me.Controls.Add(TekstporukeLabel1)
        Me.Controls.Add(Me.TekstporukeRichTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(IdprojektaLabel)
        Me.Controls.Add(Me.IdprojektaTextBox)
        Me.Controls.Add(DatumLabel)
        Me.Controls.Add(Me.DatumDateTimePicker)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Pregledobavijestinacekanju"
        Me.Text = "Pregled obavijesti na čekanju!"
        CType(Me.LogbookDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObavijestinacekanjuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LogbookDataSet As Dnevnik.logbookDataSet
    Friend WithEvents ObavijestinacekanjuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ObavijestinacekanjuTableAdapter As Dnevnik.logbookDataSetTableAdapters.obavijestinacekanjuTableAdapter
    Friend WithEvents TableAdapterManager As Dnevnik.logbookDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdprojektaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TekstporukeRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents KorisnikComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DjelatniciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatniciTableAdapter As Dnevnik.logbookDataSetTableAdapters.djelatniciTableAdapter
    Friend WithEvents InvestitoriTableAdapter1 As Dnevnik.logbookDataSetTableAdapters.investitoriTableAdapter
    Friend WithEvents ProjektiosnovnaTableAdapter1 As Dnevnik.logbookDataSetTableAdapters.projektiosnovnaTableAdapter
    Friend WithEvents PoslanoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ObavijestiTableAdapter1 As Dnevnik.logbookDataSetTableAdapters.obavijestiTableAdapter
End Class
