''' <summary>
''' Each Dnevnik test runs on its own database, made from the schema that ships with Dnevnik, and
''' starts from the settings' defaults; the forms it leaves open are closed after it.
''' </summary>
<NonParallelizable>
Public MustInherit Class DnevnikTest
    Protected Baza As String

    Friend ReadOnly Property Postavke As Global.Dnevnik.My.MySettings
        Get
            Return Global.Dnevnik.My.MySettings.Default
        End Get
    End Property

    <SetUp> Public Sub NovaBaza()
        Baza = Path.Combine(Path.GetTempPath(), "dnevnik-" & Guid.NewGuid().ToString("N") & ".accdb")
        Using veza As New SqliteConnection("Data Source=" & Baza)
            veza.Open()
            Using naredba As New SqliteCommand(File.ReadAllText(Path.Combine(TestContext.CurrentContext.TestDirectory, "logbook.sql")), veza)
                naredba.ExecuteNonQuery()
            End Using
        End Using
        Postavke.Reset()
        Postavke("report_datumod") = Today
        Postavke("report_datumdo") = Today
        Postavke("logbookConnectionString") = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Baza
    End Sub

    <TearDown> Public Sub ZatvoriProzore()
        ZatvoriSve()
        File.Delete(Baza)
    End Sub

    Protected Shared Sub ZatvoriSve()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Dispose()
        Next
    End Sub

    ''' <summary>Runs SQL on the test's database: the first value of the first row, Nothing where none.</summary>
    Protected Function Sql(ByVal upit As String, ByVal ParamArray vrijednosti() As Object) As Object
        Using veza As New SqliteConnection("Data Source=" & Baza)
            veza.Open()
            Using naredba As New SqliteCommand(upit, veza)
                For i As Integer = 0 To vrijednosti.Length - 1
                    naredba.Parameters.AddWithValue("@p" & i, vrijednosti(i))
                Next
                Dim v As Object = naredba.ExecuteScalar()
                Return If(v Is DBNull.Value, Nothing, v)
            End Using
        End Using
    End Function

    Protected Function Otvoreni(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) Not f.IsDisposed)
    End Function

    ''' <summary>Starts Dnevnik as the program does, at Form1, answering what it asks.</summary>
    Protected Function Pokreni(Optional ByRef modalni As Modalni = Nothing) As Global.Dnevnik.Form1
        Dim f As New Global.Dnevnik.Form1()
        modalni = Modalni.Pokreni(Sub() f.Show())
        Return f
    End Function

    ''' <summary>Logs in from Form1 with "Prijava"; gives what the message boxes said.</summary>
    Protected Function Prijava(ByVal ime As String, ByVal lozinka As String, ByVal ParamArray odgovori() As DialogResult) As List(Of String)
        Dim f = Pokreni()
        f.ImeiprezimeComboBox.Text = ime
        f.TextBox1.Text = lozinka
        Return Modalni.Pokreni(Sub() Modalni.Klik(f.Label2), odgovori).Poruke
    End Function

    ''' <summary>Enter in the password box, as the keyboard gives it.</summary>
    Protected Shared Sub Enter(ByVal c As Control)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New KeyPressEventArgs(ChrW(13))})
    End Sub

    Protected Function DodajInvestitora(ByVal naziv As String, ByVal email As String) As Integer
        Sql("INSERT INTO investitori (Naziv, Email) VALUES (@p0, @p1)", naziv, email)
        Return CInt(Sql("SELECT MAX(ID) FROM investitori"))
    End Function

    Protected Function DodajProjekt(ByVal broj As String, ByVal investitor As Integer, ByVal predvidjeno As Integer, ByVal limit As Integer, ByVal odradjeno As Integer, Optional ByVal aktivan As Boolean = True) As Integer
        Sql("INSERT INTO projektiosnovna ([broj projekta], naziv, Investitor, datumpocetka, planiranikraj, stvarnikraj, predvbrojsati, limitisplativosti, " & _
            "ukupnoodradjenihsati, aktivan) VALUES (@p0, @p1, @p2, @p3, @p3, @p3, @p4, @p5, @p6, @p7)", broj, "Projekt " & broj, investitor, Today, predvidjeno, limit, odradjeno, aktivan)
        Return CInt(Sql("SELECT MAX(ID) FROM projektiosnovna"))
    End Function

    ' Logs in as Administrator (the mail server set, so no reminder) and gives admin.
    Protected Function OtvoriAdmin() As Global.Dnevnik.admin
        Postavke.mailserver = "localhost"
        Prijava("Administrator", "admin")
        Return Otvoreni(Of Global.Dnevnik.admin)()
    End Function

    Protected Function Djelatnik(ByVal ime As String, ByVal kategorija As Integer, ByVal lozinka As String, Optional ByVal email As String = "") As Integer
        Sql("INSERT INTO djelatnici (Imeiprezime, Kategorija, Email, Lozinka) VALUES (@p0, @p1, @p2, @p3)", ime, kategorija, email, lozinka)
        Return CInt(Sql("SELECT ID FROM djelatnici WHERE Imeiprezime = @p0", ime))
    End Function
End Class
