Imports System.Management

Public Class Form1
    ''' <summary>
    ''' Shared login state: the chosen name, the password and category stored for it, the typed
    ''' password, and the serial that izvucibrojdiska sets before the licence queries use it.
    ''' </summary>
    Dim brojdiska, orginalbroj, upisanalozinka, kategorija, Imeiprezime, lozinka As String
    ''' <summary>
    ''' Validate and EndEdit must run first so the row being edited reaches LogbookDataSet before
    ''' UpdateAll writes the changed tables back.
    ''' </summary>
    Private Sub DjelatniciBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.DjelatniciBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.LogbookDataSet)

    End Sub

    ''' <summary>
    ''' Label3 is hidden once the count query returns more than one employee. If the count fails,
    ''' the error is swallowed so the form still loads.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim brojdjelatnika As Integer
            brojdjelatnika = DjelatniciTableAdapter.izbrojidjelatnike()
            If brojdjelatnika > 1 Then
                Label3.Visible = False
            End If
        Catch ex As Exception

        End Try

        ' With zakljucano at 0, the employee list is filled alphabetically. If that query throws,
        ' DatabaseSetup.exe is started and this form closes.
        If My.Settings.zakljucano = 0 Then
            Try
                Me.DjelatniciTableAdapter.djelatnicipoabecedi(Me.LogbookDataSet.djelatnici)
            Catch ex As Exception
                MsgBox("Neispravna putanja baze!")
                Dim MyProcess As New Process
                MyProcess.StartInfo.FileName = "DatabaseSetup.exe"
                MyProcess.StartInfo.CreateNoWindow = True
                MyProcess.Start()
                Me.Close()
            End Try
        End If

        ' With zakljucano at 1, the activation form opens instead, so a locked install never
        ' reaches the login.
        If My.Settings.zakljucano = 1 Then
            Dim a As New Dnevnik.Aktivacija
            a.Show()
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' A lookup that throws leaves lozinka or kategorija as Nothing. A non-empty typed password
    ''' then compares unequal, which ends in the wrong-password message.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click

        Imeiprezime = ImeiprezimeComboBox.Text
        Try

            lozinka = DjelatniciTableAdapter.Lozinkadjelatnika(Imeiprezime)

        Catch ex As Exception
            MsgBox("Prijava korisnika koji nemaju definiranu lozinku nije dozvoljena!")
            lozinka = Nothing
        End Try

        Try
            kategorija = (DjelatniciTableAdapter.Kategorija(Imeiprezime))
        Catch ex As Exception
            MsgBox("Izabrani korisnik nema određenu kategoriju te se ne može prijaviti!")
            kategorija = Nothing
        End Try
        upisanalozinka = TextBox1.Text
        If upisanalozinka = "" Then

            MsgBox("Niste unijeli lozinku!")
        ElseIf upisanalozinka = lozinka Then

            izvucibrojdiska()

            Dim x As String
            ' The number of rows stored for this serial. Zero means the machine has never logged
            ' in.
            x = Sati2TableAdapter1.brojupisapobrojuwindowsa(brojdiska)

            ' A new machine gets a row with status 0, today as the start and an expiry 15 days
            ' later. A first login on day N gives expiry day N+15.
            If x = 0 Then
                Dim ad As Date = Today()
                Dim da As Integer = 15
                Dim dat As Date = DateAdd(DateInterval.Day, da, ad)
                Dim statusp As Integer = 0

                Sati2TableAdapter1.ubacinovikomp(statusp, ad, dat, brojdiska)
                pokreniakojesveok()
            Else

                Dim ad As Date = Today()
                Dim datupisa As Date = Sati2TableAdapter1.datumistekapobrojuwin(brojdiska)

                ' From the expiry date on, a status of 0 sets zakljucano to 1 and saves it, so
                ' later starts open activation directly. Any other status, or a date before
                ' expiry, lets the login continue.
                If ad >= datupisa Then

                    Dim journal As Integer = Sati2TableAdapter1.statuspobrojulicence(brojdiska)

                    If journal = 0 Then
                        My.Settings.zakljucano = 1
                        My.Settings.Save()
                        Dim a As New Dnevnik.Aktivacija
                        a.Show()
                        Me.Close()
                    Else
                        pokreniakojesveok()
                    End If

                Else
                    pokreniakojesveok()

                End If

            End If

        Else

            MsgBox("Kriva lozinka")
        End If

    End Sub

    ''' <summary>
    ''' Pressing Enter in the password box runs the same login and licence check as Label2_Click.
    ''' Other keys are ignored.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            Imeiprezime = ImeiprezimeComboBox.Text

            Try
                lozinka = DjelatniciTableAdapter.Lozinkadjelatnika(Imeiprezime)
            Catch ex As Exception
                MsgBox("Prijava korisnika koji nemaju definiranu lozinku nije dozvoljena!")
                lozinka = Nothing
            End Try

            Try
                kategorija = DjelatniciTableAdapter.Kategorija(Imeiprezime)
            Catch ex As Exception
                MsgBox("Izabrani korisnik nema određenu kategoriju te se ne može prijaviti!")
                kategorija = Nothing
            End Try
            upisanalozinka = TextBox1.Text
            If upisanalozinka = "" Then
                MsgBox("Niste unijeli lozinku!")
            ElseIf upisanalozinka = lozinka Then

                izvucibrojdiska()

                Dim x As String
                x = Sati2TableAdapter1.brojupisapobrojuwindowsa(brojdiska)

                If x = 0 Then
                    Dim ad As Date = Today()
                    Dim da As Integer = 15
                    Dim dat As Date = DateAdd(DateInterval.Day, da, ad)
                    Dim statusp As Integer = 0
                    Sati2TableAdapter1.ubacinovikomp(statusp, ad, dat, brojdiska)
                    pokreniakojesveok()
                Else

                    Dim ad As Date = Today()
                    Dim datupisa As Date = Sati2TableAdapter1.datumistekapobrojuwin(brojdiska)

                    If ad >= datupisa Then

                        Dim journal As Integer = Sati2TableAdapter1.statuspobrojulicence(brojdiska)

                        If journal = 0 Then
                            My.Settings.zakljucano = 1
                            My.Settings.Save()
                            Dim a As New Dnevnik.Aktivacija
                            a.Show()
                            Me.Close()
                        Else
                            pokreniakojesveok()
                        End If

                    Else
                        pokreniakojesveok()

                    End If

                End If

            Else

                MsgBox("Kriva lozinka")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Reads SerialNumber from each WMI Win32_OperatingSystem instance and keeps the last one. That
    ''' value keys every Sati2 licence query.
    ''' </summary>
    Sub izvucibrojdiska()

        Dim WMIobjekti = New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_OperatingSystem")

        For Each MO As ManagementObject In WMIobjekti.Get

            brojdiska = (MO("SerialNumber"))

        Next

    End Sub

    ''' <summary>
    ''' Saves the employee's ID as the logged-in user, then opens admin for category 1 or
    ''' evidencijasati otherwise.
    ''' </summary>
    Sub pokreniakojesveok()

        My.Settings.Prijavljenikorisnik = (DjelatniciTableAdapter.IDdjelatnika(Imeiprezime))

        If kategorija = 1 Then
            admin.Show()
            Me.Close()

        Else

            evidencijasati.Show()
            Me.Close()
        End If

    End Sub

End Class
