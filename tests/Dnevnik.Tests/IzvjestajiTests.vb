''' <summary>The seven reports, each on the employee, project number and dates chosen on the panel.</summary>
Public Class IzvjestajiTests
    Inherits DnevnikTest

    Private Function Pripremi() As Global.Dnevnik.admin
        Dim inv As Integer = DodajInvestitora("Grad", "")
        Dim p1 As Integer = DodajProjekt("P1", inv, 100, 75, 0)
        Dim p2 As Integer = DodajProjekt("P2", inv, 100, 75, 0)
        Dim ana As Integer = Djelatnik("Ana", 2, "a")
        Dim ivo As Integer = Djelatnik("Ivo", 2, "i")
        ' Each entry is {employee, project, day offset from today, hours}.
        For Each sati In {({ana, p1, -2, 8}), ({ana, p1, -1, 6}), ({ana, p1, 0, 4}), ({ana, p2, -1, 3}), ({ivo, p1, 0, 5})}
            Sql("INSERT INTO redovnisati (djelatnik, idprojekta, datum, brojsati, brojprekovremenihsati, opis) VALUES (@p0, @p1, @p2, @p3, 0, 'rad')", _
                sati(0), sati(1), Today.AddDays(sati(2)), sati(3))
        Next
        ' Both employees are assigned to P1; nobody is assigned to P2.
        Sql("INSERT INTO djelatnicinaprojektu (idprojekta, iddjelatnika) VALUES (@p0, @p1), (@p0, @p2)", p1, ana, ivo)
        Dim a = OtvoriAdmin()
        Modalni.Klik(a.Label25)
        Return a
    End Function

    Private Shared Sub Izaberi(ByVal a As Global.Dnevnik.admin, ByVal djelatnik As String, ByVal broj As String)
        a.ComboBox1.Text = djelatnik
        a.ComboBox2.Text = broj
        ' The range runs from yesterday to today, so Ana's entry from two days ago falls outside
        ' it.
        a.DateTimePicker1.Value = Today.AddDays(-1)
        a.DateTimePicker2.Value = Today
    End Sub

    ''' <summary>Clicks a report button and gives the rows that the report's viewer shows.</summary>
    Private Shared Function Izvjestaj(ByVal gumb As Label) As Integer
        Modalni.Klik(gumb)
        ' Each click opens a new testreport and earlier ones stay open, so the newest one is
        ' taken.
        Dim r = Application.OpenForms.OfType(Of Global.Dnevnik.testreport).Last()
        ' Single throws unless exactly one viewer is visible.
        Dim vidljivi = {r.ReportViewer1, r.ReportViewer2, r.ReportViewer3, r.ReportViewer4, r.ReportViewer5, r.ReportViewer6, r.ReportViewer7}.Single(Function(v) v.Visible)
        Return vidljivi.Tablica.Rows.Count
    End Function

    <Test> Public Sub SedamIzvjestajaPokazujuRedoveSvojihUpita()
        Dim a = Pripremi()
        Izaberi(a, "Ana", "P1")
        ' These are the expected row counts for the seven report buttons, in order, with Ana, P1
        ' and the date range set.
        Assert.AreEqual({2, 3, 3, 4, 3, 2, 2}, {a.Label6, a.Label16, a.Label17, a.Label18, a.Label19, a.Label20, a.Label21}.Select(Function(g) Izvjestaj(g)).ToArray())
    End Sub

    <Test> Public Sub IzvjestajUzimaIzboreSPloce()
        Dim a = Pripremi()
        Izaberi(a, "Ana", "P1")
        Izvjestaj(a.Label16)
        Izaberi(a, "Ivo", "P2")
        ' These counts follow the new choices of Ivo and P2, not the Ana and P1 report opened just
        ' before.
        Assert.AreEqual(1, Izvjestaj(a.Label18))
        Assert.AreEqual(0, Izvjestaj(a.Label6))
    End Sub
End Class
