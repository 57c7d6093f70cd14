Public Class projekt
    Private Sub projekt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DjelatniciTableAdapter.Fill(Me.LogbookDataSet.djelatnici)
        Me.InvestitoriTableAdapter.Fill(Me.LogbookDataSet.investitori)
        Me.ObavijestiTableAdapter.Fill(Me.LogbookDataSet.obavijesti)
        Me.RedovnisatiTableAdapter.Fill(Me.LogbookDataSet.redovnisati)
        Me.DjelatnicinaprojektuTableAdapter.Fill(Me.LogbookDataSet.djelatnicinaprojektu)
        ' Only the project whose ID is in My.Settings.izabraniprojekt is loaded; the detail tables
        ' are filled in full and narrowed to it through the relation binding sources.
        Me.ProjektiosnovnaTableAdapter.poIDUprojekta(Me.LogbookDataSet.projektiosnovna, My.Settings.izabraniprojekt)
        ' Mono drops a relation DataMember set while the parent binding source is still initializing,
        ' and a grid maps its columns only when it is bound: set the relations again and rebind.
        Me.DjelatnicinaprojektuDataGridView.DataSource = Nothing
        Me.ObavijestiDataGridView.DataSource = Nothing
        Me.DjelatnicinaprojektuBindingSource.DataMember = "projektiosnovna_djelatnicinaprojektu"
        Me.ObavijestiBindingSource.DataMember = "projektiosnovna_obavijesti"
        povezitablice()
        podesistatusprojekta()
    End Sub
    Public Sub podesistatusprojekta()
        Dim ukupnoodradjenih As Decimal
        Dim predvidjenbrojsati As Decimal
        Dim postotakodradjenih As Decimal
        Dim maksimalno As Decimal
        Try

            ' Text converts implicitly to Decimal, so empty or non-numeric text, or zero planned
            ' hours, throws and the empty Catch keeps the previous image.
            predvidjenbrojsati = (PredvbrojsatiTextBox.Text)
            ukupnoodradjenih = (UkupnoodradjenihsatiTextBox.Text)
            ' Example: 80 of 100 planned hours is 80%; with a limit of 75 that is yellow, while
            ' 120 of 100 is red.
            postotakodradjenih = ukupnoodradjenih / predvidjenbrojsati * 100
            maksimalno = (LimitisplativostiTextBox.Text)
            If postotakodradjenih < maksimalno Then
                PictureBox1.BackgroundImage = My.Resources.greenbg
            End If
            If postotakodradjenih >= maksimalno And ukupnoodradjenih <= predvidjenbrojsati Then
                PictureBox1.BackgroundImage = My.Resources.yellowbg
            End If
            If postotakodradjenih >= maksimalno And ukupnoodradjenih > predvidjenbrojsati Then
                PictureBox1.BackgroundImage = My.Resources.redbg
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        If InvestitorComboBox.Text = "" Then
            MsgBox("Izaberite investitora!")
            Exit Sub
        End If
        ' Only a save that went through marks the changes as saved.
        If procedurazasnimanjje() Then Label2.ForeColor = Color.DimGray
    End Sub

    Public Function procedurazasnimanjje() As Boolean
        Dim vrijednostsatirada As Decimal
        Dim predvidjenbrojsati As Decimal
        Dim ukupnovrijednostukn As Decimal
        ' The blank row for the next employee, and any row left without an employee, are not saved.
        DjelatnicinaprojektuDataGridView.EndEdit()
        DjelatnicinaprojektuDataGridView.CurrentCell = Nothing
        DjelatnicinaprojektuBindingSource.EndEdit()
        For Each r As DataRow In LogbookDataSet.djelatnicinaprojektu.Select("iddjelatnika IS NULL", "", DataViewRowState.Added)
            r.Delete()
        Next
        For Each r As DataGridViewRow In DjelatnicinaprojektuDataGridView.Rows
            Try
                ' Cells are read by index: 3, 4 and 5 are hour rate, planned hours and planned
                ' value in the designer's column order, so reordering columns breaks this.
                vrijednostsatirada = (r.Cells(3).Value)
                predvidjenbrojsati = (r.Cells(4).Value)
                ukupnovrijednostukn = vrijednostsatirada * predvidjenbrojsati
                r.Cells(5).Value = ukupnovrijednostukn
            Catch ex As Exception
            End Try
        Next
        Dim utvrdjenbrojsati As Decimal
        Dim brojutrosenihsati As Decimal = 0
        Dim predvidjenisatidjelatnika As Decimal
        Decimal.TryParse(PredvbrojsatiTextBox.Text, utvrdjenbrojsati)
        For Each r As DataGridViewRow In DjelatnicinaprojektuDataGridView.Rows
            Try
                predvidjenisatidjelatnika = (r.Cells(4).Value)
                brojutrosenihsati = brojutrosenihsati + predvidjenisatidjelatnika
            Catch ex As Exception
            End Try
        Next
        ' Only a warning; saving continues, e.g. 100 h for the project against 60 + 30 h for
        ' employees.
        If brojutrosenihsati <> utvrdjenbrojsati Then
            MsgBox("Vrijeme po djelatnicima se ne poklapa sa ukupnim vremenom za projekt. Molimo provjerite stavke! Ukupno vrijeme za projekt je " & utvrdjenbrojsati & " h" & ", a za djelatnike je ukupno upisano " & brojutrosenihsati & "h")
        End If
        Try
            ' ValidateChildren and EndEdit push pending edits into the dataset before UpdateAll; a
            ' failure is shown in place of the success message. Mono stops at the first field it
            ' can't parse back, such as the disabled totals, so only the enabled fields are validated.
            Me.ValidateChildren(ValidationConstraints.Enabled)
            Me.ProjektiosnovnaBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.LogbookDataSet)
            ' Under Mono a bound grid with a current cell loses its rows when its list is filled again.
            Me.DjelatnicinaprojektuDataGridView.DataSource = Nothing
            Me.ObavijestiDataGridView.DataSource = Nothing
            Me.ProjektiosnovnaTableAdapter.poIDUprojekta(Me.LogbookDataSet.projektiosnovna, My.Settings.izabraniprojekt)
            Me.DjelatnicinaprojektuTableAdapter.Fill(Me.LogbookDataSet.djelatnicinaprojektu)
            povezitablice()
            MsgBox("Uspješno snimljeno!")
            Return True
        Catch ex As Exception
            MsgBox("Promjene nisu snimljene! " & ex.Message)
            povezitablice()
            Return False
        End Try
    End Function

    Private Sub povezitablice()
        dodajprazanredak()
        Me.DjelatnicinaprojektuDataGridView.DataSource = Me.DjelatnicinaprojektuBindingSource
        Me.ObavijestiDataGridView.DataSource = Me.ObavijestiBindingSource
    End Sub

    ' Mono's combo cell can't turn the chosen name back into iddjelatnika: the employee chosen from the
    ' list goes into the cell and the edit ends there; an edit left without a choice is dropped.
    Private Sub DjelatnicinaprojektuDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DjelatnicinaprojektuDataGridView.EditingControlShowing
        Dim izbor As ComboBox = TryCast(e.Control, ComboBox)
        If izbor Is Nothing Then Exit Sub
        izbor.SelectedIndex = -1
        izbor.SelectedValue = DjelatnicinaprojektuDataGridView.CurrentCell.Value
        RemoveHandler izbor.SelectionChangeCommitted, AddressOf izabranjedjelatnik
        AddHandler izbor.SelectionChangeCommitted, AddressOf izabranjedjelatnik
    End Sub

    Private Sub izabranjedjelatnik(ByVal sender As Object, ByVal e As EventArgs)
        Dim djelatnik As Object = CType(sender, ComboBox).SelectedValue
        BeginInvoke(New Action(Sub()
                                   Dim celija As DataGridViewCell = DjelatnicinaprojektuDataGridView.CurrentCell
                                   DjelatnicinaprojektuDataGridView.CancelEdit()
                                   DjelatnicinaprojektuDataGridView.Focus()
                                   celija.Value = djelatnik
                                   If celija.RowIndex = DjelatnicinaprojektuDataGridView.RowCount - 1 Then
                                       Label2.ForeColor = Color.Red
                                       dodajprazanredak()
                                   End If
                               End Sub))
    End Sub

    ' Mono's DataGridView can't add rows through its own new row: the last row of the list is a blank
    ' row of the project instead, and choosing its employee puts another one after it.
    Private Sub dodajprazanredak()
        Dim redak As logbookDataSet.djelatnicinaprojektuRow = LogbookDataSet.djelatnicinaprojektu.NewdjelatnicinaprojektuRow()
        redak.idprojekta = My.Settings.izabraniprojekt
        LogbookDataSet.djelatnicinaprojektu.AdddjelatnicinaprojektuRow(redak)
    End Sub

    Private Sub DjelatnicinaprojektuDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DjelatnicinaprojektuDataGridView.DataError
        If TypeOf DjelatnicinaprojektuDataGridView.EditingControl Is ComboBox Then DjelatnicinaprojektuDataGridView.CancelEdit()
    End Sub

    Private Sub DjelatnicinaprojektuDataGridView_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DjelatnicinaprojektuDataGridView.UserAddedRow
        Label2.ForeColor = Color.Red
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        unosinvestitora.Show()
    End Sub
    Public Sub osvjeziinvestitore()
        ' Under Mono a combo loses its choice when its list is filled again, and would save none.
        Dim investitor As Object = InvestitorComboBox.SelectedValue
        Me.InvestitoriTableAdapter.Fill(Me.LogbookDataSet.investitori)
        InvestitorComboBox.SelectedValue = investitor
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        unoskorisnika.Show()
    End Sub

    Public Sub osvjezidjelatnike()
        Dim voditelj As Object = VoditeljprojektaComboBox.SelectedValue
        Me.DjelatniciTableAdapter.Fill(Me.LogbookDataSet.djelatnici)
        VoditeljprojektaComboBox.SelectedValue = voditelj
    End Sub
End Class
