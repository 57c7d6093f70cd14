Imports System.Configuration

''' <summary>DatabaseSetup points Dnevnik.exe.config, in the working folder, at the chosen database.</summary>
<NonParallelizable>
Public Class DatabaseSetupTests
    ''' <summary>
    ''' mapa is the fresh temporary folder each test works in; staramapa keeps the previous working
    ''' folder so that TearDown can put it back.
    ''' </summary>
    Private mapa, staramapa As String
    ''' <summary>
    ''' This is the name of the connection string in Dnevnik.exe.config that the setup form is
    ''' expected to rewrite.
    ''' </summary>
    Private Const Kljuc As String = "Dnevnik.My.MySettings.logbookConnectionString"

    ''' <summary>
    ''' The setup form works on Dnevnik.exe.config in the working folder, so each test gets private
    ''' copies of the exe and its config in a new folder and makes that folder current.
    ''' </summary>
    <SetUp> Public Sub NovaMapa()
        staramapa = Environment.CurrentDirectory
        mapa = Path.Combine(Path.GetTempPath(), "dbsetup-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(mapa)
        ' The copies are taken from the folder where the Dnevnik assembly was loaded.
        Dim bin As String = Path.GetDirectoryName(GetType(Global.Dnevnik.Form1).Assembly.Location)
        File.Copy(Path.Combine(bin, "Dnevnik.exe"), Path.Combine(mapa, "Dnevnik.exe"))
        File.Copy(Path.Combine(bin, "Dnevnik.exe.config"), Path.Combine(mapa, "Dnevnik.exe.config"))
        ' An empty file is placed at the path the file dialog is given. The first test later fills
        ' it with the schema through SQLite.
        File.WriteAllText(Path.Combine(mapa, "logbook.accdb"), "")
        Environment.CurrentDirectory = mapa
        ' Mono's file dialog would open in the folder it saw last; it opens in the working folder without it.
        File.Delete(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), ".mono", "mwf_config"))
    End Sub

    ''' <summary>
    ''' The previous working folder is restored before the temporary folder is deleted, so the
    ''' deleted folder is never left as current.
    ''' </summary>
    <TearDown> Public Sub Pocisti()
        Environment.CurrentDirectory = staramapa
        Directory.Delete(mapa, True)
    End Sub

    ''' <summary>
    ''' This reads the config back from disk through the exe path, because OpenExeConfiguration
    ''' looks for the exe path plus ".config". It therefore sees what the form wrote.
    ''' </summary>
    Private Function Veza() As String
        Dim cfg = ConfigurationManager.OpenExeConfiguration(Path.Combine(mapa, "Dnevnik.exe"))
        Return cfg.ConnectionStrings.ConnectionStrings(Kljuc).ConnectionString
    End Function

    <Test> Public Sub IzabranaBazaUpisujeSeUKonfiguraciju()
        Dim baza As String = Path.Combine(mapa, "logbook.accdb")
        Dim f As New Global.Databasesetup.Form1()
        f.Show()
        ' While Button1's click runs, the file dialog is answered with baza, and the texts of any
        ' message boxes are collected in m.Poruke.
        Dim m = Modalni.PokreniSDatotekom(Sub() f.Button1.PerformClick(), baza)

        Assert.That(Veza(), [Is].EqualTo("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & baza))
        Assert.That(m.Poruke.Last(), [Is].EqualTo("Putanja do baze podešena! Molimo ponovno pokrenite program Dnevnik rada!"))
        ' After saving, the form is expected to dispose of itself.
        Assert.That(f.IsDisposed, [Is].True)

        ' Dnevnik, started with that config, reads the chosen database (Administrator and one more).
        Using veza As New SqliteConnection("Data Source=" & baza)
            veza.Open()
            Dim sql As String = File.ReadAllText(Path.Combine(TestContext.CurrentContext.TestDirectory, "logbook.sql"))
            ' The schema script and the extra INSERT run as one command, in the order given.
            Call New SqliteCommand(sql & "INSERT INTO djelatnici (Imeiprezime) VALUES ('Ana');", veza).ExecuteNonQuery()
        End Using
        ' A second AppDomain reads its settings from the copied config, not the test's own, so the
        ' connection string the form wrote is the one in use there.
        Dim dnevnik = AppDomain.CreateDomain("Dnevnik", Nothing, New AppDomainSetup With {
            .ApplicationBase = TestContext.CurrentContext.TestDirectory, .ConfigurationFile = Path.Combine(mapa, "Dnevnik.exe.config")})
        ' TableAdapters derive from Component, so the adapter is created in the other domain and
        ' called through a proxy.
        Dim djelatnici = CType(dnevnik.CreateInstanceAndUnwrap("Dnevnik", GetType(Global.Dnevnik.logbookDataSetTableAdapters.djelatniciTableAdapter).FullName), 
                               Global.Dnevnik.logbookDataSetTableAdapters.djelatniciTableAdapter)
        Assert.That(CInt(djelatnici.izbrojidjelatnike()), [Is].EqualTo(2))
        AppDomain.Unload(dnevnik)
    End Sub

    <Test> Public Sub OdustajanjeOstavljaKonfiguraciju()
        Dim prije As String = File.ReadAllText(Path.Combine(mapa, "Dnevnik.exe.config"))
        Dim f As New Global.Databasesetup.Form1()
        f.Show()
        ' No file is given, so the file dialog is answered with Cancel.
        Dim m = Modalni.Pokreni(Sub() f.Button1.PerformClick())

        Assert.That(File.ReadAllText(Path.Combine(mapa, "Dnevnik.exe.config")), [Is].EqualTo(prije))
        Assert.That(m.Poruke, Has.None.StartsWith("Putanja do baze"))
        Assert.That(f.Visible, [Is].True)
        ' This class does not inherit DnevnikTest, so nothing else closes this form.
        f.Close()
    End Sub
End Class
