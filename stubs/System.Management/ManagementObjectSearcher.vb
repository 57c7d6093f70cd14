' Stand-in for WMI (System.Management), which this machine lacks: Mono's System.Management throws
' NotImplementedException. It answers the one query that Dnevnik asks, Win32_OperatingSystem's
' SerialNumber, with a serial made from this machine's own id, the same on every call and start.
Namespace Global.System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly upit As String

        Public Sub New(ByVal scope As String, ByVal queryString As String)
            upit = queryString
        End Sub

        Public Function [Get]() As List(Of ManagementObject)
            Dim objekti As New List(Of ManagementObject)
            If upit.IndexOf("Win32_OperatingSystem", StringComparison.OrdinalIgnoreCase) >= 0 Then
                Dim svojstva As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                svojstva("SerialNumber") = SerijskiBroj()
                objekti.Add(New ManagementObject(svojstva))
            End If
            Return objekti
        End Function

        ' Four groups of five characters, in the form of a Windows product ID, from the machine id.
        Private Shared Function SerijskiBroj() As String
            Dim id As String = Environment.MachineName
            For Each datoteka As String In {"/etc/machine-id", "/var/lib/dbus/machine-id"}
                If IO.File.Exists(datoteka) AndAlso IO.File.ReadAllText(datoteka).Trim() <> "" Then
                    id = IO.File.ReadAllText(datoteka).Trim()
                    Exit For
                End If
            Next
            Dim hash() As Byte = Security.Cryptography.SHA1.Create().ComputeHash(Text.Encoding.UTF8.GetBytes(id))
            Dim znakovi As String = BitConverter.ToString(hash).Replace("-", "").ToUpperInvariant()
            Return String.Join("-", {znakovi.Substring(0, 5), znakovi.Substring(5, 5), znakovi.Substring(10, 5), znakovi.Substring(15, 5)})
        End Function
    End Class

    Public Class ManagementObject
        Private ReadOnly svojstva As Dictionary(Of String, Object)

        Friend Sub New(ByVal svojstva As Dictionary(Of String, Object))
            Me.svojstva = svojstva
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return svojstva(propertyName)
            End Get
        End Property
    End Class
End Namespace
