<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_predlozakreporta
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.queryreportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.logbookDataSet = New Dnevnik.logbookDataSet()
        Me.queryprojektiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.projektiosnovnaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.queryprojektiTableAdapter = New Dnevnik.logbookDataSetTableAdapters.queryprojektiTableAdapter()
        Me.QueryreportTableAdapter1 = New Dnevnik.logbookDataSetTableAdapters.queryreportTableAdapter()
        Me.queryreportTableAdapter = New Dnevnik.logbookDataSetTableAdapters.queryreportTableAdapter()
        Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer5 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer6 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer7 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.projektiosnovnaTableAdapter = New Dnevnik.logbookDataSetTableAdapters.projektiosnovnaTableAdapter()
        CType(Me.queryreportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logbookDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.queryprojektiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.projektiosnovnaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'queryreportBindingSource
        '
        Me.queryreportBindingSource.DataMember = "queryreport"
        Me.queryreportBindingSource.DataSource = Me.logbookDataSet
        '
        'logbookDataSet
        '
        Me.logbookDataSet.DataSetName = "logbookDataSet"
        Me.logbookDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'queryprojektiBindingSource
        '
        Me.queryprojektiBindingSource.DataMember = "queryprojekti"
        Me.queryprojektiBindingSource.DataSource = Me.logbookDataSet
        '
        'projektiosnovnaBindingSource
        '
        Me.projektiosnovnaBindingSource.DataMember = "projektiosnovna"
        Me.projektiosnovnaBindingSource.DataSource = Me.logbookDataSet
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "logbookDataSet_queryreport"
        ReportDataSource1.Value = Me.queryreportBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "logbook.jedan_jedan_oddo.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(34, 42)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(151, 124)
        Me.ReportViewer1.TabIndex = 0
        '
        'ReportViewer2
        '
        ReportDataSource2.Name = "logbookDataSet_queryreport"
        ReportDataSource2.Value = Me.queryreportBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "logbook.jedansviprojektioddo.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(36, 206)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(149, 113)
        Me.ReportViewer2.TabIndex = 1
        '
        'ReportViewer3
        '
        ReportDataSource3.Name = "logbookDataSet_queryreport"
        ReportDataSource3.Value = Me.queryreportBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "logbook.jedandj_jedanpr_bezlimita.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(233, 47)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(130, 119)
        Me.ReportViewer3.TabIndex = 2
        '
        'queryprojektiTableAdapter
        '
        Me.queryprojektiTableAdapter.ClearBeforeFill = True
        '
        'QueryreportTableAdapter1
        '
        Me.QueryreportTableAdapter1.ClearBeforeFill = True
        '
        'queryreportTableAdapter
        '
        Me.queryreportTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer4
        '
        ReportDataSource4.Name = "logbookDataSet_queryreport"
        ReportDataSource4.Value = Me.queryreportBindingSource
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer4.LocalReport.ReportEmbeddedResource = "logbook.test.rdlc"
        Me.ReportViewer4.Location = New System.Drawing.Point(233, 206)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.Size = New System.Drawing.Size(130, 113)
        Me.ReportViewer4.TabIndex = 3
        '
        'ReportViewer5
        '
        ReportDataSource5.Name = "logbookDataSet_queryreport"
        ReportDataSource5.Value = Me.queryreportBindingSource
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer5.LocalReport.ReportEmbeddedResource = "logbook.jedanprojektdatumski.rdlc"
        Me.ReportViewer5.Location = New System.Drawing.Point(526, 243)
        Me.ReportViewer5.Name = "ReportViewer5"
        Me.ReportViewer5.Size = New System.Drawing.Size(121, 102)
        Me.ReportViewer5.TabIndex = 4
        '
        'ReportViewer6
        '
        ReportDataSource6.Name = "logbookDataSet_queryprojekti"
        ReportDataSource6.Value = Me.queryprojektiBindingSource
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer6.LocalReport.ReportEmbeddedResource = "logbook.stanjeiraspored.rdlc"
        Me.ReportViewer6.Location = New System.Drawing.Point(537, 95)
        Me.ReportViewer6.Name = "ReportViewer6"
        Me.ReportViewer6.Size = New System.Drawing.Size(148, 107)
        Me.ReportViewer6.TabIndex = 5
        '
        'ReportViewer7
        '
        ReportDataSource7.Name = "logbookDataSet_projektiosnovna"
        ReportDataSource7.Value = Me.projektiosnovnaBindingSource
        Me.ReportViewer7.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer7.LocalReport.ReportEmbeddedResource = "logbook.toplistapofinancijama.rdlc"
        Me.ReportViewer7.Location = New System.Drawing.Point(59, 431)
        Me.ReportViewer7.Name = "ReportViewer7"
        Me.ReportViewer7.Size = New System.Drawing.Size(400, 250)
        Me.ReportViewer7.TabIndex = 6
        '
        'projektiosnovnaTableAdapter
        '
        Me.projektiosnovnaTableAdapter.ClearBeforeFill = True
        '
        'frm_predlozakreporta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(870, 719)
        Me.Controls.Add(Me.ReportViewer7)
        Me.Controls.Add(Me.ReportViewer6)
        Me.Controls.Add(Me.ReportViewer5)
        Me.Controls.Add(Me.ReportViewer4)
        Me.Controls.Add(Me.ReportViewer3)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frm_predlozakreporta"
        Me.Text = "frm_predlozakreporta"
        CType(Me.queryreportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logbookDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.queryprojektiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.projektiosnovnaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents queryprojektiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents logbookDataSet As Dnevnik.logbookDataSet
    Friend WithEvents queryprojektiTableAdapter As Dnevnik.logbookDataSetTableAdapters.queryprojektiTableAdapter
    Friend WithEvents QueryreportTableAdapter1 As Dnevnik.logbookDataSetTableAdapters.queryreportTableAdapter
    Friend WithEvents queryreportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents queryreportTableAdapter As Dnevnik.logbookDataSetTableAdapters.queryreportTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer4 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer5 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer6 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer7 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents projektiosnovnaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents projektiosnovnaTableAdapter As Dnevnik.logbookDataSetTableAdapters.projektiosnovnaTableAdapter
End Class
