''' <summary>
''' Stand-in for the developer's web site (sitosviluppatore.example), which can't be reached here.
''' An HTTP server on 127.0.0.1 that is asked as an HTTP proxy: the request line holds the whole
''' address, and the answer is the file of the served folder named by the address's path, or 404.
''' Start: SitoSviluppatore.exe PORT FOLDER
''' </summary>
Public Class SitoSviluppatore

    Private ReadOnly ascoltatore As TcpListener
    Private ReadOnly cartella As String

    Public Sub New(ByVal porta As Integer, ByVal cartella As String)
        Me.cartella = cartella
        ascoltatore = New TcpListener(IPAddress.Loopback, porta)
        ascoltatore.Start()
        Dim servizio As New Thread(AddressOf servi)
        servizio.IsBackground = True
        servizio.Start()
    End Sub

    Shared Sub Main(ByVal args() As String)
        Dim sito As New SitoSviluppatore(CInt(args(0)), args(1))
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Sub servi()
        Do
            Using cliente As TcpClient = ascoltatore.AcceptTcpClient(), flusso As NetworkStream = cliente.GetStream()
                Dim lettore As New StreamReader(flusso, Encoding.ASCII)
                ' For example "GET http://sitosviluppatore.example/aggiornamento.txt HTTP/1.1".
                Dim richiesta() As String = lettore.ReadLine().Split(" "c)
                Do While lettore.ReadLine() <> ""
                Loop
                Dim nome As String = Uri.UnescapeDataString(New Uri(richiesta(1)).AbsolutePath.TrimStart("/"c))
                Dim percorso As String = Path.Combine(cartella, nome)
                Dim stato As String = "404 Not Found"
                Dim corpo() As Byte = {}
                If nome <> "" AndAlso File.Exists(percorso) Then
                    stato = "200 OK"
                    corpo = File.ReadAllBytes(percorso)
                End If
                Dim intestazione() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 " & stato & vbCrLf &
                    "Content-Length: " & corpo.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                flusso.Write(intestazione, 0, intestazione.Length)
                flusso.Write(corpo, 0, corpo.Length)
            End Using
        Loop
    End Sub
End Class
