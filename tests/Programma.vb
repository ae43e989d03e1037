<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the main window as the program does: the update-site stand-in serves the given version,
''' http_proxy points the program's request at it, and Form1's default instance is shown anew.
''' </summary>
Public Module Programma

    Private cartella As String

    Public Function CartellaNuova() As String
        Dim nuova As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(nuova)
        Return nuova
    End Function

    Public Function Avvia(ByVal versione As String) As Form1
        If cartella Is Nothing Then
            cartella = CartellaNuova()
            Dim libera As New TcpListener(IPAddress.Loopback, 0)
            libera.Start()
            Dim porta As Integer = CType(libera.LocalEndpoint, IPEndPoint).Port
            libera.Stop()
            Dim sito As New SitoSviluppatore.SitoSviluppatore(porta, cartella)
            Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & porta)
            ' Mono's file dialogs reopen the folder they last used, or the Desktop folder when that one
            ' is gone, and refuse every name while their folder does not exist.
            Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        End If
        File.WriteAllText(Path.Combine(cartella, "aggiornamento.txt"), versione & vbLf)
        Global.EasyHtml.My.MyProject.Forms.Form1 = Nothing
        Global.EasyHtml.My.MyProject.Forms.Form2 = Nothing
        Global.EasyHtml.My.MyProject.Forms.Anteprima = Nothing
        Dim principale As Form1 = Global.EasyHtml.My.MyProject.Forms.Form1
        principale.Show()
        Return principale
    End Function
End Module
