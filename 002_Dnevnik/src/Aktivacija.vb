Option Compare Text
Imports System.Management

Public Class Aktivacija
    ''' <summary>
    ''' Serial number read from WMI; Label3_Click strips it in place, so after a click it holds only
    ''' the digits 2, 4, 6 and 8.
    ''' </summary>
    Private brojdiska As String
    Private upisanibroj As Integer
    Private Sub Aktivacija_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call izvucibrojdiska()
        TextBox1.Text = brojdiska
    End Sub
    ''' <summary>
    ''' Queries WMI for Win32_OperatingSystem; if several objects come back, the last SerialNumber
    ''' wins, and if none do, brojdiska stays Nothing.
    ''' </summary>
    Sub izvucibrojdiska()
        Dim brojdiskaObjektTraziteljOS = New ManagementObjectSearcher("root\CIMV2", _
       "SELECT * FROM Win32_OperatingSystem")
        Dim brojdiskaobjekt As ManagementObject

        For Each brojdiskaobjekt In brojdiskaObjektTraziteljOS.Get()
            brojdiska = brojdiskaobjekt("SerialNumber")
        Next

    End Sub
    ''' <summary>
    ''' Removes '-', the digits 0, 1, 3, 5, 7 and 9, and ASCII letters (the upper range also takes
    ''' '['), leaving only 2, 4, 6 and 8; for example "00123-45ABC" becomes "24".
    ''' </summary>
    Sub StripLetters(ByRef MyStr As String)

        Dim MyCharVal As Integer

        ' Replace character with null string.
        For MyCharVal = 45 To 45

            MyStr = Replace(MyStr, Chr(MyCharVal), "")
        Next
        For MyCharVal = 49 To 49

            MyStr = Replace(MyStr, Chr(MyCharVal), "")
        Next
        For MyCharVal = 51 To 51

            MyStr = Replace(MyStr, Chr(MyCharVal), "")
        Next
        For MyCharVal = 53 To 53

            MyStr = Replace(MyStr, Chr(MyCharVal), "")
        Next
        For MyCharVal = 55 To 55

            MyStr = Replace(MyStr, Chr(MyCharVal), "")
        Next
        For MyCharVal = 57 To 57

            MyStr = Replace(MyStr, Chr(MyCharVal), "")
        Next
        For MyCharVal = 48 To 48

            MyStr = Replace(MyStr, Chr(MyCharVal), "")
        Next
        For MyCharVal = 65 To 91

            MyStr = Replace(MyStr, Chr(MyCharVal), "")
        Next
        For MyCharVal = 97 To 122

            MyStr = Replace(MyStr, Chr(MyCharVal), "")
        Next



    End Sub

    Private Sub Label3_Click(sender As System.Object, e As System.EventArgs) Handles Label3.Click
        Dim IdBrojString As String
        Dim IdBroj As Double
        Dim UnesenBrojString As String
        IdBrojString = TextBox1.Text
        ' Repeated clicks re-strip the already stripped field, which changes nothing.
        Call StripLetters(brojdiska)
        ' For example, the stripped value "24" gives an expected key of 12; an empty result gives
        ' 0.
        IdBroj = Val(brojdiska) / 2
        UnesenBrojString = TextBox2.Text
        Try
            ' Removes dashes and letters from the entered key but keeps every digit; any exception
            ' is swallowed and the check goes on.
            Call Stripaktivacije(UnesenBrojString)
        Catch ex As Exception
        End Try

        ' IsNumeric comes first so that CDbl never runs on text that cannot be converted.
        If IsNumeric(UnesenBrojString) AndAlso CDbl(UnesenBrojString) = IdBroj Then
            MsgBox("Aktivacija uspješna. Molimo ponovno pokrenite program!")
            ' Clearing zakljucano and saving it persists the unlocked state, and the licence row
            ' is then updated with the serial as displayed in TextBox1.
            My.Settings.zakljucano = 0
            My.Settings.Save()
            Sati2TableAdapter1.updatelicence(IdBrojString)
            Me.Close()
        Else
            MsgBox("Netočan aktivacijski broj!")
        End If


    End Sub
    Sub Stripaktivacije(ByRef MyStr As String)

        Dim MyCharVal As Integer

        ' Replace character with null string.
        For MyCharVal = 45 To 45

            MyStr = Replace(MyStr, Chr(MyCharVal), "")
        Next
       
        For MyCharVal = 65 To 91

            MyStr = Replace(MyStr, Chr(MyCharVal), "")
        Next
        For MyCharVal = 97 To 122

            MyStr = Replace(MyStr, Chr(MyCharVal), "")
        Next
    End Sub
End Class
