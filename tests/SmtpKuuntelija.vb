Imports System.Net
Imports System.Net.Sockets
Imports System.IO
Imports System.Threading

''' <summary>
''' A local SMTP listener for the tests (127.0.0.1, port 25, which the program uses): it takes one
''' message, keeps its text and then stops; it waits at most 30 seconds.
''' </summary>
Public Class SmtpKuuntelija
    Implements IDisposable

    Private ReadOnly _kuuntelija As New TcpListener(IPAddress.Loopback, 25)
    Private ReadOnly _säie As Thread
    ''' <summary>
    ''' Written by the server thread and polled by Odota on the test thread. An empty string means
    ''' nothing has arrived yet; after an exception it holds "Virhe: " followed by the message.
    ''' </summary>
    Public Viesti As String = ""

    Public Sub New()
        ' Listening starts in the constructor, so the port is already accepting before the test
        ' triggers the send.
        _kuuntelija.Start()
        ' A background thread, so a server that is still waiting does not keep the test process
        ' alive.
        _säie = New Thread(AddressOf Palvele) With {.IsBackground = True}
        _säie.Start()
    End Sub

    Private Sub Palvele()
        Try
            ' Accepts asynchronously and waits at most 30 seconds, so the thread ends if nothing
            ' connects instead of blocking for good.
            Dim tulos As IAsyncResult = _kuuntelija.BeginAcceptTcpClient(Nothing, Nothing)
            If Not tulos.AsyncWaitHandle.WaitOne(30000) Then Return
            Using asiakas As TcpClient = _kuuntelija.EndAcceptTcpClient(tulos)
                asiakas.ReceiveTimeout = 30000
                Dim virta As NetworkStream = asiakas.GetStream()
                Dim lukija As New StreamReader(virta)
                ' SMTP replies end with CRLF. AutoFlush sends each reply immediately so the client
                ' is never left waiting.
                Dim kirjoittaja As New StreamWriter(virta) With {.AutoFlush = True, .NewLine = vbCrLf}
                kirjoittaja.WriteLine("220 localhost")
                Do
                    Dim rivi As String = lukija.ReadLine()
                    If rivi Is Nothing Then Exit Do
                    ' After DATA, lines are collected until a lone "." or the end of the stream.
                    ' Every other command except QUIT is answered with "250 OK".
                    If rivi.StartsWith("DATA", StringComparison.OrdinalIgnoreCase) Then
                        kirjoittaja.WriteLine("354 Go ahead")
                        Dim sisältö As New Text.StringBuilder
                        Do
                            Dim d As String = lukija.ReadLine()
                            If d Is Nothing OrElse d = "." Then Exit Do
                            sisältö.AppendLine(d)
                        Loop
                        Viesti = sisältö.ToString()
                        kirjoittaja.WriteLine("250 OK")
                    ElseIf rivi.StartsWith("QUIT", StringComparison.OrdinalIgnoreCase) Then
                        kirjoittaja.WriteLine("221 Bye")
                        Exit Do
                    Else
                        kirjoittaja.WriteLine("250 OK")
                    End If
                Loop
            End Using
        Catch ex As Exception
            Viesti = "Virhe: " & ex.Message
        End Try
    End Sub

    ''' <summary>Waits for the message while the forms keep running.</summary>
    Public Function Odota() As String
        ' Keeps the forms' message loop running while polling every 20 ms. The wait stops when the
        ' thread ends, a message arrives or 30 seconds pass, and returns whatever Viesti holds,
        ' which is empty on timeout.
        Dim raja As Date = Date.Now.AddSeconds(30)
        While _säie.IsAlive AndAlso Viesti = "" AndAlso Date.Now < raja
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        Return Viesti
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Stops the listener so port 25 is released for later tests.
        _kuuntelija.Stop()
    End Sub
End Class
