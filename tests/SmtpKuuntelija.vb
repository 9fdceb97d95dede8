Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

' A minimal SMTP server on localhost port 25 that keeps each mail's whole dialogue.
Public Class SmtpKuuntelija
    Implements IDisposable

    Private ReadOnly kuuntelija As New TcpListener(IPAddress.Loopback, 25)
    Public ReadOnly Viestit As New List(Of String)

    Public Sub New()
        ' Listening starts before the thread, so a client that connects early waits in the
        ' backlog.
        kuuntelija.Start()
        ' As a background thread, it does not keep the test process alive.
        Dim säie As New Thread(AddressOf Palvele) With {.IsBackground = True}
        säie.Start()
    End Sub

    ''' <summary>
    ''' Clients are served one at a time. Dispose stops the listener, which makes AcceptTcpClient
    ''' throw a SocketException; it is caught here, and that ends the thread quietly.
    ''' </summary>
    Private Sub Palvele()
        Try
            Do
                Using asiakas As TcpClient = kuuntelija.AcceptTcpClient()
                    Dim lukija As New StreamReader(asiakas.GetStream())
                    Dim kirjoittaja As New StreamWriter(asiakas.GetStream()) With {.AutoFlush = True, .NewLine = vbCrLf}
                    Dim viesti As New StringBuilder
                    kirjoittaja.WriteLine("220 testi")
                    Do
                        Dim rivi As String = lukija.ReadLine()
                        ' A null line means the client closed the connection.
                        If rivi Is Nothing OrElse rivi.StartsWith("QUIT") Then Exit Do
                        viesti.AppendLine(rivi)
                        ' After DATA, every line up to and including the lone "." is kept, and
                        ' then the dialogue so far is stored as one mail.
                        If rivi.StartsWith("DATA") Then
                            kirjoittaja.WriteLine("354 jatka")
                            Do
                                rivi = lukija.ReadLine()
                                viesti.AppendLine(rivi)
                            Loop Until rivi = "."
                            ' The list is filled on this thread while the test reads it on its own
                            ' thread.
                            SyncLock Viestit
                                Viestit.Add(viesti.ToString())
                            End SyncLock
                        End If
                        kirjoittaja.WriteLine("250 ok")
                    Loop
                    kirjoittaja.WriteLine("221 hei")
                End Using
            Loop
        Catch ex As SocketException
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        kuuntelija.Stop()
    End Sub
End Class
