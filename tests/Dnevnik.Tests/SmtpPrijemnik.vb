Imports System.Net
Imports System.Net.Sockets

''' <summary>A test's mail server on 127.0.0.1 port 25: takes each mail and keeps its envelope and text.</summary>
Public Class SmtpPrijemnik
    Implements IDisposable
    ''' <summary>
    ''' The listener binds only to the loopback address, port 25.
    ''' </summary>
    Private ReadOnly slusatelj As New TcpListener(IPAddress.Loopback, 25)
    ''' <summary>
    ''' Mails are added on the background thread and read on the test thread, hence the concurrent
    ''' queue.
    ''' </summary>
    Public ReadOnly Poste As New Concurrent.ConcurrentQueue(Of String)

    ''' <summary>
    ''' The listener starts in the constructor, so connections are accepted as soon as the object
    ''' exists. The background thread does not keep the process alive.
    ''' </summary>
    Public Sub New()
        slusatelj.Start()
        Dim nit As New Threading.Thread(AddressOf Primaj) With {.IsBackground = True}
        nit.Start()
    End Sub

    ''' <summary>
    ''' Serves one connection at a time. Each command line is answered with 250 and added to the
    ''' same StringBuilder as the body lines. The builder lives for a whole connection, so each
    ''' queued mail holds everything received on that connection up to the terminating ".". The loop
    ''' ends when Dispose stops the listener and AcceptTcpClient throws into the empty Catch.
    ''' </summary>
    Private Sub Primaj()
        Try
            Do
                ' AutoFlush sends each reply at once, and CRLF is the line ending SMTP uses.
                Using klijent = slusatelj.AcceptTcpClient(), tok = klijent.GetStream(), citac As New StreamReader(tok), pisac As New StreamWriter(tok) With {.AutoFlush = True, .NewLine = vbCrLf}
                    pisac.WriteLine("220 localhost")
                    Dim posta As New Text.StringBuilder()
                    Do
                        Dim redak As String = citac.ReadLine()
                        If redak Is Nothing Then Exit Do
                        If redak.StartsWith("DATA", StringComparison.OrdinalIgnoreCase) Then
                            pisac.WriteLine("354 go on")
                            Do
                                redak = citac.ReadLine()
                                ' A line holding only "." ends the data, and Nothing means the
                                ' client closed the stream.
                                If redak Is Nothing OrElse redak = "." Then Exit Do
                                posta.AppendLine(redak)
                            Loop
                            Poste.Enqueue(posta.ToString())
                            pisac.WriteLine("250 ok")
                        ElseIf redak.StartsWith("QUIT", StringComparison.OrdinalIgnoreCase) Then
                            pisac.WriteLine("221 bye")
                            Exit Do
                        Else
                            posta.AppendLine(redak)
                            pisac.WriteLine("250 ok")
                        End If
                    Loop
                End Using
            Loop
        Catch ex As Exception
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Stopping the listener makes the pending accept throw, which ends the background thread.
        slusatelj.Stop()
    End Sub
End Class
