<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class testreport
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
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewer5 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewer6 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewer7 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ProjektiosnovnaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.logbookDataSet = New Dnevnik.logbookDataSet
        Me.QueryprojektiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.queryreportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.queryreportTableAdapter = New Dnevnik.logbookDataSetTableAdapters.queryreportTableAdapter
        Me.QueryprojektiTableAdapter = New Dnevnik.logbookDataSetTableAdapters.queryprojektiTableAdapter
        Me.TableAdapterManager = New Dnevnik.logbookDataSetTableAdapters.TableAdapterManager
        Me.ProjektiosnovnaTableAdapter = New Dnevnik.logbookDataSetTableAdapters.projektiosnovnaTableAdapter
        CType(Me.ProjektiosnovnaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logbookDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QueryprojektiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.queryreportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "logbookDataSet_queryreport"
        ReportDataSource1.Value = Me.queryreportBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Dnevnik.jedan_jedan_oddo.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(24, 12)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(201, 162)
        Me.ReportViewer1.TabIndex = 0
        '
        'ReportViewer2
        '
        ReportDataSource2.Name = "logbookDataSet_queryreport"
        ReportDataSource2.Value = Me.queryreportBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "Dnevnik.jedansviprojektioddo.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(272, 13)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(172, 161)
        Me.ReportViewer2.TabIndex = 1
        '
        'ReportViewer3
        '
        ReportDataSource3.Name = "logbookDataSet_queryreport"
        ReportDataSource3.Value = Me.queryreportBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "Dnevnik.jedandj_jedanpr_bezlimita.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(24, 180)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(187, 149)
        Me.ReportViewer3.TabIndex = 2
        '
        'ReportViewer4
        '
        ReportDataSource4.Name = "logbookDataSet_queryreport"
        ReportDataSource4.Value = Me.queryreportBindingSource
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer4.LocalReport.ReportEmbeddedResource = "Dnevnik.test.rdlc"
        Me.ReportViewer4.Location = New System.Drawing.Point(270, 180)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.Size = New System.Drawing.Size(160, 140)
        Me.ReportViewer4.TabIndex = 3
        '
        'ReportViewer5
        '
        ReportDataSource5.Name = "logbookDataSet_queryreport"
        ReportDataSource5.Value = Me.queryreportBindingSource
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer5.LocalReport.ReportEmbeddedResource = "Dnevnik.jedanprojektdatumski.rdlc"
        Me.ReportViewer5.Location = New System.Drawing.Point(474, 180)
        Me.ReportViewer5.Name = "ReportViewer5"
        Me.ReportViewer5.Size = New System.Drawing.Size(157, 140)
        Me.ReportViewer5.TabIndex = 4
        '
        'ReportViewer6
        '
        ReportDataSource6.Name = "logbookDataSet_queryprojekti"
        ReportDataSource6.Value = Me.QueryprojektiBindingSource
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer6.LocalReport.ReportEmbeddedResource = "Dnevnik.stanjeiraspored.rdlc"
        Me.ReportViewer6.Location = New System.Drawing.Point(24, 348)
        Me.ReportViewer6.Name = "ReportViewer6"
        Me.ReportViewer6.Size = New System.Drawing.Size(187, 154)
        Me.ReportViewer6.TabIndex = 5
        '
        'ReportViewer7
        '
        ReportDataSource7.Name = "logbookDataSet_projektiosnovna"
        ReportDataSource7.Value = Me.ProjektiosnovnaBindingSource
        Me.ReportViewer7.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer7.LocalReport.ReportEmbeddedResource = "Dnevnik.toplistapofinancijama.rdlc"
        Me.ReportViewer7.Location = New System.Drawing.Point(270, 348)
        Me.ReportViewer7.Name = "ReportViewer7"
        Me.ReportViewer7.Size = New System.Drawing.Size(177, 154)
        Me.ReportViewer7.TabIndex = 6
        '
        'ProjektiosnovnaBindingSource
        '
        Me.ProjektiosnovnaBindingSource.DataMember = "projektiosnovna"
        Me.ProjektiosnovnaBindingSource.DataSource = Me.logbookDataSet
        '
        'logbookDataSet
        '
        Me.logbookDataSet.DataSetName = "logbookDataSet"
        Me.logbookDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'QueryprojektiBindingSource
        '
        Me.QueryprojektiBindingSource.DataMember = "queryprojekti"
        Me.QueryprojektiBindingSource.DataSource = Me.logbookDataSet
        '
        'queryreportBindingSource
        '
        Me.queryreportBindingSource.DataMember = "queryreport"
        Me.queryreportBindingSource.DataSource = Me.logbookDataSet
        '
        'queryreportTableAdapter
        '
        Me.queryreportTableAdapter.ClearBeforeFill = True
        '
        'QueryprojektiTableAdapter
        '
        Me.QueryprojektiTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.djelatnicinaprojektuTableAdapter = Nothing
        Me.TableAdapterManager.djelatniciTableAdapter = Nothing
        Me.TableAdapterManager.investitoriTableAdapter = Nothing
        Me.TableAdapterManager.limitiprojektaTableAdapter = Nothing
        Me.TableAdapterManager.obavijestinacekanjuTableAdapter = Nothing
        Me.TableAdapterManager.obavijestiTableAdapter = Nothing
        Me.TableAdapterManager.prekovremenisatiTableAdapter = Nothing
        Me.TableAdapterManager.projektiosnovnaTableAdapter = Me.ProjektiosnovnaTableAdapter
        Me.TableAdapterManager.redovnisatiTableAdapter = Nothing
        Me.TableAdapterManager.sati2TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Dnevnik.logbookDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ProjektiosnovnaTableAdapter
        '
        Me.ProjektiosnovnaTableAdapter.ClearBeforeFill = True
        '
        'testreport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(708, 535)
        Me.Controls.Add(Me.ReportViewer7)
        Me.Controls.Add(Me.ReportViewer6)
        Me.Controls.Add(Me.ReportViewer5)
        Me.Controls.Add(Me.ReportViewer4)
        Me.Controls.Add(Me.ReportViewer3)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "testreport"
        Me.Text = "Izvještaji"
        CType(Me.ProjektiosnovnaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logbookDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QueryprojektiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.queryreportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents queryreportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents logbookDataSet As Dnevnik.logbookDataSet
    Friend WithEvents queryreportTableAdapter As Dnevnik.logbookDataSetTableAdapters.queryreportTableAdapter
    Friend WithEvents QueryprojektiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QueryprojektiTableAdapter As Dnevnik.logbookDataSetTableAdapters.queryprojektiTableAdapter
    Friend WithEvents TableAdapterManager As Dnevnik.logbookDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ProjektiosnovnaTableAdapter As Dnevnik.logbookDataSetTableAdapters.projektiosnovnaTableAdapter
    Friend WithEvents ProjektiosnovnaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer4 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer5 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer6 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer7 As Microsoft.Reporting.WinForms.ReportViewer
End Class
