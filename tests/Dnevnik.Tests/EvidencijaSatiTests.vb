''' <summary>An employee logs hours and queues a notice; the worked-hours totals follow.</summary>
Public Class EvidencijaSatiTests
    Inherits DnevnikTest

    <Test> Public Sub SatiSeUpisujuIZbrajajuAObavijestCekaNaSlanje()
        Dim inv As Integer = DodajInvestitora("Grad", "grad@grad.hr")
        ' The project is created with 100 planned hours, a limit of 75 and 0 hours worked.
        Dim pa As Integer = DodajProjekt("A", inv, 100, 75, 0)
        Dim pb As Integer = DodajProjekt("B", inv, 100, 75, 0)
        Dim ana As Integer = Djelatnik("Ana", 2, "ana")
        ' Ana is assigned only to project A, at 10 per hour with 50 hours planned; project B has
        ' no such row.
        Sql("INSERT INTO djelatnicinaprojektu (idprojekta, iddjelatnika, vrijednostsatarada, predvidjenbrojsati) VALUES (@p0, @p1, 10, 50)", pa, ana)
        ' Logging in as Ana leaves an evidencijasati window open, which Otvoreni then finds.
        Prijava("Ana", "ana")
        Dim e = Otvoreni(Of Global.Dnevnik.evidencijasati)()

        e.ProjektComboBox.SelectedValue = pa
        e.RedovnisatiTextBox.Text = "8"
        e.PrekovremenisatiTextBox.Text = "2"
        e.OpisTextBox.Text = "Nacrt"
        ' Label11 serves as the save button, and one save gives exactly one message.
        Assert.AreEqual({"Snimljeno!"}, Modalni.Pokreni(Sub() Modalni.Klik(e.Label11)).Poruke)
        e.ProjektComboBox.SelectedValue = pb
        e.RedovnisatiTextBox.Text = "4"
        Modalni.Pokreni(Sub() Modalni.Klik(e.Label11))
        e.ProjektComboBox.SelectedValue = pa
        e.ObavijestTextBox.Text = "Nacrt je gotov."
        ' Label12 queues the notice for project A, which is selected again just above.
        Modalni.Pokreni(Sub() Modalni.Klik(e.Label12))

        ' Each of the two saves added one row to the hours list.
        Assert.AreEqual(2, e.RedovnisatiBindingSource.Count)
        ' 8 regular plus 2 overtime gives 10 hours; at 10 per hour that is 80 + 20 = 100. Overtime
        ' is valued at the same rate.
        Assert.AreEqual("8|2|10|80|20|100", Sql("SELECT odradjenoredovnihsati || '|' || odradjenoprekovrsati || '|' || odradjenoukupnosati || '|' || " & _
            "odradjeniredovnisatiuKN || '|' || odradjeniprekovrsatiuKN || '|' || odradjenisveukupnouKN FROM djelatnicinaprojektu"))
        Assert.AreEqual("8|2|10|80|20|100", Sql("SELECT ukupnoredvonihsati || '|' || ukupnoprekovremenihsati || '|' || ukupnoodradjenihsati || '|' || " & _
            "vrijednostredovnihsatiukn || '|' || vrijednostprekovremenihukn || '|' || ukupnovrijednostukn FROM projektiosnovna WHERE ID = @p0", pa))
        ' Project B still totals its 4 hours without an assignment row.
        Assert.AreEqual(4, CInt(Sql("SELECT ukupnoodradjenihsati FROM projektiosnovna WHERE ID = @p0", pb)))
        ' The poslano column holds the investor's name, 'Grad'.
        Assert.AreEqual(1, CInt(Sql("SELECT COUNT(*) FROM obavijestinacekanju WHERE idprojekta = @p0 AND korisnik = @p1 AND tekstporuke = 'Nacrt je gotov.' AND poslano = 'Grad'", pa, ana)))
        Assert.AreEqual(Today, CDate(Sql("SELECT datum FROM obavijestinacekanju")).Date)
    End Sub

    <Test> Public Sub DvaOtvorenaUpisaSatiNeGubeTudjeSate()
        Dim pa As Integer = DodajProjekt("A", DodajInvestitora("Grad", ""), 100, 75, 0)
        Dim ana As Integer = Djelatnik("Ana", 2, "ana")
        Dim ivo As Integer = Djelatnik("Ivo", 2, "ivo")
        Sql("INSERT INTO djelatnicinaprojektu (idprojekta, iddjelatnika, vrijednostsatarada, predvidjenbrojsati) VALUES (@p0, @p1, 10, 50), (@p0, @p2, 10, 50)", pa, ana, ivo)
        Prijava("Ana", "ana")
        Dim anin = Otvoreni(Of Global.Dnevnik.evidencijasati)()
        ' The logged-in user is switched before the second window opens, so that window works as
        ' Ivo. It is switched back to Ana before her save.
        Postavke.Prijavljenikorisnik = ivo
        Dim ivin As New Global.Dnevnik.evidencijasati()
        ivin.Show()

        ivin.ProjektComboBox.SelectedValue = pa
        ivin.RedovnisatiTextBox.Text = "8"
        Modalni.Pokreni(Sub() Modalni.Klik(ivin.Label11))
        Postavke.Prijavljenikorisnik = ana
        anin.ProjektComboBox.SelectedValue = pa
        anin.RedovnisatiTextBox.Text = "5"
        Modalni.Pokreni(Sub() Modalni.Klik(anin.Label11))

        ' The expected total is 8 + 5 = 13. Ana's save has to add onto Ivo's total rather than
        ' write back what her window loaded before his save.
        Assert.AreEqual(13, CInt(Sql("SELECT ukupnoodradjenihsati FROM projektiosnovna")))
        Assert.AreEqual(5, CInt(Sql("SELECT odradjenoukupnosati FROM djelatnicinaprojektu WHERE iddjelatnika = @p0", ana)))
        Assert.AreEqual(8, CInt(Sql("SELECT odradjenoukupnosati FROM djelatnicinaprojektu WHERE iddjelatnika = @p0", ivo)))
    End Sub
End Class
