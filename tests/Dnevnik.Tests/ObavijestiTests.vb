''' <summary>Queued notices, sent by e-mail to the project's investor from the logged-in user, or deleted.</summary>
Public Class ObavijestiTests
    Inherits DnevnikTest

    Private projektid As Integer

    ''' <summary>
    ''' Returns the admin form with the single queued notice, written by Ana, already selected in
    ''' its grid. The investor's address and employee 1's address come from the two arguments, so a
    ''' test can leave either one empty. The notice's project ID is kept in projektid.
    ''' </summary>
    Private Function Pripremi(ByVal emailinvestitora As String, ByVal emailposiljatelja As String) As Global.Dnevnik.admin
        Dim inv As Integer = DodajInvestitora("Grad", emailinvestitora)
        projektid = DodajProjekt("P1", inv, 100, 75, 0)
        Sql("UPDATE djelatnici SET Email = @p0 WHERE ID = 1", emailposiljatelja)
        Dim ana As Integer = Djelatnik("Ana", 2, "ana")
        Sql("INSERT INTO obavijestinacekanju (idprojekta, korisnik, tekstporuke, poslano, datum) VALUES (@p0, @p1, 'Nacrt je gotov.', 'Grad', @p2)", projektid, ana, Today)
        Dim a = OtvoriAdmin()
        Modalni.Klik(a.Label13)
        ' Row 0 is the only row, and the later menu and preview actions act on whichever row is
        ' selected.
        a.ObavijestinacekanjuDataGridView.Rows(0).Selected = True
        Return a
    End Function

    ''' <summary>
    ''' Sends the notice from its preview, answering the confirmation with Yes, then checks what
    ''' reached the local mail server and what the database now holds.
    ''' </summary>
    <Test> Public Sub PregledSaljeObavijestInvestitoruIBiljeziJe()
        Dim a = Pripremi("grad@grad.hr", "ured@biro.hr")
        ' The listener must run before the click, because the send happens inside the click.
        ' Leaving Using stops it before the database checks.
        Using server As New SmtpPrijemnik()
            a.OtvoriObavijestToolStripMenuItem.PerformClick()
            Dim p = Otvoreni(Of Global.Dnevnik.Pregledobavijestinacekanju)()
            ' Pokreni runs the action, answers each message box with Yes and collects the texts
            ' shown, so Last is the final box.
            Dim poruke = Modalni.Pokreni(Sub() Modalni.Klik(p.Label1), DialogResult.Yes).Poruke

            Assert.AreEqual("Poslano!", poruke.Last())
            Dim posta As String = Nothing
            ' The stored text holds the SMTP commands as well as the body, so the envelope
            ' addresses can be searched in it.
            Assert.IsTrue(server.Poste.TryDequeue(posta))
            ' The sender is employee 1's address, not Ana's, even though Ana queued the notice.
            StringAssert.Contains("MAIL FROM:<ured@biro.hr>", posta)
            StringAssert.Contains("RCPT TO:<grad@grad.hr>", posta)
            StringAssert.Contains("Nacrt je gotov.", posta)
            StringAssert.Contains("Administrator", posta)
        End Using
        ' A successful send takes the row out of the queue and copies its text and poslano value
        ' into obavijesti.
        Assert.AreEqual(0, CInt(Sql("SELECT COUNT(*) FROM obavijestinacekanju")))
        ' In SQLite, || joins strings, so both columns are checked in one value.
        Assert.AreEqual("Nacrt je gotov.|Grad", Sql("SELECT tekstporuke || '|' || poslano FROM obavijesti WHERE idprojekta = @p0", projektid))
    End Sub

    <Test> Public Sub IzbornikSaljePonistavaIBrojiObavijesti()
        Dim a = Pripremi("grad@grad.hr", "ured@biro.hr")
        ' A second queued row with korisnik 1 makes the queue count 2.
        Sql("INSERT INTO obavijestinacekanju (idprojekta, korisnik, tekstporuke, poslano, datum) VALUES (@p0, 1, 'Druga', 'Grad', @p1)", projektid, Today)
        ' Only a refresh makes Label22 show the new count.
        Modalni.Pokreni(Sub() a.OsvježiListuToolStripMenuItem.PerformClick())
        Assert.AreEqual("2", a.Label22.Text)

        ' Clearing first leaves exactly one selected row, so one send covers one notice.
        a.ObavijestinacekanjuDataGridView.ClearSelection()
        a.ObavijestinacekanjuDataGridView.Rows(0).Selected = True
        ' No mail server listening: nothing leaves the queue.
        StringAssert.StartsWith("Poruka nije poslana!", Modalni.Pokreni(Sub() a.PošaljiInvestitoruToolStripMenuItem.PerformClick(), DialogResult.Yes).Poruke.Last())
        ' A failed send leaves both rows queued.
        Assert.AreEqual(2, CInt(Sql("SELECT COUNT(*) FROM obavijestinacekanju")))
        Using server As New SmtpPrijemnik()
            Dim poruke = Modalni.Pokreni(Sub() a.PošaljiInvestitoruToolStripMenuItem.PerformClick(), DialogResult.Yes).Poruke
            StringAssert.StartsWith("Email poruka poslana", poruke.Last())
            ' One selected row gives exactly one mail.
            Assert.AreEqual(1, server.Poste.Count)
        End Using
        ' After the send the count on Label22 drops from 2 to 1 without a manual refresh.
        Assert.AreEqual("1", a.Label22.Text)
        Assert.AreEqual(1, CInt(Sql("SELECT COUNT(*) FROM obavijesti")))

        ' Row 0 is selected again so the cancel acts on the one remaining notice.
        a.ObavijestinacekanjuDataGridView.Rows(0).Selected = True
        Modalni.Pokreni(Sub() a.PoništiObavijestToolStripMenuItem.PerformClick(), DialogResult.Yes)
        Assert.AreEqual(0, CInt(Sql("SELECT COUNT(*) FROM obavijestinacekanju")))
        ' When the queue is empty, Label22 is hidden rather than showing 0.
        Assert.IsFalse(a.Label22.Visible)
        ' With the queue empty, the menu's send, cancel and open do nothing.
        For Each stavka In {a.PošaljiInvestitoruToolStripMenuItem, a.PoništiObavijestToolStripMenuItem, a.OtvoriObavijestToolStripMenuItem}
            ' No answer is passed here, and an empty Poruke means no message box appeared at all.
            Assert.IsEmpty(Modalni.Pokreni(Sub() stavka.PerformClick()).Poruke)
        Next
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order: the investor's address first, then the sender's, then the
    ''' server connection. In every case the queue and the log stay as they were.
    ''' </summary>
    <Test> Public Sub BezAdreseIliPosluziteljaNistaSeNeSalje()
        Dim a = Pripremi("", "ured@biro.hr")
        ' No SmtpPrijemnik is created, so nothing listens on port 25 for the last attempt.
        a.OtvoriObavijestToolStripMenuItem.PerformClick()
        Dim p = Otvoreni(Of Global.Dnevnik.Pregledobavijestinacekanju)()
        Assert.AreEqual("Investitor nema upisanu email adresu za slanje pošte. Poruka nije poslana!", Modalni.Pokreni(Sub() Modalni.Klik(p.Label1), DialogResult.Yes).Poruke.Last())

        Sql("UPDATE investitori SET Email = 'grad@grad.hr'")
        ' Employee 1's empty address stops the send before any connection is tried.
        Sql("UPDATE djelatnici SET Email = '' WHERE ID = 1")
        StringAssert.StartsWith("Djelatnik koji je slao poruku nema upisanu email adresu", Modalni.Pokreni(Sub() Modalni.Klik(p.Label1), DialogResult.Yes).Poruke.Last())
        Sql("UPDATE djelatnici SET Email = 'ured@biro.hr' WHERE ID = 1")
        ' With both addresses filled in, the only thing missing is a server, so this is the
        ' failure left.
        StringAssert.StartsWith("Poruka nije poslana!", Modalni.Pokreni(Sub() Modalni.Klik(p.Label1), DialogResult.Yes).Poruke.Last())
        Assert.AreEqual(1, CInt(Sql("SELECT COUNT(*) FROM obavijestinacekanju")))
        Assert.AreEqual(0, CInt(Sql("SELECT COUNT(*) FROM obavijesti")))
    End Sub

    <Test> Public Sub PregledBriseObavijest()
        Dim a = Pripremi("grad@grad.hr", "ured@biro.hr")
        ' A double click on column 3 of row 0 opens the same preview form as the menu.
        Modalni.KlikNaCeliju(a.ObavijestinacekanjuDataGridView, 3, 0, dvaput:=True)
        Dim p = Otvoreni(Of Global.Dnevnik.Pregledobavijestinacekanju)()
        ' Label2 on the preview deletes the notice, and no mail is sent.
        Assert.AreEqual("Obrisano!", Modalni.Pokreni(Sub() Modalni.Klik(p.Label2), DialogResult.Yes).Poruke.Last())
        Assert.AreEqual(0, CInt(Sql("SELECT COUNT(*) FROM obavijestinacekanju")))
    End Sub
End Class
