''' <summary>
''' Form where the logged-in employee enters hours for a project and day. Load reads investors,
''' project staff, the hours table and only active projects, and the hours binding shows just the
''' user's rows. Label11 refills hours and staff and adds the new row. It then recomputes worked
''' hours and values for each assigned employee and for the project with izracunajodradjenesate, and
''' saves every changed table through UpdateAll. Label12 adds an obavijestinacekanju row naming the
''' project's investor and saves only that table.
''' </summary>
Public Class evidencijasati

    Private Sub evidencijasati_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InvestitoriTableAdapter.Fill(Me.LogbookDataSet.investitori)
        Me.DjelatnicinaprojektuTableAdapter.Fill(Me.LogbookDataSet.djelatnicinaprojektu)
        Me.RedovnisatiTableAdapter.Fill(Me.LogbookDataSet.redovnisati)
        ' Only active projects are loaded, so FindByID in the click handlers can only find those.
        Me.ProjektiosnovnaTableAdapter.porednombrojuida(Me.LogbookDataSet.projektiosnovna)
        'prijavljeni djelatnik vidi samo svoje upisane sate
        Me.RedovnisatiBindingSource.Filter = "djelatnik = " & My.Settings.Prijavljenikorisnik
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        'SNIMI REDOVNE I PREKOVREMENE SATE ZA IZABRANI PROJEKT I DAN
        If ProjektComboBox.SelectedValue Is Nothing Then
            MsgBox("Izaberite projekt!")
            Exit Sub
        End If
        'sati i djelatnici projekta iznova iz baze, sa satima koje su u međuvremenu upisali drugi
        Me.RedovnisatiTableAdapter.Fill(Me.LogbookDataSet.redovnisati)
        Me.DjelatnicinaprojektuTableAdapter.Fill(Me.LogbookDataSet.djelatnicinaprojektu)
        Dim projekt As logbookDataSet.projektiosnovnaRow = LogbookDataSet.projektiosnovna.FindByID(ProjektComboBox.SelectedValue)
        ' Val reads the leading number of the text and ignores locale, so "7,5" gives 7 and empty
        ' or non-numeric input gives 0; a blank overtime box saves 0 hours.
        LogbookDataSet.redovnisati.AddredovnisatiRow(My.Settings.Prijavljenikorisnik, Val(RedovnisatiTextBox.Text), OpisTextBox.Text, _
                                                     DatumDateTimePicker.Value.Date, projekt, Val(PrekovremenisatiTextBox.Text))
        izracunajodradjenesate(projekt)
        ' UpdateAll inserts the new hours row first, then writes the changed totals of
        ' djelatnicinaprojektu and projektiosnovna.
        Me.TableAdapterManager.UpdateAll(Me.LogbookDataSet)
        MsgBox("Snimljeno!")
        RedovnisatiTextBox.Clear()
        PrekovremenisatiTextBox.Clear()
        OpisTextBox.Clear()
    End Sub

    ''' <summary>
    ''' Odrađeni sati i njihove vrijednosti u kn, po djelatniku na projektu (sati puta njegova
    ''' vrijednost sata rada) i ukupno za projekt, iz svih upisanih sati projekta.
    ''' </summary>
    Sub izracunajodradjenesate(ByVal projekt As logbookDataSet.projektiosnovnaRow)
        ' Both queries are lazy, so each zbroj call runs them again and the project's KN totals
        ' after the loop read the values just written; hours of employees without a
        ' djelatnicinaprojektu row count in the project's hours but in no KN value.
        Dim satiprojekta = LogbookDataSet.redovnisati.Where(Function(r) projekt.ID.Equals(r("idprojekta")))
        Dim djelatnici = LogbookDataSet.djelatnicinaprojektu.Where(Function(d) projekt.ID.Equals(d("idprojekta")))
        For Each d As logbookDataSet.djelatnicinaprojektuRow In djelatnici
            Dim satidjelatnika = satiprojekta.Where(Function(r) r("djelatnik").Equals(d("iddjelatnika")))
            Dim vrijednostsata As Integer = zbroj({d}, "vrijednostsatarada")
            d.odradjenoredovnihsati = zbroj(satidjelatnika, "brojsati")
            d.odradjenoprekovrsati = zbroj(satidjelatnika, "brojprekovremenihsati")
            d.odradjenoukupnosati = d.odradjenoredovnihsati + d.odradjenoprekovrsati
            ' Example: rate 40, regular 14 h and overtime 2 h give 560 and 80 kn, 640 in all;
            ' overtime uses the same rate.
            d.odradjeniredovnisatiuKN = d.odradjenoredovnihsati * vrijednostsata
            d.odradjeniprekovrsatiuKN = d.odradjenoprekovrsati * vrijednostsata
            d.odradjenisveukupnouKN = d.odradjeniredovnisatiuKN + d.odradjeniprekovrsatiuKN
        Next
        projekt.ukupnoredvonihsati = zbroj(satiprojekta, "brojsati")
        projekt.ukupnoprekovremenihsati = zbroj(satiprojekta, "brojprekovremenihsati")
        projekt.ukupnoodradjenihsati = projekt.ukupnoredvonihsati + projekt.ukupnoprekovremenihsati
        projekt.vrijednostredovnihsatiukn = zbroj(djelatnici, "odradjeniredovnisatiuKN")
        projekt.vrijednostprekovremenihukn = zbroj(djelatnici, "odradjeniprekovrsatiuKN")
        projekt.ukupnovrijednostukn = projekt.vrijednostredovnihsatiukn + projekt.vrijednostprekovremenihukn
    End Sub

    Private Function zbroj(ByVal redovi As IEnumerable(Of DataRow), ByVal stupac As String) As Integer
        ' DBNull counts as 0 and CInt rounds halves to even, so a rate of 40.5 becomes 40; an
        ' empty sequence sums to 0, and a total past Integer range throws OverflowException.
        Return redovi.Sum(Function(r) If(IsDBNull(r(stupac)), 0, CInt(r(stupac))))
    End Function

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        'OBAVIJEST ZA INVESTITORA IZABRANOG PROJEKTA ČEKA NA SLANJE
        If ProjektComboBox.SelectedValue Is Nothing Then
            MsgBox("Izaberite projekt!")
            Exit Sub
        End If
        Dim projekt As logbookDataSet.projektiosnovnaRow = LogbookDataSet.projektiosnovna.FindByID(ProjektComboBox.SelectedValue)
        ' zbroj over one row reads the Investitor ID with NULL as 0; when no loaded investor has
        ' that ID the recipient name stays empty.
        Dim investitor As logbookDataSet.investitoriRow = LogbookDataSet.investitori.FindByID(zbroj({projekt}, "Investitor"))
        Dim kome As String = If(investitor Is Nothing, "", investitor("Naziv").ToString())
        LogbookDataSet.obavijestinacekanju.AddobavijestinacekanjuRow(projekt, My.Settings.Prijavljenikorisnik, ObavijestTextBox.Text, kome, Today)
        Me.ObavijestinacekanjuTableAdapter.Update(Me.LogbookDataSet.obavijestinacekanju)
        MsgBox("Obavijest čeka na slanje investitoru!")
        ObavijestTextBox.Clear()
    End Sub
End Class
