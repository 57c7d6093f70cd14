<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ImeiprezimeComboBox = New System.Windows.Forms.ComboBox()
        Me.DjelatniciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogbookDataSet = New Dnevnik.logbookDataSet()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DjelatniciTableAdapter = New Dnevnik.logbookDataSetTableAdapters.djelatniciTableAdapter()
        Me.TableAdapterManager = New Dnevnik.logbookDataSetTableAdapters.TableAdapterManager()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Sati2TableAdapter1 = New Dnevnik.logbookDataSetTableAdapters.sati2TableAdapter()
        Me.Label3 = New System.Windows.Forms.Label()
        ImeiprezimeLabel = New System.Windows.Forms.Label()
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogbookDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImeiprezimeLabel
        '
        ImeiprezimeLabel.AutoSize = True
        ImeiprezimeLabel.BackColor = System.Drawing.Color.Transparent
        ImeiprezimeLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ImeiprezimeLabel.ForeColor = System.Drawing.Color.WhiteSmoke
        ImeiprezimeLabel.Location = New System.Drawing.Point(113, 43)
        ImeiprezimeLabel.Name = "ImeiprezimeLabel"
        ImeiprezimeLabel.Size = New System.Drawing.Size(62, 17)
        ImeiprezimeLabel.TabIndex = 1
        ImeiprezimeLabel.Text = "Korisnik:"
        '
        'ImeiprezimeComboBox
        '
        Me.ImeiprezimeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DjelatniciBindingSource, "Imeiprezime", True))
        Me.ImeiprezimeComboBox.DataSource = Me.DjelatniciBindingSource
        Me.ImeiprezimeComboBox.DisplayMember = "Imeiprezime"
        Me.ImeiprezimeComboBox.ForeColor = System.Drawing.Color.DimGray
        Me.ImeiprezimeComboBox.FormattingEnabled = True
        Me.ImeiprezimeComboBox.Location = New System.Drawing.Point(196, 40)
        Me.ImeiprezimeComboBox.Name = "ImeiprezimeComboBox"
        Me.ImeiprezimeComboBox.Size = New System.Drawing.Size(223, 25)
        Me.ImeiprezimeComboBox.TabIndex = 2
        Me.ImeiprezimeComboBox.ValueMember = "ID"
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
        'TextBox1
        '
        Me.TextBox1.ForeColor = System.Drawing.Color.DimGray
        Me.TextBox1.Location = New System.Drawing.Point(196, 93)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox1.Size = New System.Drawing.Size(223, 25)
        Me.TextBox1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(113, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Lozinka"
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Location = New System.Drawing.Point(364, 161)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 17)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Prijava"
        '
        'Sati2TableAdapter1
        '
        Me.Sati2TableAdapter1.ClearBeforeFill = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Location = New System.Drawing.Point(12, 206)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(327, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Početna prijava Korisnik: Administrator  Lozinka: admin"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(517, 230)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(ImeiprezimeLabel)
        Me.Controls.Add(Me.ImeiprezimeComboBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ForeColor = System.Drawing.Color.DimGray
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Prijava korisnika"
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogbookDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LogbookDataSet As Dnevnik.logbookDataSet
    Friend WithEvents DjelatniciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatniciTableAdapter As Dnevnik.logbookDataSetTableAdapters.djelatniciTableAdapter
    Friend WithEvents TableAdapterManager As Dnevnik.logbookDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ImeiprezimeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Sati2TableAdapter1 As Dnevnik.logbookDataSetTableAdapters.sati2TableAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
