' Points the Dnevnik.exe database connection at a logbook.accdb file the user picks, and saves the
' path to that program's configuration so it takes effect after a restart.
Imports System.Configuration

Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim exeConfiguration As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration("Dnevnik.exe")
        Dim csSection As ConnectionStringsSection = CType(exeConfiguration.GetSection("connectionStrings"), ConnectionStringsSection)


        OpenFileDialog1.Filter = "All files (logbook.accdb)|logbook.accdb"
        ' Cancelling the dialog leaves the configuration unchanged.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        Dim putanja As String = OpenFileDialog1.FileName

        ' Replaces the whole connection string, keeping only the ACE provider and the chosen path.
        csSection.ConnectionStrings("Dnevnik.My.MySettings.logbookConnectionString").ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & putanja
        exeConfiguration.Save()
        MsgBox("Putanja do baze podešena! Molimo ponovno pokrenite program Dnevnik rada!")
        Me.Close()
    End Sub
End Class
