<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class unoskorisnika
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
        Dim KategorijaLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim LozinkaLabel As System.Windows.Forms.Label
        Dim ImeiprezimeLabel1 As System.Windows.Forms.Label
        Me.KategorijaTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.LozinkaTextBox = New System.Windows.Forms.TextBox()
        Me.ImeiprezimeTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DjelatniciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogbookDataSet = New Dnevnik.logbookDataSet()
        Me.DjelatniciTableAdapter = New Dnevnik.logbookDataSetTableAdapters.djelatniciTableAdapter()
        Me.TableAdapterManager = New Dnevnik.logbookDataSetTableAdapters.TableAdapterManager()
        KategorijaLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        LozinkaLabel = New System.Windows.Forms.Label()
        ImeiprezimeLabel1 = New System.Windows.Forms.Label()
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogbookDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KategorijaLabel
        '
        KategorijaLabel.AutoSize = True
        KategorijaLabel.Location = New System.Drawing.Point(68, 73)
        KategorijaLabel.Name = "KategorijaLabel"
        KategorijaLabel.Size = New System.Drawing.Size(57, 13)
        KategorijaLabel.TabIndex = 5
        KategorijaLabel.Text = "Kategorija:"
        '
        'KategorijaTextBox
        '
        Me.KategorijaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DjelatniciBindingSource, "Kategorija", True))
        Me.KategorijaTextBox.Location = New System.Drawing.Point(149, 70)
        Me.KategorijaTextBox.Name = "KategorijaTextBox"
        Me.KategorijaTextBox.Size = New System.Drawing.Size(232, 20)
        Me.KategorijaTextBox.TabIndex = 6
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(68, 99)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 7
        EmailLabel.Text = "Email:"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DjelatniciBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(149, 96)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(232, 20)
        Me.EmailTextBox.TabIndex = 8
        '
        'LozinkaLabel
        '
        LozinkaLabel.AutoSize = True
        LozinkaLabel.Location = New System.Drawing.Point(68, 125)
        LozinkaLabel.Name = "LozinkaLabel"
        LozinkaLabel.Size = New System.Drawing.Size(47, 13)
        LozinkaLabel.TabIndex = 9
        LozinkaLabel.Text = "Lozinka:"
        '
        'LozinkaTextBox
        '
        Me.LozinkaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DjelatniciBindingSource, "Lozinka", True))
        Me.LozinkaTextBox.Location = New System.Drawing.Point(149, 122)
        Me.LozinkaTextBox.Name = "LozinkaTextBox"
        Me.LozinkaTextBox.Size = New System.Drawing.Size(232, 20)
        Me.LozinkaTextBox.TabIndex = 10
        '
        'ImeiprezimeLabel1
        '
        ImeiprezimeLabel1.AutoSize = True
        ImeiprezimeLabel1.Location = New System.Drawing.Point(68, 47)
        ImeiprezimeLabel1.Name = "ImeiprezimeLabel1"
        ImeiprezimeLabel1.Size = New System.Drawing.Size(71, 13)
        ImeiprezimeLabel1.TabIndex = 10
        ImeiprezimeLabel1.Text = "Ime i prezime:"
        '
        'ImeiprezimeTextBox
        '
        Me.ImeiprezimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DjelatniciBindingSource, "Imeiprezime", True))
        Me.ImeiprezimeTextBox.Location = New System.Drawing.Point(149, 44)
        Me.ImeiprezimeTextBox.Name = "ImeiprezimeTextBox"
        Me.ImeiprezimeTextBox.Size = New System.Drawing.Size(232, 20)
        Me.ImeiprezimeTextBox.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Location = New System.Drawing.Point(12, 231)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Odustani"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Location = New System.Drawing.Point(342, 231)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(117, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Snimi promjene i zatvori"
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
        'DjelatniciTableAdapter
        '
        Me.DjelatniciTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.djelatnicinaprojektuTableAdapter = Nothing
        Me.TableAdapterManager.djelatniciTableAdapter = Me.DjelatniciTableAdapter
        Me.TableAdapterManager.investitoriTableAdapter = Nothing
        Me.TableAdapterManager.limitiprojektaTableAdapter = Nothing
        Me.TableAdapterManager.obavijestinacekanjuTableAdapter = Nothing
        Me.TableAdapterManager.obavijestiTableAdapter = Nothing
        Me.TableAdapterManager.prekovremenisatiTableAdapter = Nothing
        Me.TableAdapterManager.projektiosnovnaTableAdapter = Nothing
        Me.TableAdapterManager.redovnisatiTableAdapter = Nothing
        Me.TableAdapterManager.sati2TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Dnevnik.logbookDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'unoskorisnika
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(484, 253)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(ImeiprezimeLabel1)
        Me.Controls.Add(Me.ImeiprezimeTextBox)
        Me.Controls.Add(KategorijaLabel)
        Me.Controls.Add(Me.KategorijaTextBox)
        Me.Controls.Add(EmailLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(LozinkaLabel)
        Me.Controls.Add(Me.LozinkaTextBox)
        Me.Name = "unoskorisnika"
        Me.Text = "Unos korisnika"
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogbookDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LogbookDataSet As Dnevnik.logbookDataSet
    Friend WithEvents DjelatniciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatniciTableAdapter As Dnevnik.logbookDataSetTableAdapters.djelatniciTableAdapter
    Friend WithEvents TableAdapterManager As Dnevnik.logbookDataSetTableAdapters.TableAdapterManager
    Friend WithEvents KategorijaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LozinkaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImeiprezimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
