''' <summary>The start, the login, the 15-day trial and activation.</summary>
Public Class PrijavaTests
    Inherits DnevnikTest

    ''' <summary>
    ''' With only Administrator in the table, Label3 is visible. Once other employees exist, it is
    ''' hidden.
    ''' </summary>
    <Test> Public Sub PocetakNudiDjelatnikePoImenuIUputuZaPrvuPrijavu()
        Dim f = Pokreni()
        Assert.IsTrue(f.Label3.Visible)
        ' The first form is disposed before the second start.
        f.Dispose()

        Djelatnik("Zoran Horvat", 2, "z")
        Djelatnik("Ana Babić", 2, "a")
        f = Pokreni()
        ' The names come back in alphabetical order, not in the order they were inserted, and the
        ' combo box shows the first one.
        Assert.AreEqual({"Administrator", "Ana Babić", "Zoran Horvat"}, f.LogbookDataSet.djelatnici.Select(Function(d) d.Imeiprezime).ToArray())
        Assert.AreEqual("Administrator", f.ImeiprezimeComboBox.Text)
        Assert.IsFalse(f.Label3.Visible)
    End Sub

    <Test> Public Sub NecitljivaBazaJavljaPorukuIPokreceDatabaseSetup()
        ' The working directory is changed only around the start and is restored in Finally, even
        ' if Pokreni throws.
        Dim stara As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = TestContext.CurrentContext.TestDirectory
        ' Adding ".nema" to the folder name points the connection at a path that does not exist.
        Postavke("logbookConnectionString") = "Data Source=" & Path.Combine(Baza & ".nema", "logbook.accdb")
        Dim m As Modalni = Nothing
        Try
            Pokreni(m)
        Finally
            Environment.CurrentDirectory = stara
        End Try
        Assert.AreEqual({"Neispravna putanja baze!"}, m.Poruke)
        ' The started program is found by reading each process's command line through /proc.
        Dim pokrenut = Diagnostics.Process.GetProcesses().FirstOrDefault(Function(p) NaredbeniRedak(p).Contains("DatabaseSetup.exe"))
        Assert.IsNotNull(pokrenut)
        ' The process is killed so it does not outlive the test.
        pokrenut.Kill()
    End Sub

    ''' <summary>
    ''' Processes that have exited, or whose command line cannot be read, give an empty string, so
    ''' Contains is false for them. /proc separates arguments with NUL characters, but a substring
    ''' match still finds the program name.
    ''' </summary>
    Private Shared Function NaredbeniRedak(ByVal p As Diagnostics.Process) As String
        Try
            Return File.ReadAllText("/proc/" & p.Id & "/cmdline")
        Catch ex As Exception
            Return ""
        End Try
    End Function

    <Test> Public Sub BezLozinkeIKrivomLozinkomNemaPrijave()
        Assert.AreEqual({"Niste unijeli lozinku!"}, Prijava("Administrator", ""))
        Assert.AreEqual({"Kriva lozinka"}, Prijava("Administrator", "krivo"))
        ' A refused login writes no trial row to sati2 and opens no admin form.
        Assert.AreEqual(0, CInt(Sql("SELECT COUNT(*) FROM sati2")))
        Assert.IsNull(Otvoreni(Of Global.Dnevnik.admin)())
    End Sub

    <Test> Public Sub PrvaPrijavaUpisujeProbniRokIAdministratorDobivaAdmin()
        Dim poruke = Prijava("Administrator", "admin")

        ' The first successful login writes exactly one sati2 row, with sta 0 and a date 15 days
        ' ahead.
        Assert.AreEqual(1, CInt(Sql("SELECT COUNT(*) FROM sati2 WHERE sta = 0")))
        Assert.AreEqual(Today.AddDays(15), CDate(Sql("SELECT datumi FROM sati2")).Date)
        Assert.IsNotNull(Otvoreni(Of Global.Dnevnik.admin)())
        Assert.IsNull(Otvoreni(Of Global.Dnevnik.Form1)())
        ' Administrator has ID 1, so Prijavljenikorisnik becomes 1.
        Assert.AreEqual(1, Postavke.Prijavljenikorisnik)
        ' No outgoing mail server is configured yet, so a prompt for one is among the messages.
        Assert.That(poruke, Has.Some.StartsWith("Molimo unesite odlazni e-mail server"))
    End Sub

    ''' <summary>
    ''' Enter in the password box logs in. An ordinary employee gets evidencijasati instead of
    ''' admin.
    ''' </summary>
    <Test> Public Sub DjelatnikSeEnteromPrijavljujeUEvidencijuSati()
        Dim id As Integer = Djelatnik("Ana Babić", 2, "ana")
        Dim f = Pokreni()
        f.ImeiprezimeComboBox.Text = "Ana Babić"
        f.TextBox1.Text = "ana"
        Modalni.Pokreni(Sub() Enter(f.TextBox1))

        Assert.IsNotNull(Otvoreni(Of Global.Dnevnik.evidencijasati)())
        Assert.IsNull(Otvoreni(Of Global.Dnevnik.admin)())
        Assert.AreEqual(id, Postavke.Prijavljenikorisnik)
    End Sub

    <Test> Public Sub IstekliProbniRokZakljucavaProgramIOtvaraAktivaciju()
        Prijava("Administrator", "admin")
        ' brojwin is kept to compare with what the activation form shows later.
        Dim serijski As String = CStr(Sql("SELECT brojwin FROM sati2"))
        ' The date is set to today and sta to 1, which is the case the next login checks.
        Sql("UPDATE sati2 SET datumi = @p0, sta = 1", Today)
        ZatvoriSve()

        ' A licensed machine past its trial date logs in and stays unlocked.
        Prijava("Administrator", "admin")
        Assert.IsNotNull(Otvoreni(Of Global.Dnevnik.admin)())
        Assert.AreEqual(0, Postavke.zakljucano)
        ' With sta 0 and a date that is no longer in the future, the next login locks the program.
        Sql("UPDATE sati2 SET sta = 0")
        ZatvoriSve()

        Prijava("Administrator", "admin")
        Dim a = Otvoreni(Of Global.Dnevnik.Aktivacija)()
        Assert.IsNotNull(a)
        Assert.IsNull(Otvoreni(Of Global.Dnevnik.admin)())
        Assert.AreEqual(1, Postavke.zakljucano)
        ' The activation form shows the machine's brojwin from sati2 in TextBox1.
        Assert.AreEqual(serijski, a.TextBox1.Text)

        a.TextBox2.Text = "12345-67890"
        ' A wrong number leaves the program locked and sta at 0.
        Assert.AreEqual({"Netočan aktivacijski broj!"}, Modalni.Pokreni(Sub() Modalni.Klik(a.Label3)).Poruke)
        Assert.AreEqual(1, Postavke.zakljucano)
        Assert.AreEqual(0, CInt(Sql("SELECT sta FROM sati2")))
        ZatvoriSve()

        ' Even a plain start, with no login, goes straight to activation instead of Form1.
        Pokreni()
        Assert.IsNotNull(Otvoreni(Of Global.Dnevnik.Aktivacija)())
        Assert.IsNull(Otvoreni(Of Global.Dnevnik.Form1)())
    End Sub
End Class
