<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class unosinvestitora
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
        Dim NazivLabel As System.Windows.Forms.Label
        Dim KontaktosobaLabel As System.Windows.Forms.Label
        Dim AdresaLabel As System.Windows.Forms.Label
        Dim TelLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim NapomenaLabel As System.Windows.Forms.Label
        Me.NazivTextBox = New System.Windows.Forms.TextBox()
        Me.KontaktosobaTextBox = New System.Windows.Forms.TextBox()
        Me.AdresaTextBox = New System.Windows.Forms.TextBox()
        Me.TelTextBox = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.NapomenaTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.InvestitoriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogbookDataSet = New Dnevnik.logbookDataSet()
        Me.InvestitoriTableAdapter = New Dnevnik.logbookDataSetTableAdapters.investitoriTableAdapter()
        Me.TableAdapterManager = New Dnevnik.logbookDataSetTableAdapters.TableAdapterManager()
        NazivLabel = New System.Windows.Forms.Label()
        KontaktosobaLabel = New System.Windows.Forms.Label()
        AdresaLabel = New System.Windows.Forms.Label()
        TelLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        NapomenaLabel = New System.Windows.Forms.Label()
        CType(Me.InvestitoriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogbookDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NazivLabel
        '
        NazivLabel.AutoSize = True
        NazivLabel.Location = New System.Drawing.Point(31, 63)
        NazivLabel.Name = "NazivLabel"
        NazivLabel.Size = New System.Drawing.Size(37, 13)
        NazivLabel.TabIndex = 3
        NazivLabel.Text = "Naziv:"
        '
        'NazivTextBox
        '
        Me.NazivTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvestitoriBindingSource, "Naziv", True))
        Me.NazivTextBox.Location = New System.Drawing.Point(120, 60)
        Me.NazivTextBox.Name = "NazivTextBox"
        Me.NazivTextBox.Size = New System.Drawing.Size(164, 20)
        Me.NazivTextBox.TabIndex = 4
        '
        'KontaktosobaLabel
        '
        KontaktosobaLabel.AutoSize = True
        KontaktosobaLabel.Location = New System.Drawing.Point(31, 89)
        KontaktosobaLabel.Name = "KontaktosobaLabel"
        KontaktosobaLabel.Size = New System.Drawing.Size(79, 13)
        KontaktosobaLabel.TabIndex = 5
        KontaktosobaLabel.Text = "Kontakt osoba:"
        '
        'KontaktosobaTextBox
        '
        Me.KontaktosobaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvestitoriBindingSource, "Kontaktosoba", True))
        Me.KontaktosobaTextBox.Location = New System.Drawing.Point(120, 86)
        Me.KontaktosobaTextBox.Name = "KontaktosobaTextBox"
        Me.KontaktosobaTextBox.Size = New System.Drawing.Size(164, 20)
        Me.KontaktosobaTextBox.TabIndex = 6
        '
        'AdresaLabel
        '
        AdresaLabel.AutoSize = True
        AdresaLabel.Location = New System.Drawing.Point(31, 115)
        AdresaLabel.Name = "AdresaLabel"
        AdresaLabel.Size = New System.Drawing.Size(43, 13)
        AdresaLabel.TabIndex = 7
        AdresaLabel.Text = "Adresa:"
        '
        'AdresaTextBox
        '
        Me.AdresaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvestitoriBindingSource, "Adresa", True))
        Me.AdresaTextBox.Location = New System.Drawing.Point(120, 112)
        Me.AdresaTextBox.Name = "AdresaTextBox"
        Me.AdresaTextBox.Size = New System.Drawing.Size(164, 20)
        Me.AdresaTextBox.TabIndex = 8
        '
        'TelLabel
        '
        TelLabel.AutoSize = True
        TelLabel.Location = New System.Drawing.Point(315, 63)
        TelLabel.Name = "TelLabel"
        TelLabel.Size = New System.Drawing.Size(25, 13)
        TelLabel.TabIndex = 9
        TelLabel.Text = "Tel:"
        '
        'TelTextBox
        '
        Me.TelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvestitoriBindingSource, "Tel", True))
        Me.TelTextBox.Location = New System.Drawing.Point(397, 60)
        Me.TelTextBox.Name = "TelTextBox"
        Me.TelTextBox.Size = New System.Drawing.Size(164, 20)
        Me.TelTextBox.TabIndex = 10
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(315, 89)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(27, 13)
        FaxLabel.TabIndex = 11
        FaxLabel.Text = "Fax:"
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvestitoriBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(397, 86)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(164, 20)
        Me.FaxTextBox.TabIndex = 12
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(315, 115)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 13
        EmailLabel.Text = "Email:"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvestitoriBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(397, 112)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(164, 20)
        Me.EmailTextBox.TabIndex = 14
        '
        'NapomenaLabel
        '
        NapomenaLabel.AutoSize = True
        NapomenaLabel.Location = New System.Drawing.Point(31, 155)
        NapomenaLabel.Name = "NapomenaLabel"
        NapomenaLabel.Size = New System.Drawing.Size(62, 13)
        NapomenaLabel.TabIndex = 15
        NapomenaLabel.Text = "Napomena:"
        '
        'NapomenaTextBox
        '
        Me.NapomenaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvestitoriBindingSource, "Napomena", True))
        Me.NapomenaTextBox.Location = New System.Drawing.Point(120, 152)
        Me.NapomenaTextBox.Name = "NapomenaTextBox"
        Me.NapomenaTextBox.Size = New System.Drawing.Size(441, 20)
        Me.NapomenaTextBox.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Location = New System.Drawing.Point(17, 239)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Odustani"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Location = New System.Drawing.Point(505, 239)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(117, 13)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Snimi promjene i zatvori"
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
        'InvestitoriTableAdapter
        '
        Me.InvestitoriTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.djelatnicinaprojektuTableAdapter = Nothing
        Me.TableAdapterManager.djelatniciTableAdapter = Nothing
        Me.TableAdapterManager.investitoriTableAdapter = Me.InvestitoriTableAdapter
        Me.TableAdapterManager.limitiprojektaTableAdapter = Nothing
        Me.TableAdapterManager.obavijestinacekanjuTableAdapter = Nothing
        Me.TableAdapterManager.obavijestiTableAdapter = Nothing
        Me.TableAdapterManager.prekovremenisatiTableAdapter = Nothing
        Me.TableAdapterManager.projektiosnovnaTableAdapter = Nothing
        Me.TableAdapterManager.redovnisatiTableAdapter = Nothing
        Me.TableAdapterManager.sati2TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Dnevnik.logbookDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'unosinvestitora
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(643, 271)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(NazivLabel)
        Me.Controls.Add(Me.NazivTextBox)
        Me.Controls.Add(KontaktosobaLabel)
        Me.Controls.Add(Me.KontaktosobaTextBox)
        Me.Controls.Add(AdresaLabel)
        Me.Controls.Add(Me.AdresaTextBox)
        Me.Controls.Add(TelLabel)
        Me.Controls.Add(Me.TelTextBox)
        Me.Controls.Add(FaxLabel)
        Me.Controls.Add(Me.FaxTextBox)
        Me.Controls.Add(EmailLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(NapomenaLabel)
        Me.Controls.Add(Me.NapomenaTextBox)
        Me.Name = "unosinvestitora"
        Me.Text = "Unos investitora"
        CType(Me.InvestitoriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogbookDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LogbookDataSet As Dnevnik.logbookDataSet
    Friend WithEvents InvestitoriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvestitoriTableAdapter As Dnevnik.logbookDataSetTableAdapters.investitoriTableAdapter
    Friend WithEvents TableAdapterManager As Dnevnik.logbookDataSetTableAdapters.TableAdapterManager
    Friend WithEvents NazivTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KontaktosobaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdresaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NapomenaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
