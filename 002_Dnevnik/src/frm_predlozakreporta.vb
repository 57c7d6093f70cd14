''' <summary>
''' Shows one of seven report viewers, each fed from a table of the shared logbook dataset. On load,
''' every viewer is docked to fill the form and then hidden, so nothing appears until a caller runs
''' one of the report methods. Each report method runs a table adapter query with values from
''' My.Settings, then reveals and refreshes its own viewer, so the report_ settings must be set
''' first. Five of the report methods refill the same queryreport table, so a later call replaces
''' the rows an earlier report drew from.
''' </summary>
Public Class frm_predlozakreporta

    Private Sub frm_predlozakreporta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportViewer1.Dock = DockStyle.Fill
        ReportViewer2.Dock = DockStyle.Fill
        ReportViewer3.Dock = DockStyle.Fill
        ReportViewer4.Dock = DockStyle.Fill
        ReportViewer5.Dock = DockStyle.Fill
        ReportViewer6.Dock = DockStyle.Fill
        ReportViewer7.Dock = DockStyle.Fill


        ' Only this method hides viewers, so after two report calls both viewers stay visible in
        ' the same space.
        ReportViewer1.Visible = False
        ReportViewer2.Visible = False
        ReportViewer3.Visible = False
        ReportViewer4.Visible = False
        ReportViewer5.Visible = False
        ReportViewer6.Visible = False
        ReportViewer7.Visible = False
    End Sub
    Sub jedanjedandatumdatum()

        ' Filters by project number, employee and date range.
        Me.queryreportTableAdapter.jedan_jedano_od_do(Me.logbookDataSet.queryreport, My.Settings.report_brojprojekta, My.Settings.report_djelatnik, My.Settings.report_datumod, My.Settings.report_datumdo)
        ReportViewer1.Visible = True
        ReportViewer1.RefreshReport()

    End Sub

    Sub jedansviprojektioddo()
        Me.queryreportTableAdapter.jedansviprojektioddo(Me.logbookDataSet.queryreport, My.Settings.report_djelatnik, My.Settings.report_datumod, My.Settings.report_datumdo)
        ReportViewer2.Visible = True
        ReportViewer2.RefreshReport()
    End Sub
    Sub jedandjjedanprbezlimita()

        Me.queryreportTableAdapter.jedandjelatnik_jedanpr_bezlimita(Me.logbookDataSet.queryreport, My.Settings.report_djelatnik, My.Settings.report_brojprojekta)
        ReportViewer3.Visible = True
        ReportViewer3.RefreshReport()

    End Sub
    Sub sviradovinajednomprojektu()
        Me.queryreportTableAdapter.sviradovinajednomprojektu(Me.logbookDataSet.queryreport, My.Settings.report_brojprojekta)

        ReportViewer4.Visible = True
        ReportViewer4.RefreshReport()
    End Sub

    Sub jedanprojektdatumski()


        Me.queryreportTableAdapter.jedanprojektoddo(Me.logbookDataSet.queryreport, My.Settings.report_brojprojekta, My.Settings.report_datumod, My.Settings.report_datumdo)
        ReportViewer5.Visible = True
        ReportViewer5.RefreshReport()

    End Sub

    Sub stanjeiraspored()


        ' Reads no settings and fills queryprojekti rather than queryreport.
        Me.queryprojektiTableAdapter.stanjeirasporeddjelatnika(Me.logbookDataSet.queryprojekti)

        ReportViewer6.Visible = True
        ReportViewer6.RefreshReport()

    End Sub

    Sub financije()
        ' Unfiltered Fill of the projektiosnovna table.
        Me.projektiosnovnaTableAdapter.Fill(Me.logbookDataSet.projektiosnovna)
        ReportViewer7.Visible = True
        ReportViewer7.RefreshReport()

    End Sub
End Class
