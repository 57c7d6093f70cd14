Imports System.Drawing

''' <summary>The project list, deleting, new projects, the project detail, employees, investors, the mail server.</summary>
Public Class AdminTests
    Inherits DnevnikTest

    ''' <summary>
    ''' Takes the top-left pixel as the colour of a whole status image; colours are compared by
    ''' ToArgb, since Color equality also compares names and Color.Yellow does not equal
    ''' FromArgb(255, 255, 0).
    ''' </summary>
    Private Shared Function Boja(ByVal slika As Object) As Color
        Return CType(slika, Bitmap).GetPixel(0, 0)
    End Function

    <Test> Public Sub PopisAktivnihProjekataSaSvjetlomStanjaIBrojemObavijesti()
        Dim inv As Integer = DodajInvestitora("Grad", "")
        ' The three active projects differ only in the last argument, 50, 80 and 120, and give
        ' green, yellow and red in that order; P4 is inactive and must not be listed.
        DodajProjekt("P1", inv, 100, 75, 50)
        DodajProjekt("P2", inv, 100, 75, 80)
        DodajProjekt("P3", inv, 100, 75, 120)
        DodajProjekt("P4", inv, 100, 75, 10, aktivan:=False)
        ' Two pending notices, on projects 1 and 2; Label22 shows the count over all projects.
        Sql("INSERT INTO obavijestinacekanju (idprojekta, korisnik, tekstporuke) VALUES (1, 1, 'a'), (2, 1, 'b')")
        Dim a = OtvoriAdmin()

        Dim g = a.ProjektiosnovnaDataGridView
        ' Column 1 holds the project number.
        Assert.AreEqual({"P1", "P2", "P3"}, g.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray())
        Dim boje = g.Rows.Cast(Of DataGridViewRow).Select(Function(r)
                                                                 Dim x = r.Cells(9).FormattedValue
                                                                 Return Boja(r.Cells(10).Value)
                                                             End Function).ToArray()
        Assert.AreEqual({Color.FromArgb(0, 128, 0), Color.FromArgb(255, 255, 0), Color.FromArgb(255, 0, 0)}.Select(Function(c) c.ToArgb()), boje.Select(Function(c) c.ToArgb()))
        Assert.AreEqual("2", a.Label22.Text)
        Assert.IsTrue(a.Label22.Visible)
    End Sub

    <Test> Public Sub SvjetloNaSamojGraniciJeZuto()
        ' Here the last argument equals the fourth, 75, and the light is yellow, as for 80; the
        ' project form's own picture must agree with the grid.
        DodajProjekt("P1", DodajInvestitora("Grad", ""), 100, 75, 75)
        Dim a = OtvoriAdmin()
        Dim r = a.ProjektiosnovnaDataGridView.Rows(0)
        Dim x = r.Cells(9).FormattedValue
        Assert.AreEqual(Color.Yellow.ToArgb(), Boja(r.Cells(10).Value).ToArgb())
        Modalni.Klik(a.Label5)
        Assert.AreEqual(Color.Yellow.ToArgb(), Boja(Otvoreni(Of Global.Dnevnik.projekt)().PictureBox1.BackgroundImage).ToArgb())
    End Sub

    <Test> Public Sub BrisanjeProjektaTrazPotvrduIMakneGaSPopisa()
        Dim inv As Integer = DodajInvestitora("Grad", "")
        DodajProjekt("P1", inv, 100, 75, 0)
        Dim p2 As Integer = DodajProjekt("P2", inv, 100, 75, 0)
        Dim a = OtvoriAdmin()
        ' Selects P2, the second row; a second click on the current cell must still leave the grid
        ' out of edit mode.
        Modalni.KlikNaCeliju(a.ProjektiosnovnaDataGridView, 2, 1)
        Modalni.KlikNaCeliju(a.ProjektiosnovnaDataGridView, 2, 1)
        Assert.IsFalse(a.ProjektiosnovnaDataGridView.IsCurrentCellInEditMode)

        ' No keeps both rows; Yes removes P2 from the grid, while the database keeps it with
        ' aktivan 0.
        Modalni.Pokreni(Sub() a.ObrišiIzabraniprojektToolStripMenuItem.PerformClick(), DialogResult.No)
        Assert.AreEqual(2, a.ProjektiosnovnaDataGridView.Rows.Count)

        Modalni.Pokreni(Sub() a.ObrišiIzabraniprojektToolStripMenuItem.PerformClick(), DialogResult.Yes)
        Assert.AreEqual({"P1"}, a.ProjektiosnovnaDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray())
        Assert.AreEqual(0, CInt(Sql("SELECT aktivan FROM projektiosnovna WHERE ID = @p0", p2)))
    End Sub

    <Test> Public Sub NoviProjektSeSnimaIPojavljujeNaPopisu()
        Dim inv As Integer = DodajInvestitora("Grad", "")
        Dim a = OtvoriAdmin()
        Modalni.Klik(a.Label3)
        Dim n = Otvoreni(Of Global.Dnevnik.noviprojekt)()
        Modalni.Upisi(n.Broj_projektaTextBox, "2026-07")
        Modalni.Upisi(n.NazivTextBox, "Vrtić")
        ' Combo boxes are set by value: the investor's ID and employee 1.
        n.InvestitorComboBox.SelectedValue = inv
        Modalni.Upisi(n.PredvbrojsatiTextBox, "300")
        n.VoditeljprojektaComboBox.SelectedValue = 1
        n.LimitisplativostiTextBox.Text = "80"
        Modalni.Klik(n.Label11)
        ' Label11 saves and closes the form, which the test sees as disposed.
        Assert.IsTrue(n.IsDisposed)

        Modalni.Klik(a.Label12)
        Dim r = a.ProjektiosnovnaDataGridView.Rows.Cast(Of DataGridViewRow).Single()
        Assert.AreEqual("2026-07", r.Cells(1).Value)
        Assert.AreEqual(300, r.Cells(7).Value)
        Assert.AreEqual(80, r.Cells(8).Value)
        ' The row is stored with the chosen investor and with aktivan true from the form's
        ' defaults.
        Assert.AreEqual(inv, CInt(Sql("SELECT Investitor FROM projektiosnovna WHERE naziv = 'Vrtić' AND aktivan")))
        r.Selected = True
        Modalni.Klik(a.Label5)
        Assert.AreEqual("Vrtić", Otvoreni(Of Global.Dnevnik.projekt)().NazivTextBox.Text)
    End Sub

    <Test> Public Sub BezProjektaOtvaranjeJavljaPorukuABrisanjeNistaNeRadi()
        Dim a = OtvoriAdmin()
        ' With no project, the open button only shows a message and opens no form, and deleting
        ' shows nothing.
        Assert.AreEqual({"Niste izabrali nijedan projekt ili nemate kreiranih projekata!"}, Modalni.Pokreni(Sub() Modalni.Klik(a.Label5)).Poruke)
        Assert.IsNull(Otvoreni(Of Global.Dnevnik.projekt)())
        Assert.IsEmpty(Modalni.Pokreni(Sub() a.ObrišiIzabraniprojektToolStripMenuItem.PerformClick()).Poruke)
    End Sub

    <Test> Public Sub SnimanjeProjektaBezPredvidjenihSatiIliBazeNeRusiProgram()
        Dim inv As Integer = DodajInvestitora("Grad", "")
        DodajProjekt("P1", inv, 100, 75, 0)
        Dim ana As Integer = Djelatnik("Ana", 2, "a")
        Dim a = OtvoriAdmin()
        Modalni.Klik(a.Label5)
        Dim p = Otvoreni(Of Global.Dnevnik.projekt)()
        ' An empty planned-hours box must still save.
        p.PredvbrojsatiTextBox.Text = ""
        Assert.AreEqual("Uspješno snimljeno!", Modalni.Pokreni(Sub() Modalni.Klik(p.Label2)).Poruke.Last())

        ' A save that fails says so, and "Snimi promjene" stays red.
        Modalni.IzaberiUCeliji(p.DjelatnicinaprojektuDataGridView, 2, 0, ana)
        ' Choosing Ana in the first row leaves a pending change, so the save has something to
        ' write; with the file gone, it fails.
        File.Delete(Baza)
        StringAssert.StartsWith("Promjene nisu snimljene!", Modalni.Pokreni(Sub() Modalni.Klik(p.Label2)).Poruke.Last())
        Assert.AreEqual(Color.Red, p.Label2.ForeColor)
    End Sub

    <Test> Public Sub DetaljProjektaSnimaDjelatnikeIPlaniranuVrijednost()
        Dim inv As Integer = DodajInvestitora("Grad", "")
        DodajProjekt("P1", inv, 100, 75, 0)
        Dim p2 As Integer = DodajProjekt("P2", inv, 100, 75, 80)
        Dim ana As Integer = Djelatnik("Ana", 2, "a")
        Dim ivo As Integer = Djelatnik("Ivo", 2, "i")
        ' Ana is on P2 with vrijednostsatarada 40 and predvidjenbrojsati 60.
        Sql("INSERT INTO djelatnicinaprojektu (idprojekta, iddjelatnika, vrijednostsatarada, predvidjenbrojsati) VALUES (@p0, @p1, 40, 60)", p2, ana)
        Sql("UPDATE projektiosnovna SET Voditeljprojekta = 1")
        ' One sent notice for P2, which must show in the form's notice grid.
        Sql("INSERT INTO obavijesti (idprojekta, korisnik, tekstporuke, poslano, datum) VALUES (@p0, 1, 'Poslano', 'Grad', @p1)", p2, Today)
        Dim a = OtvoriAdmin()
        Modalni.KlikNaCeliju(a.ProjektiosnovnaDataGridView, 2, 1, dvaput:=True)

        Dim p = Otvoreni(Of Global.Dnevnik.projekt)()
        Assert.AreEqual({"Projekt P2", "P2", "100"}, {p.NazivTextBox.Text, p.Broj_projektaTextBox.Text, p.PredvbrojsatiTextBox.Text})
        Assert.IsTrue(p.AktivanCheckBox.Checked)
        Assert.AreEqual("Poslano", p.ObavijestiDataGridView.Rows(0).Cells(3).Value)
        Assert.AreEqual(Color.Yellow.ToArgb(), Boja(p.PictureBox1.BackgroundImage).ToArgb())

        ' A second employee in the grid's last, blank row, as a user enters it: the rate, the employee
        ' chosen from the list, then the hours, the last cell not left.
        Dim g = p.DjelatnicinaprojektuDataGridView
        Dim redak As Integer = g.RowCount - 1
        Modalni.UpisiUCeliju(g, 3, redak, "50")
        Modalni.IzaberiUCeliji(g, 2, redak, ivo)
        Modalni.UpisiUCeliju(g, 4, redak, "30")
        ' The project total is now 80 h against 60 + 30 = 90 h for the employees, so the save
        ' warns but still writes.
        p.PredvbrojsatiTextBox.Text = "80"
        Dim poruke = Modalni.Pokreni(Sub() Modalni.Klik(p.Label2)).Poruke
        Assert.That(poruke(0), Does.StartWith("Vrijeme po djelatnicima se ne poklapa"))
        Assert.That(poruke(0), Does.EndWith("je 80 h, a za djelatnike je ukupno upisano 90h"))
        Assert.AreEqual(80, CInt(Sql("SELECT predvbrojsati FROM projektiosnovna WHERE ID = @p0", p2)))
        Assert.AreEqual("Uspješno snimljeno!", poruke.Last())
        ' The planned value is rate times hours: 40 × 60 = 2400 for Ana and 50 × 30 = 1500 for
        ' Ivo.
        Assert.AreEqual(2400, CInt(Sql("SELECT [pred vidjenouKN] FROM djelatnicinaprojektu WHERE idprojekta = @p0 AND iddjelatnika = @p1", p2, ana)))
        Assert.AreEqual(1500, CInt(Sql("SELECT [pred vidjenouKN] FROM djelatnicinaprojektu WHERE idprojekta = @p0 AND iddjelatnika = @p1", p2, ivo)))
        ' Two rows in all: Ivo was added and Ana's row was not written twice.
        Assert.AreEqual(2, CInt(Sql("SELECT COUNT(*) FROM djelatnicinaprojektu")))
        Assert.AreEqual(1, CInt(Sql("SELECT Voditeljprojekta FROM projektiosnovna WHERE ID = @p0", p2)))

        ' The blank new row has a DBNull employee and is skipped.
        Dim djelatnici = Function() p.DjelatnicinaprojektuDataGridView.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not IsDBNull(r.Cells(2).Value)).Select(Function(r) CInt(r.Cells(2).Value)).ToArray()
        Assert.AreEqual({ana, ivo}, djelatnici())
        ' Reopening from the database shows both employees, so they were saved and not only shown.
        p.Dispose()
        Modalni.Klik(a.Label5)
        p = Otvoreni(Of Global.Dnevnik.projekt)()
        Assert.AreEqual({ana, ivo}, djelatnici())
    End Sub

    <Test> Public Sub PlusUProjektuDodajeInvestitoraIDjelatnika()
        Dim inv As Integer = DodajInvestitora("Grad", "")
        DodajProjekt("P1", inv, 100, 75, 0)
        Sql("UPDATE projektiosnovna SET Voditeljprojekta = 1")
        Dim a = OtvoriAdmin()
        Modalni.Klik(a.Label5)
        Dim p = Otvoreni(Of Global.Dnevnik.projekt)()

        Modalni.Klik(p.Label1)
        Dim i = Otvoreni(Of Global.Dnevnik.unosinvestitora)()
        Modalni.Upisi(i.NazivTextBox, "Županija")
        Modalni.Klik(i.Label11)
        ' Adding an investor grows the list to two but keeps the project's selected investor.
        Assert.AreEqual(2, p.InvestitoriBindingSource.Count)
        Assert.AreEqual(inv, p.InvestitorComboBox.SelectedValue)

        Modalni.Klik(p.Label3)
        Dim u = Otvoreni(Of Global.Dnevnik.unoskorisnika)()
        u.ImeiprezimeTextBox.Text = "Marko Novak"
        Modalni.Klik(u.Label11)
        Assert.IsTrue(u.IsDisposed)
        ' Adding an employee must leave VoditeljprojektaComboBox at 1 and the project name
        ' unchanged while the employee list grows to two.
        Assert.AreEqual(1, p.VoditeljprojektaComboBox.SelectedValue)
        Assert.AreEqual(2, p.DjelatniciBindingSource.Count)
        Assert.AreEqual("Projekt P1", p.NazivTextBox.Text)
    End Sub

    <Test> Public Sub DjelatniciSeUredjujuIDodaju()
        Dim a = OtvoriAdmin()
        Modalni.Klik(a.Label2)
        Modalni.UpisiUCeliju(a.DjelatniciDataGridView, 3, 0, "ured@biro.hr")
        ' Label8 writes the edited Email cell to the database, and the grid keeps the value.
        Modalni.Pokreni(Sub() Modalni.Klik(a.Label8))
        Assert.AreEqual("ured@biro.hr", Sql("SELECT Email FROM djelatnici WHERE ID = 1"))
        Assert.AreEqual("ured@biro.hr", a.DjelatniciDataGridView(3, 0).Value)

        Modalni.Klik(a.Label4)
        Dim u = Otvoreni(Of Global.Dnevnik.unoskorisnika)()
        Modalni.Upisi(u.ImeiprezimeTextBox, "Marko Novak")
        Modalni.Upisi(u.KategorijaTextBox, "2")
        u.LozinkaTextBox.Text = "marko"
        Modalni.Klik(u.Label11)
        Assert.IsTrue(u.IsDisposed)
        Assert.IsTrue(a.LogbookDataSet.djelatnici.Any(Function(d) d.Imeiprezime = "Marko Novak"))
        ' After all forms close, the new employee can log in with the chosen password and reaches
        ' evidencijasati.
        ZatvoriSve()

        Prijava("Marko Novak", "marko")
        Assert.IsNotNull(Otvoreni(Of Global.Dnevnik.evidencijasati)())
    End Sub

    <Test> Public Sub InvestitoriSeUredjujuIDodajuAOdustajanjePita()
        DodajInvestitora("Grad", "")
        Dim a = OtvoriAdmin()
        Modalni.Klik(a.Label2)
        ' Column 6 of the investor grid is Email; Label11 saves it.
        Modalni.UpisiUCeliju(a.InvestitoriDataGridView, 6, 0, "grad@grad.hr")
        Modalni.Pokreni(Sub() Modalni.Klik(a.Label11))
        Assert.AreEqual("grad@grad.hr", Sql("SELECT Email FROM investitori"))
        Assert.AreEqual("grad@grad.hr", a.InvestitoriDataGridView(6, 0).Value)

        Modalni.Klik(a.Label7)
        Dim u = Otvoreni(Of Global.Dnevnik.unosinvestitora)()
        Modalni.Upisi(u.NazivTextBox, "Županija")
        ' Answering No to the discard question keeps the form and its input; saving then writes
        ' name and email together.
        Modalni.Pokreni(Sub() Modalni.Klik(u.Label7), DialogResult.No)
        Assert.IsFalse(u.IsDisposed)
        u.EmailTextBox.Text = "ured@zupanija.hr"
        Modalni.Klik(u.Label11)
        Assert.AreEqual(2, a.LogbookDataSet.investitori.Count)
        Assert.AreEqual(1, CInt(Sql("SELECT COUNT(*) FROM investitori WHERE Naziv = 'Županija' AND Email = 'ured@zupanija.hr'")))

        Modalni.Klik(a.Label7)
        u = Otvoreni(Of Global.Dnevnik.unosinvestitora)()
        Modalni.Upisi(u.NazivTextBox, "Odbačen")
        ' Yes closes without saving, so there are still two investors.
        Modalni.Pokreni(Sub() Modalni.Klik(u.Label7), DialogResult.Yes)
        Assert.IsTrue(u.IsDisposed)
        Assert.AreEqual(2, CInt(Sql("SELECT COUNT(*) FROM investitori")))
    End Sub

    <Test> Public Sub PosluziteljPosteOstajeIzmeduPokretanja()
        Dim a = OtvoriAdmin()
        Modalni.Klik(a.Label2)
        a.TextBox1.Text = "mail.biro.hr"
        ' Reload rereads stored settings, so the server name must have been saved when the text
        ' box changed, with no save click.
        Postavke.Reload()
        Assert.AreEqual("mail.biro.hr", Postavke.mailserver)
    End Sub
End Class
