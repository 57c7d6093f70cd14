' Shows one pending notice and lets the user either delete it or email it to the investor of the
' notice's project. Both actions use the notice id held in My.Settings.izabranaobavijest, which is
' set before this form opens. Sending looks up the investor and their address from the project id,
' and the sender's name and address from the logged-in user. It then sends through the SMTP server
' named in settings, writes the notice into the sent-notices table, removes it from the pending
' table and closes the form.
Imports System.Net.Mail

Public Class Pregledobavijestinacekanju
    Dim idobavijesti As Integer

    Private Sub Pregledobavijestinacekanju_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the employee rows first, then only the pending rows whose id matches the one in
        ' settings.
        Me.DjelatniciTableAdapter.Fill(Me.LogbookDataSet.djelatnici)
        Me.ObavijestinacekanjuTableAdapter.obanacekanju(Me.LogbookDataSet.obavijestinacekanju, My.Settings.izabranaobavijest)
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Dim sadrzajporuke As String
        sadrzajporuke = TekstporukeRichTextBox.Text
        Dim prozor As Integer
        prozor = MsgBox("Želite stvarno obrisati poruku sadržaja :" & sadrzajporuke & ", ?", MsgBoxStyle.YesNo)
        ' Any answer other than Yes leaves the notice untouched and the form open.
        If prozor = MsgBoxResult.Yes Then
            Me.ObavijestinacekanjuTableAdapter.brisiobavijest(My.Settings.izabranaobavijest)
            MsgBox("Obrisano!")
            Me.Close()
            Exit Sub
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Dim sadrzajporuke As String
        sadrzajporuke = TekstporukeRichTextBox.Text
        Dim prozor As Integer
        prozor = MsgBox("Želite stvarno poslati poruku sadržaja :" & sadrzajporuke & ", investitoru?", MsgBoxStyle.YesNo)
        If prozor = MsgBoxResult.Yes Then
            Dim investitor As String
            Dim idprojekta As Integer
            ' The text is converted implicitly to Integer, so the box must hold a number.
            idprojekta = IdprojektaTextBox.Text

            investitor = Me.ProjektiosnovnaTableAdapter1.Investitor_po_IDU_projekta(idprojekta)
            Dim emailinvestitora As String
            emailinvestitora = Me.InvestitoriTableAdapter1.Email_po_ID_investitora(investitor)

            ' Without an investor address the method stops before anything is sent or recorded.
            If emailinvestitora = "" Then
                MsgBox("Investitor nema upisanu email adresu za slanje pošte. Poruka nije poslana!")
                Exit Sub
            End If

            Dim posiljatelj As String
            Dim posiljatelj_ime As String
            Dim primatelj As String
            Dim primatelj_ime As String
            Dim predmet As String

            predmet = "Promjene vezane za Vaš projekt"
            posiljatelj_ime = "Arh biro"
            posiljatelj_ime = Me.DjelatniciTableAdapter.ImepoIDU(My.Settings.Prijavljenikorisnik)
            primatelj_ime = "Arh biro"
            posiljatelj = Me.DjelatniciTableAdapter.EMailpoIDU(My.Settings.Prijavljenikorisnik)
            primatelj = emailinvestitora

            ' The sender address comes from the logged-in employee's record, so an employee
            ' without one cannot send.
            If posiljatelj = "" Then
                MsgBox("Djelatnik koji je slao poruku nema upisanu email adresu. Molimo unesite adresu za tog korisnika koristeći funkciju Postavke!")
                Exit Sub
            End If

            ' Using disposes both the client and the message, including when the Catch exits
            ' early.
            Using smtpClijent As SmtpClient = New SmtpClient(My.Settings.mailserver), clanak As MailMessage = New MailMessage()
                clanak.From = New MailAddress(posiljatelj, posiljatelj_ime)
                clanak.To.Add(New MailAddress(primatelj, primatelj_ime))
                clanak.Subject = predmet
                clanak.Body = sadrzajporuke
                ' If Send fails, the record and the delete below never run, so the message stays
                ' queued.
                Try
                    smtpClijent.Send(clanak)
                Catch ex As Exception
                    MsgBox("Poruka nije poslana! " & ex.Message)
                    Exit Sub
                End Try
            End Using

            ' Reached only after a successful send, so the sent record is written only for mail
            ' that left.
            Dim poslano As String
            Dim datum As Date

            Dim idkorisnik As String
            idkorisnik = KorisnikComboBox.SelectedValue
            poslano = PoslanoTextBox.Text
            datum = DatumDateTimePicker.Value
            Me.ObavijestiTableAdapter1.ubacizapis(idprojekta, idkorisnik, sadrzajporuke, poslano, datum)
            MsgBox("Poslano!")
            ' Deletion comes after the record is written, so the notice moves from pending to
            ' sent.
            Me.ObavijestinacekanjuTableAdapter.brisiobavijest(My.Settings.izabranaobavijest)
            Me.Close()


            Exit Sub
        End If
    End Sub
End Class
