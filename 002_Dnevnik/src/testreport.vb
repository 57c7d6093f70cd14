''' <summary>
''' Hosts seven report viewers that share one docked area, each fed by a table adapter query into
''' logbookDataSet. Load fills the projektiosnovna table, docks every viewer to fill the form and
''' hides them all. Each later Sub runs one query, mostly with parameters read from My.Settings,
''' then makes its own viewer visible and refreshes it. The report_ settings must be set before the
''' matching Sub is called.
''' </summary>
Public Class testreport

    
    Private Sub testreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filled first so the projektiosnovna table already holds rows when the form opens.
        Me.ProjektiosnovnaTableAdapter.Fill(Me.logbookDataSet.projektiosnovna)
        ReportViewer1.Dock = DockStyle.Fill
        ReportViewer2.Dock = DockStyle.Fill
        ReportViewer3.Dock = DockStyle.Fill
        ReportViewer4.Dock = DockStyle.Fill
        ReportViewer5.Dock = DockStyle.Fill
        ReportViewer6.Dock = DockStyle.Fill
        ReportViewer7.Dock = DockStyle.Fill
        ' All viewers overlap, so each starts hidden and appears only when its report Sub runs.
        ReportViewer1.Visible = False
        ReportViewer2.Visible = False
        ReportViewer3.Visible = False
        ReportViewer4.Visible = False
        ReportViewer5.Visible = False
        ReportViewer6.Visible = False
        ReportViewer7.Visible = False
        
        ' ReportViewer1 is refreshed only in jedanjedandatumdatum, not here.
        ReportViewer2.RefreshReport()
        ReportViewer3.RefreshReport()
        ReportViewer4.RefreshReport()
        ReportViewer5.RefreshReport()
        ReportViewer6.RefreshReport()
        ReportViewer7.RefreshReport()

    End Sub
    Sub jedanjedandatumdatum()
        ' Uses all four report settings as query parameters: report_brojprojekta,
        ' report_djelatnik, report_datumod and report_datumdo.
        Me.queryreportTableAdapter.jedan_jedano_od_do(Me.logbookDataSet.queryreport, My.Settings.report_brojprojekta, _
                                                      My.Settings.report_djelatnik, My.Settings.report_datumod, My.Settings.report_datumdo)
        ReportViewer1.Visible = True
        ReportViewer1.RefreshReport()

    End Sub
    Sub jedansviprojektioddo()
        ' Same as above but without report_brojprojekta, so it is not limited to one project.
        Me.queryreportTableAdapter.jedansviprojektioddo(Me.logbookDataSet.queryreport, My.Settings.report_djelatnik, _
                                                    My.Settings.report_datumod, My.Settings.report_datumdo)
        ReportViewer2.Visible = True
        ReportViewer2.RefreshReport()

    End Sub
    Sub jedandjjedanprbezlimita()
        Me.queryreportTableAdapter.jedandjelatnik_jedanpr_bezlimita(Me.logbookDataSet.queryreport, My.Settings.report_djelatnik, _
                                                    My.Settings.report_brojprojekta)
        ReportViewer3.Visible = True
        ReportViewer3.RefreshReport()

    End Sub
    Sub sviradovinajednomprojektu()
        ' Writes into the same queryreport table as the subs above, so its contents depend on the
        ' most recent query.
        Me.queryreportTableAdapter.sviradovinajednomprojektu(Me.logbookDataSet.queryreport, My.Settings.report_brojprojekta)
        ReportViewer4.Visible = True
        ReportViewer4.RefreshReport()

    End Sub
    Sub jedanprojektdatumski()
        Me.queryreportTableAdapter.jedanprojektoddo(Me.logbookDataSet.queryreport, My.Settings.report_brojprojekta, _
                                                    My.Settings.report_datumod, My.Settings.report_datumdo)
        ReportViewer5.Visible = True
        ReportViewer5.RefreshReport()

    End Sub
    Sub stanjeiraspored()
        ' Takes no settings and fills the separate queryprojekti table.
        Me.QueryprojektiTableAdapter.stanjeirasporeddjelatnika(Me.logbookDataSet.queryprojekti)
        ReportViewer6.Visible = True
        ReportViewer6.RefreshReport()

    End Sub
    Sub financije()
        ' Refills projektiosnovna, so this report reflects the database at call time rather than
        ' at Load.
        Me.ProjektiosnovnaTableAdapter.Fill(Me.logbookDataSet.projektiosnovna)
        ReportViewer7.Visible = True
        ReportViewer7.RefreshReport()

    End Sub
End Class
