''' <summary>
''' Runs the main administration window. On load it fills the typed dataset tables, hides every
''' panel and shows the project list, and from then on the side labels act as menu buttons that swap
''' which of four docked panels is visible. Choices needed by other forms, such as the selected
''' project, the selected notification, the report filters and the mail server, are handed over
''' through My.Settings rather than as parameters. The project grid works out a coloured status
''' image for each row from three of its own columns. A pending notification can be emailed to the
''' investor of its project over SMTP, then copied into the notifications table and removed from the
''' pending list, and the unread counter in Label22 is recomputed after every such change.
''' </summary>
Public Class admin
    ''' <summary>
    ''' Set to 1 by the handlers that open the reports, settings and notifications panels, and back
    ''' to 0 by Label5_Click; Label5_Click reads it to choose between opening the selected project
    ''' (0) and returning to the project list (1).
    ''' </summary>
    Dim statuspanelaprojekti As Integer = 0


    Private Sub admin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim brojobavijesti As String


        Me.ObavijestinacekanjuTableAdapter.Fill(Me.LogbookDataSet.obavijestinacekanju)
        'INICIJAZACIJA SVIH PODATAKA ZA NAČIN RADA 
        Me.DjelatniciTableAdapter.Fill(Me.LogbookDataSet.djelatnici)
        Me.InvestitoriTableAdapter.Fill(Me.LogbookDataSet.investitori)

        Me.LimitiprojektaTableAdapter.Fill(Me.LogbookDataSet.limitiprojekta)
        ' The project table is loaded through porednombrojuida instead of Fill here; the refresh
        ' in Label12_Click calls the same method after its Fill.
        Me.ProjektiosnovnaTableAdapter.porednombrojuida(Me.LogbookDataSet.projektiosnovna)

        'proveri sve obavijesti i stavi da se dobije broj obavijesti
        brojobavijesti = ObavijestinacekanjuTableAdapter.brojneprocitanihobavijesti

        ' Every panel is hidden first so that only the one made visible at the end of this method
        ' is showing.
        svepanelesmanji()
        ' The count comes back as a String; comparing it with 0 converts it to a number, so a
        ' count of "0" hides the badge.
        Label22.Text = brojobavijesti
        If brojobavijesti = 0 Then
            Label22.Visible = False
        End If

        'napravi sve panele izvan programa i pozicioniraj ih na forma
        Panelpostavkeprograma.Dock = DockStyle.Fill
        Panelprojekti.Dock = DockStyle.Fill
        Panelizvjestaji.Dock = DockStyle.Fill
        Panelobavijesti.Dock = DockStyle.Fill

        'ispiši prvu formu dnevnog projekta- OBAVEZNO NA KRAJU                
        Panelprojekti.Visible = True


        ' The same setting is written by TextBox1_TextChanged and used as the SMTP host when a
        ' notification is sent.
        If My.Settings.mailserver = "" Then 'AKO NIJE UPISAN ODLAZNI E-MAIL SERVER PRIKAZI PORUKU
            MsgBox("Molimo unesite odlazni e-mail server koristeći funkciju Postavke! Bez toga neće biti moguće slanje obavijesati na e-mail!")
        End If

    End Sub
    Private Sub ProjektiosnovnaDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProjektiosnovnaDataGridView.CellDoubleClick
        Dim otvoriprojekti As Integer

        'postavi u settings instancu koji je projekti izabran
        otvoriprojekti = ProjektiosnovnaDataGridView.SelectedRows(0).Cells(0).Value
        My.Settings.izabraniprojekt = otvoriprojekti
        projekt.Show()
    End Sub
    Private Sub ProjektiosnovnaDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles ProjektiosnovnaDataGridView.CellFormatting
        Dim limit As Decimal
        Dim Planiranikraj As Decimal
        Dim Stvarnikraj As Decimal
        Dim odnosdatum As Decimal
        'provjeri da li se radi o statusnoj vrijednosti; svjetlo se postavlja jednom po retku, jer Mono
        'nakon svake promjene vrijednosti ćelije iznova iscrtava cijelu tablicu
        If e.ColumnIndex = 9 AndAlso ProjektiosnovnaDataGridView.Item(10, e.RowIndex).Value Is Nothing Then
            'provjeri da li je planirani kraj manji ili veći od stvarnog kraja
            Try
                Planiranikraj = ProjektiosnovnaDataGridView.Item(7, e.RowIndex).Value
                Stvarnikraj = ProjektiosnovnaDataGridView.Item(9, e.RowIndex).Value
                ' Stvarnikraj as a percentage of Planiranikraj. For example 50 and 100 give 50;
                ' with a limit of 80 the row gets green. With 120 and 100 the result is 120, which
                ' is at or above the limit, and because 120 > 100 the row gets red. Values of 90
                ' and 100 with a limit of 80 give yellow.
                odnosdatum = (Stvarnikraj / Planiranikraj) * 100

                'pročitaj limit materijala
                limit = ProjektiosnovnaDataGridView.Item(8, e.RowIndex).Value

                ' The three tests are independent, and a later matching test overwrites an earlier
                ' image. At or above the limit, the colour is chosen only by whether Stvarnikraj
                ' exceeds Planiranikraj.
                If (odnosdatum) < limit Then
                    ProjektiosnovnaDataGridView.Item(10, e.RowIndex).Value = My.Resources.green
                End If
                If (odnosdatum >= limit) And (Stvarnikraj <= Planiranikraj) Then
                    ProjektiosnovnaDataGridView.Item(10, e.RowIndex).Value = My.Resources.yellow
                End If
                If (odnosdatum >= limit) And (Stvarnikraj > Planiranikraj) Then
                    ProjektiosnovnaDataGridView.Item(10, e.RowIndex).Value = My.Resources.red
                End If
            Catch ex As Exception
                Try
                    ProjektiosnovnaDataGridView.Item(10, e.RowIndex).Value = My.Resources.nocolor
                Catch ex2 As Exception
                End Try
            End Try
        End If
    End Sub
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Dim otvoriprojekti As Integer
        ' Outside the project panel this label works as a back button; on the project panel it
        ' opens the selected project.
        If statuspanelaprojekti = 0 Then
            Try
                'postavi u settings instancu koji je projekti izabran
                otvoriprojekti = ProjektiosnovnaDataGridView.SelectedRows(0).Cells(0).Value
                My.Settings.izabraniprojekt = otvoriprojekti

                otvoriprojekti = ProjektiosnovnaDataGridView.SelectedRows(0).Cells(0).Value
                My.Settings.izabraniprojekt = otvoriprojekti
                projekt.Show()
            Catch ex As Exception
                MsgBox("Niste izabrali nijedan projekt ili nemate kreiranih projekata!")
            End Try
        Else
            svepanelesmanji()
            Panelprojekti.Visible = True
            statuspanelaprojekti = 0
        End If
    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Dim frm As New Dnevnik.noviprojekt()
        frm.Show()
    End Sub
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        'refresh projekte
        Me.ProjektiosnovnaTableAdapter.Fill(Me.LogbookDataSet.projektiosnovna)
        ProjektiosnovnaTableAdapter.porednombrojuida(LogbookDataSet.projektiosnovna)
        ProjektiosnovnaDataGridView.Refresh()
    End Sub
    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        Dim frm As New Dnevnik.evidencijasati()
        frm.Show()
    End Sub
    ''' <summary>
    ''' Public, and called before any panel is shown, so the panel shown afterwards is the only
    ''' visible one.
    ''' </summary>
    Public Sub svepanelesmanji()
        Panelpostavkeprograma.Visible = False
        Panelprojekti.Visible = False
        Panelizvjestaji.Visible = False
        Panelobavijesti.Visible = False


    End Sub
    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        svepanelesmanji()
        statuspanelaprojekti = 1
        Panelizvjestaji.Visible = True
    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        svepanelesmanji()
        statuspanelaprojekti = 1
        Panelpostavkeprograma.Visible = True
    End Sub
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        svepanelesmanji()
        Panelprojekti.Visible = True
    End Sub
    Public Sub osvjeziinvestitore()
        ' Order matters: EndEdit commits the pending edit into the data row, Update writes the
        ' changed rows to the database, and Fill then reloads them, including values the database
        ' produced.
        Me.InvestitoriBindingSource.EndEdit()
        Me.InvestitoriTableAdapter.Update(Me.LogbookDataSet.investitori)
        Me.InvestitoriTableAdapter.Fill(Me.LogbookDataSet.investitori)
    End Sub
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        'OSVJEZI LISTU INVESTITORA
        Me.InvestitoriDataGridView.EndEdit()
        Me.InvestitoriBindingSource.EndEdit()
        Me.InvestitoriTableAdapter.Update(Me.LogbookDataSet.investitori)
        Me.InvestitoriTableAdapter.Fill(Me.LogbookDataSet.investitori)
        MsgBox("Snimljeno!")
        Label11.ForeColor = Color.DimGray
    End Sub
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        ' Same save sequence as Label11_Click, applied to the employees table.
        Me.DjelatniciDataGridView.EndEdit()
        Me.DjelatniciBindingSource.EndEdit()
        Me.DjelatniciTableAdapter.Update(Me.LogbookDataSet.djelatnici)
        Me.DjelatniciTableAdapter.Fill(Me.LogbookDataSet.djelatnici)
        MsgBox("Snimljeno!")
        Label8.ForeColor = Color.DimGray
    End Sub
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        unoskorisnika.Show()
    End Sub
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        unosinvestitora.Show()
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Saved on every keystroke, so a partly typed server name is stored until typing ends.
        My.Settings.mailserver = TextBox1.Text
        My.Settings.Save()

    End Sub
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        ' The filters must be in My.Settings before the report method is called on the new
        ' testreport form.
        povucipodatkezareport()
        Dim frm As New Dnevnik.testreport()
        frm.Show()
        frm.jedanjedandatumdatum()
    End Sub
    Public Sub povucipodatkezareport()
        ' Stores the combo box text as displayed and the dates without their time part, so a range
        ' covers whole days.
        My.Settings.report_djelatnik = ComboBox1.Text
        My.Settings.report_brojprojekta = ComboBox2.Text
        My.Settings.report_datumod = DateTimePicker1.Value.Date
        My.Settings.report_datumdo = DateTimePicker2.Value.Date
    End Sub
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        povucipodatkezareport()
        Dim frm As New Dnevnik.testreport()
        frm.Show()
        frm.jedansviprojektioddo()
    End Sub
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        povucipodatkezareport()
        Dim frm As New Dnevnik.testreport()
        frm.Show()
        frm.jedandjjedanprbezlimita()
    End Sub
    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        povucipodatkezareport()
        Dim frm As New Dnevnik.testreport()
        frm.Show()
        frm.sviradovinajednomprojektu()
    End Sub
    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        povucipodatkezareport()
        Dim frm As New Dnevnik.testreport()
        frm.Show()
        frm.jedanprojektdatumski()
    End Sub
    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click
        ' No filters are copied here, so this report sees whatever report settings were last
        ' stored.
        Dim frm As New Dnevnik.testreport()
        frm.Show()
        frm.stanjeiraspored()

    End Sub
    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        ' Like Label20_Click, this report runs without refreshing the stored filters.
        Dim frm As New Dnevnik.testreport()
        frm.Show()
        frm.financije()
    End Sub
    Private Sub ObrišiIzabraniprojektToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObrišiIzabraniprojektToolStripMenuItem.Click
        Dim izabraniprojekt As Integer
        Dim posebnaporuka As String

        If ProjektiosnovnaDataGridView.SelectedRows.Count = 0 Then Exit Sub
        izabraniprojekt = ProjektiosnovnaDataGridView.SelectedRows(0).Cells(0).Value
        ' MsgBox returns a MsgBoxResult that is kept in a String; the comparison below converts it
        ' back.
        posebnaporuka = MsgBox("Želite stvarno obrisati označeni projekt? Obrisani podaci se ne mogu povratiti!", MsgBoxStyle.YesNo)

        If posebnaporuka = MsgBoxResult.Yes Then

            'IMPLEMENTACIJA UPITA ZA BRISANJE PROJEKTA I SOFT BRISANJE
            ProjektiosnovnaTableAdapter.obrisiizabrnaiprojekt(izabraniprojekt)

            ProjektiosnovnaTableAdapter.porednombrojuida(LogbookDataSet.projektiosnovna)
            ProjektiosnovnaDataGridView.Refresh()

        End If

    End Sub

    Private Sub Label13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        'prikazivanje obavijesti  
        svepanelesmanji()
        statuspanelaprojekti = 1
        'MONITORINGOBAVIJESTI
        ObavijestinacekanjuTableAdapter.Fill(LogbookDataSet.obavijestinacekanju)
        ObavijestinacekanjuDataGridView.Refresh()

        Panelobavijesti.Visible = True
    End Sub


    Private Sub PošaljiInvestitoruToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PošaljiInvestitoruToolStripMenuItem.Click
        Dim iddokumenta As String
        Dim tekstporuke As String
        Dim temail, idproj As String
        Dim uID_invnestitora, ime_djelatnika, Email_djelatnika, obavijest As String
        Dim tip As String
        Dim datumporuke As Date
        Dim brojneprocitanih As String

        ' Sequence: confirm, find the project's investor and that investor's email, find the
        ' logged-in employee's name and email, send, then archive the notification and delete it
        ' from the pending list. Each early exit leaves the notification pending, so it can be
        ' sent again.
        If ObavijestinacekanjuDataGridView.SelectedRows.Count = 0 Then Exit Sub
        obavijest = ObavijestinacekanjuDataGridView.SelectedRows(0).Cells(3).Value
        Dim result = MsgBox("Želite stvarno poslati poruku sadržaja :" & obavijest & ", investitoru?", MsgBoxStyle.YesNo)

        If result = MsgBoxResult.Yes Then
            'pročitaj projekt za koji se ide obaviijest
            idproj = ObavijestinacekanjuDataGridView.SelectedRows(0).Cells(1).Value
            'pročitaj ID INVESTITORA VEZANOG ZA PROJEKT
            uID_invnestitora = ProjektiosnovnaTableAdapter.Investitor_po_IDU_projekta(idproj)

            'PROČITAJ EMAIL INVESTITORA
            temail = InvestitoriTableAdapter.Email_po_ID_investitora(uID_invnestitora)
            'AKO NEMA EMAILA NE ŠALJI I UPOZNAJ ADMIN KORISNIKA DA JOJ NEMA EMAILA
            If temail = "" Then
                MsgBox("Investitor nema upisanu email adresu za slanje pošte. Poruka nije poslana!")
                Exit Sub
            End If

            'pročitaj EMAIL I IME KORISNIKA-KOJI ŠALJE POŠTU
            ime_djelatnika = DjelatniciTableAdapter.ImepoIDU(My.Settings.Prijavljenikorisnik)
            Email_djelatnika = DjelatniciTableAdapter.EMailpoIDU(My.Settings.Prijavljenikorisnik)
            If Email_djelatnika = "" Then
                MsgBox("Djelatnik koji je slao poruku nema upisanu email adresu. Molimo unesite adresu za tog korisnika koristeći funkciju Postavke!")
                Exit Sub

            End If
            ' ŠALJI EMAIL-POŠTU NAKON STO SE DOBIJU SVI POTREBNI PODACI 
            Dim Subject As [String] = "Promjene vezane za Vaš projekt"
            Dim Body As [String] = obavijest
            Dim From As [String] = Email_djelatnika
            Dim FromName As [String] = ime_djelatnika
            Dim [To] As [String] = temail
            Dim ToName As [String] = "Arh biro"

            ' Using disposes the client and the message even when the Catch below leaves the sub.
            Using SmtpMail As New System.Net.Mail.SmtpClient(My.Settings.mailserver), MyMail As New System.Net.Mail.MailMessage()

                MyMail.From = New System.Net.Mail.MailAddress(From, FromName)
                MyMail.To.Add(New System.Net.Mail.MailAddress([To], ToName))
                MyMail.Subject = Subject
                MyMail.Body = Body

                Try
                    SmtpMail.Send(MyMail)
                Catch ex As Exception
                    MsgBox("Poruka nije poslana! " & ex.Message)
                    Exit Sub
                End Try
            End Using

            'pročitaj tip obavijesti-projekta
            tip = ObavijestinacekanjuDataGridView.SelectedRows(0).Cells(2).Value
            'pročitaj tekst obavijesti- projekta za spremanje u bazu 
            tekstporuke = ObavijestinacekanjuDataGridView.SelectedRows(0).Cells(4).Value
            'pročitaj datum poruke obavijesti- projekta za spremanje u bazu 
            datumporuke = ObavijestinacekanjuDataGridView.SelectedRows(0).Cells(5).Value
            'ubaci zapis u bazu jer je poruka poslana 
            ObavijestiTableAdapter1.ubacizapis(idproj, tip, obavijest, tekstporuke, datumporuke)

            'pročitaj ID OBAVIJESTI
            iddokumenta = ObavijestinacekanjuDataGridView.SelectedRows(0).Cells(0).Value
            ObavijestinacekanjuTableAdapter.brisiobavijest(iddokumenta)
            ObavijestinacekanjuTableAdapter.Fill(LogbookDataSet.obavijestinacekanju)
            ObavijestinacekanjuDataGridView.Refresh()

            'prijavi obavijest da je poslana 
            MsgBox("Email poruka poslana. Obavijest prebačna u tablicu obavijesti vezane za projekt!")

            'dobij broj neprocitanih obavijesti
            'ažuriraj prikaz koliko nema neprocitanih obavijesti iz baze
            brojneprocitanih = ObavijestinacekanjuTableAdapter.brojneprocitanihobavijesti

            Label22.Text = brojneprocitanih
            ' Shown again before the zero test because an earlier update may have hidden it.
            Label22.Visible = True
            If brojneprocitanih = 0 Then
                Label22.Visible = False
            End If
        End If

    End Sub

    Private Sub PoništiObavijestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PoništiObavijestToolStripMenuItem.Click
        Dim iddokumenta As String
        Dim posebnaporuka, obavijest, brojneprocitanih As String

        If ObavijestinacekanjuDataGridView.SelectedRows.Count = 0 Then Exit Sub
        obavijest = ObavijestinacekanjuDataGridView.SelectedRows(0).Cells(3).Value
        posebnaporuka = MsgBox("Želite stvarno obrisati poruku sadržaja :" & obavijest & ", ?", MsgBoxStyle.YesNo)

        If posebnaporuka = MsgBoxResult.Yes Then
            'pročitaj ID OBAVIJESTI
            iddokumenta = ObavijestinacekanjuDataGridView.SelectedRows(0).Cells(0).Value

            ' Unlike sending, this removes the pending notification without copying it into the
            ' notifications table.
            ObavijestinacekanjuTableAdapter.brisiobavijest(iddokumenta)
            ObavijestinacekanjuTableAdapter.Fill(LogbookDataSet.obavijestinacekanju)
            ObavijestinacekanjuDataGridView.Refresh()

            MsgBox("Obrisano!")

            brojneprocitanih = ObavijestinacekanjuTableAdapter.brojneprocitanihobavijesti
            Label22.Text = brojneprocitanih
            Label22.Visible = True
            If brojneprocitanih = 0 Then
                Label22.Visible = False
            End If

        End If

    End Sub
 

    Private Sub ObavijestinacekanjuDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ObavijestinacekanjuDataGridView.CellContentClick

    End Sub

    Private Sub ObavijestinacekanjuDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ObavijestinacekanjuDataGridView.CellDoubleClick
        'PREGLED SADRŽAJA OBAVIJESTI 
        Dim izabranaobavijest As Integer

        ' Needs a selected row, like the project double-click. The id reaches
        ' Pregledobavijestinacekanju only through My.Settings.izabranaobavijest.
        izabranaobavijest = ObavijestinacekanjuDataGridView.SelectedRows(0).Cells(0).Value
        My.Settings.izabranaobavijest = izabranaobavijest

        Dim frm As New Dnevnik.Pregledobavijestinacekanju()
        frm.Show()

    End Sub

    Private Sub OtvoriObavijestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtvoriObavijestToolStripMenuItem.Click
        'PREGLED SADRŽAJA OBAVIJESTI 
        Dim izabranaobavijest As Integer

        If ObavijestinacekanjuDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' Same as the double-click, but with a guard for an empty selection.
        izabranaobavijest = ObavijestinacekanjuDataGridView.SelectedRows(0).Cells(0).Value
        My.Settings.izabranaobavijest = izabranaobavijest

        Dim frm As New Dnevnik.Pregledobavijestinacekanju()
        frm.Show()

    End Sub

    Private Sub OsvježiListuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OsvježiListuToolStripMenuItem.Click
        'osvježi listu obavijesti
        Dim brojneprocitanih As String
        ' Commits any pending edit in the binding source before Fill reloads the pending
        ' notifications.
        ObavijestinacekanjuBindingSource.EndEdit()
        ObavijestinacekanjuTableAdapter.Fill(LogbookDataSet.obavijestinacekanju)
        ObavijestinacekanjuDataGridView.Refresh()

        'OSVJEZI BROJ NEPROČITANIH OBAVIJESTI 
        brojneprocitanih = ObavijestinacekanjuTableAdapter.brojneprocitanihobavijesti
        Label22.Text = brojneprocitanih
        Label22.Visible = True
        If brojneprocitanih = 0 Then
            Label22.Visible = False
        End If

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Only shows the confirmation; nothing is written here.
        MsgBox("Snimljeno!")
    End Sub
    Public Sub osvjezidjelatnike()
        ' Reload only: unlike Label8_Click, changes are not sent to the database before Fill.
        DjelatniciTableAdapter.Fill(LogbookDataSet.djelatnici)
        DjelatniciDataGridView.Refresh()
    End Sub

    Private Sub ProjektiosnovnaDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProjektiosnovnaDataGridView.CellContentClick

    End Sub
End Class
