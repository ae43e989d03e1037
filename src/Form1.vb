''' <summary>
''' Main window of an HTML editor: RichTextBox1 holds the page source being written and RichTextBox2
''' shows an Italian explanation of the element last inserted. Menu items and buttons share helper
''' methods that append a tag skeleton to the end of the editor text and replace the help text.
''' Every change to the editor text is passed to the Anteprima window's browser, and every key press
''' recolours the known tags. On load the form shows introductory help and reads a version number
''' from a remote text file; if it is higher than the built-in one, a download button appears. A
''' form wizard built from chained InputBox prompts keeps its answers in class fields and writes
''' form, textarea, button and radio markup, while Open and Save move the editor text to and from
''' .html files.
''' </summary>
Public Class Form1

    Dim provola As String
    ''' <summary>
    ''' Appends an empty paragraph pair to the editor and replaces the help panel with the
    ''' explanation of headings and paragraphs. Like the other insert helpers, it adds text at the
    ''' end of the document rather than at the caret, because it concatenates onto Text.
    ''' </summary>
    Sub inseriscitesto()
        ' Assigning Text rewrites the whole control, so colours set earlier by coloraistruzioni
        ' are lost until the next key press. Each assignment also raises TextChanged, which
        ' refreshes the preview.
        RichTextBox1.Text &= "<p></p>" & vbCrLf
        ' Plain assignment, not &=, so the help panel shows only the newest explanation.
        RichTextBox2.Text = "In html un testo può essere scritto in vari modi" & vbCrLf
        RichTextBox2.Text &= "<h1>per scrivere un titolo grande" & vbCrLf
        RichTextBox2.Text &= "da <h2> a <h6> un titolo sempre più in piccolo" & vbCrLf
        RichTextBox2.Text &= "si usa il tag <p> per scrivere dei paragrafi" & vbCrLf
        RichTextBox2.Text &= "Clicca sul pulsante qui sotto per consultare una guida di base al linguaggio html" & vbCrLf
    End Sub

    Private Sub TestoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TestoToolStripMenuItem.Click
        inseriscitesto()


    End Sub

    Private Sub EasyHtmlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EasyHtmlToolStripMenuItem.Click
        ' Form2 is opened through its default instance and this window is only hidden, so the
        ' process and this form's state stay alive.
        Form2.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Runs once from Load. It writes the introductory help in red and then performs a blocking
    ''' update check on the UI thread, so the window does not respond until the request finishes or
    ''' fails.
    ''' </summary>
    Sub inizio(ByVal contatore As Object)
        RichTextBox1.Focus()
        RichTextBox2.Text = "Primi passi con il linguaggio Html" & vbCrLf
        RichTextBox2.Text &= "Una pagina html si compone dei seguenti marcatori" & vbCrLf &
            "<html>" & vbCrLf & _
"<head>" & vbCrLf & _
"<title>scrivi il titolo della pagina web</title>" & vbCrLf & _
    "</head>" & vbCrLf & _
"<body>" & vbCrLf & _
"qui inserisci tutti gli oggetti html" & vbCrLf & _
"</body>" & vbCrLf & _
"</html>" & _
 vbCrLf
        ' SelectAll followed by SelectionColor turns everything written so far in the help panel
        ' red.
        RichTextBox2.SelectAll()
        RichTextBox2.SelectionColor = Color.Red
        RichTextBox2.AppendText("Clicca sul pulsante qui sotto per consultare una guida di base al linguaggio html" + vbCrLf)

        ' The message box stops execution until it is dismissed, so the request starts only
        ' afterwards.
        MsgBox("Ora il programma cercherà gli aggiornamenti per questo programma. Attendete qualche istante e non cliccate nulla")


        ' IsAvailable only reports that some network connection is up; it does not test whether
        ' the server answers. GetResponse can still throw, and so can a reply that is no number.
        If My.Computer.Network.IsAvailable = True Then


            Dim MyWebReq As System.Net.HttpWebRequest
            Dim MyWebRes As System.Net.HttpWebResponse = Nothing

            MyWebReq = System.Net.WebRequest.Create("http://sitosviluppatore.example/aggiornamento.txt")
            Try
                MyWebRes = MyWebReq.GetResponse
                Dim MyReader As New IO.StreamReader(MyWebRes.GetResponseStream)
                ' Built-in version number. The first line of the server reply is converted to
                ' Integer and compared with it. For example, a reply of 2 is greater than 1, so
                ' the update message appears; a reply of 1 or 0 gives "no update".
                Dim verattuale As Integer = 1
                Dim verricevuta As Integer
                verricevuta = MyReader.ReadLine
                If verricevuta > verattuale Then
                    MsgBox("E' disponibile un nuovo aggiornamento")
                    ' The download button stays hidden unless a higher version is found;
                    ' Button3_Click opens the package address.
                    Button3.Visible = True

                Else
                    MsgBox("Nessun aggiornamento")
                End If
            Catch ex As Exception
                MsgBox("Impossibile verificare gli aggiornamenti. Riprova al prossimo avvio del programma")
            Finally
                ' Closing the response closes its stream and frees the connection.
                If MyWebRes IsNot Nothing Then MyWebRes.Close()
            End Try


        End If


        ' Checked separately rather than as an Else, so this message is shown only when no network
        ' connection is reported.
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("Non sei attualmente connesso a internet. Gli aggiornamenti verranno effettuati al prossimo avvio del programma non appena la connessione sarà disponibile")
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The argument is not used by inizio.
        inizio(0)

    End Sub

    Sub inseriscilink()
        ' The spaces after href leave a visible gap where the user types the target address.
        RichTextBox1.Text &= "<a href=             ></a>" + vbCrLf
        RichTextBox2.Text = "Per inserire un link è necessario il tag a" + vbCrLf
        RichTextBox2.Text &= "é necessario l'attributo href per specifare la pagina web che si dovrà aprire al click sul link." + vbCrLf

    End Sub

    Private Sub LinkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LinkToolStripMenuItem.Click
        inseriscilink()

    End Sub

    ''' <summary>
    ''' Appends an empty style block for the CSS rules and shows, in the help panel, an example rule
    ''' with an id selector and the matching div element.
    ''' </summary>
    Sub div()


        RichTextBox1.Text &= "<style type='text/css'>" + vbCrLf
        RichTextBox1.Text &= "</style>" + vbCrLf
        RichTextBox2.Text = "Spiegazione div" + vbCrLf
        RichTextBox2.Text &= "Si formattano le caratterische degli Apdiv nell'head" + vbCrLf
        RichTextBox2.Text &= "Esempio" + vbCrLf
        RichTextBox2.Text &= "#nome_div{" + vbCrLf
        RichTextBox2.Text &= "top:20px;" + vbCrLf
        RichTextBox2.Text &= "left:20px;" + vbCrLf
        RichTextBox2.Text &= "width:300px;" + vbCrLf
        RichTextBox2.Text &= "heigth:300px;" + vbCrLf
        RichTextBox2.Text &= "}" + vbCrLf
        RichTextBox2.Text &= "Si richiama nel body con il seguente codice" + vbCrLf
        RichTextBox2.Text &= "<div id='nome_div'>" + vbCrLf
        RichTextBox2.Text &= "codice html o css o php" + vbCrLf
        RichTextBox2.Text &= "</div>" + vbCrLf
        RichTextBox2.SelectAll()
        RichTextBox2.SelectionColor = Color.Red
        RichTextBox2.AppendText("Clicca sul pulsante qui sotto per consultare una guida di base al linguaggio html" + vbCrLf)




    End Sub

    Private Sub DivToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DivToolStripMenuItem.Click
        div()

    End Sub


    Sub elencopuntato()
        ' Together these appends produce one list with one empty item: "<ul>", then "<li></li>" on
        ' the same line because no line break follows "<li>", then "</ul>".
        RichTextBox1.Text &= "<ul>" + vbCrLf
        RichTextBox1.Text &= "<li>"
        RichTextBox1.Text &= "</li>" + vbCrLf
        RichTextBox1.Text &= "</ul>" + vbCrLf
        RichTextBox2.Text = "Per scrivere un elenco puntato è necessario il tag ul che racchiude tutti i tag li, uno per ogni elemento dell'elenco" + vbCrLf
        RichTextBox2.Text &= "Clicca sul pulsante qui sotto per consultare una guida di base al linguaggio html" + vbCrLf


    End Sub

    Private Sub ElencoPuntatoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ElencoPuntatoToolStripMenuItem.Click
        elencopuntato()


    End Sub

    Sub elenconumerato()
        ' Same layout as elencopuntato, with ol instead of ul.
        RichTextBox1.Text &= "<ol>" + vbCrLf
        RichTextBox1.Text &= "<li>"
        RichTextBox1.Text &= "</li>" + vbCrLf
        RichTextBox1.Text &= "</ol>" + vbCrLf
        RichTextBox2.Text = "Per scrivere un elenco numerato è necessario il tag ol che racchiude tutti i tag li, uno per ogni elemento della lista" + vbCrLf
        RichTextBox2.Text &= "Clicca sul pulsante qui sotto per consultare una guida di base al linguaggio html" + vbCrLf

    End Sub

    Private Sub ElencoNumeratoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ElencoNumeratoToolStripMenuItem.Click
        elenconumerato()

    End Sub

    Private Sub ApriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApriToolStripMenuItem.Click
        apri()

    End Sub

    ''' <summary>
    ''' Loads an .html file into the editor and replaces all current text. This raises TextChanged,
    ''' so the preview shows the loaded page.
    ''' </summary>
    Sub apri()
        Dim stringa = ""
        ' Clearing FileName first makes an empty name after ShowDialog mean that the dialog was
        ' cancelled. Because of this, the dialog result itself does not need to be checked.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Documento html|*.html"
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName <> "" Then
            Dim filel As New IO.StreamReader(OpenFileDialog1.FileName)


            stringa = filel.ReadToEnd
            filel.Close()
            RichTextBox1.Text = stringa
        End If

    End Sub

    Private Sub GuidaAlSoftwareToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GuidaAlSoftwareToolStripMenuItem.Click
        ' Process.Start with an address hands it to the shell, which opens it in the default
        ' browser.
        System.Diagnostics.Process.Start("http://sitosviluppatore.example/guidaeasyhtmlbeta1.pdf")
    End Sub

    Sub inseriscitabella()
        RichTextBox1.Text &= "<table>" + vbCrLf
        RichTextBox1.Text &= "</table>" + vbCrLf
        RichTextBox2.Text = "Spiegazione Tabelle" + vbCrLf
        RichTextBox2.Text &= "Una tabella in html si costruisce con il marcatore <table> e </table>" + vbCrLf
        RichTextBox2.Text &= "Per creare una nuova riga si usa il marcatore <tr>" + vbCrLf
        RichTextBox2.Text &= "Per creare una nuova cella si usa il marcatore <td>" + vbCrLf
        RichTextBox2.SelectAll()
        RichTextBox2.SelectionColor = Color.Red
        RichTextBox2.AppendText("Clicca sul pulsante qui sotto per consultare una guida di base al linguaggio html" + vbCrLf)


    End Sub

    Private Sub TabellaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TabellaToolStripMenuItem.Click
        inseriscitabella()

    End Sub

    ''' <summary>
    ''' Besides appending a basic img tag, shows TabControl1 so that the user can build a fuller tag
    ''' with Button5, which hides the panel again.
    ''' </summary>
    Sub inserisciimmagine()
        RichTextBox1.Text &= "<img src='inserisci il percorso della tua immagine' />" + vbCrLf
        RichTextBox2.Text = "Spiegazione Immagine" + vbCrLf
        RichTextBox2.Text &= "Un'immagine in html si inserisce con il marcatore <img>" + vbCrLf
        RichTextBox2.Text &= "Il percorso dell'immagine lo mettiamo tramite tramite 'src'" + vbCrLf
        RichTextBox2.Text &= "Per modificare le dimensioni di un'immagine utilizziamo gli attributi" + vbCrLf
        RichTextBox2.Text &= "'width'(larghezza in italiano), 'heigth'(altezza in italiano)" + vbCrLf
        ' "Spiegazione Immagine" is exactly 20 characters, so only the title is coloured red.
        RichTextBox2.Select(0, 20)
        RichTextBox2.SelectionColor = Color.Red
        TabControl1.Show()
        ' The tab captions are set here each time the panel is shown.
        TabPage1.Text = "Indirizzo"
        TabPage2.Text = "Dimensioni e allineamento"
        RichTextBox2.AppendText("Clicca sul pulsante qui sotto per consultare una guida di base al linguaggio html" + vbCrLf)


    End Sub

    Private Sub ImmagineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImmagineToolStripMenuItem.Click
        inserisciimmagine()


    End Sub

    Sub inseriscivideo()
        ' Appends an embed element with a placeholder source and explains its attributes in the
        ' help panel.
        RichTextBox1.Text &= "<embed src='inserisci il percorso del tuo video' />" + vbCrLf
        RichTextBox2.Text = "Spiegazione video" + vbCrLf
        RichTextBox2.Text &= "Per incorporare un video in una pagina html si usa il marcatore <embed>" + vbCrLf
        RichTextBox2.Text &= "Il percorso dell'immagine lo mettiamo tramite tramite 'src'" + vbCrLf
        RichTextBox2.Text &= "Per modificare le dimensioni del video utilizziamo gli attributi" + vbCrLf
        RichTextBox2.Text &= "'width'(larghezza in italiano), 'heigth'(altezza in italiano)" + vbCrLf
        RichTextBox2.Select(0, 20)
        RichTextBox2.SelectionColor = Color.Red
        RichTextBox2.AppendText("Clicca sul pulsante qui sotto per consultare una guida di base al linguaggio html" + vbCrLf)

    End Sub

    Private Sub VideoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VideoToolStripMenuItem.Click
        inseriscivideo()

    End Sub

    ''' <summary>
    ''' End terminates the process at once, without raising the forms' closing events and without
    ''' asking to save.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        End

    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If My.Computer.Network.IsAvailable = True Then
            MsgBox("Scarica la cartella, decomprimila ed esegui il file setup.exe")
            System.Diagnostics.Process.Start("http://www.sitosviluppatore.example/easy__9_.zip")

        End If


        If My.Computer.Network.IsAvailable = False Then
            MsgBox("La Connessione a internet non è disponibile. Impossibile scaricare il file")
        End If
    End Sub


    Private Sub EsciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EsciToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' Colours tag text red in the editor. x runs over every 1-based position. Mid takes the next
    ''' few characters there, and a match selects them at the 0-based index x - 1. Only the first
    ''' matching ElseIf applies at each position. For "&lt;li&gt;&lt;/li&gt;", position 1 matches
    ''' "&lt;li&gt;" (4 characters) and position 5 matches "&lt;/li&gt;" (5 characters).
    ''' </summary>
    Sub coloraistruzioni()
        Dim y As Integer = -1
        ' The user's caret and selection are saved before the loop moves the selection around, and
        ' they are restored at the end.
        Dim cursore As Integer = RichTextBox1.SelectionStart
        Dim lunghezza As Integer = RichTextBox1.SelectionLength
        For x As Integer = 1 To RichTextBox1.Text.Length
            ' Near the end of the text, Mid returns fewer characters than asked for, so a partial
            ' tag simply fails to match and no index goes out of range.
            If Mid(RichTextBox1.Text, x, 6) = "<html>" Then

                RichTextBox1.Select(x - 1, 6)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 6) = "<head>" Then
                RichTextBox1.Select(x - 1, 6)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 6) = "<head>" Then
                RichTextBox1.Select(x - 1, 6)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 7) = "<title>" Then
                RichTextBox1.Select(x - 1, 7)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 8) = "</title>" Then
                RichTextBox1.Select(x - 1, 8)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 7) = "</head>" Then
                RichTextBox1.Select(x - 1, 7)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 7) = "</html>" Then
                RichTextBox1.Select(x - 1, 7)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 6) = "<body>" Then
                RichTextBox1.Select(x - 1, 6)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 7) = "</body>" Then
                RichTextBox1.Select(x - 1, 7)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 4) = "<img" Then
                RichTextBox1.Select(x - 1, 4)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 2) = "<p" Then
                RichTextBox1.Select(x - 1, 2)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 2) = "<a" Then
                RichTextBox1.Select(x - 1, 2)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 3) = "<ul" Then
                RichTextBox1.Select(x - 1, 3)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 3) = "<ol" Then
                RichTextBox1.Select(x - 1, 3)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 4) = "<li>" Then
                RichTextBox1.Select(x - 1, 4)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 6) = "<table" Then
                RichTextBox1.Select(x - 1, 6)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 4) = "<tr>" Then
                RichTextBox1.Select(x - 1, 4)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 4) = "<td>" Then
                RichTextBox1.Select(x - 1, 4)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 5) = "</tr>" Then
                RichTextBox1.Select(x - 1, 5)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 5) = "</td>" Then
                RichTextBox1.Select(x - 1, 5)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 8) = "</table>" Then
                RichTextBox1.Select(x - 1, 8)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 5) = "</li>" Then
                RichTextBox1.Select(x - 1, 5)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 5) = "</ol>" Then
                RichTextBox1.Select(x - 1, 5)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 5) = "</ul>" Then
                RichTextBox1.Select(x - 1, 5)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 4) = "</a>" Then
                RichTextBox1.Select(x - 1, 4)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 4) = "</p>" Then
                RichTextBox1.Select(x - 1, 4)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 2) = "/>" Then
                RichTextBox1.Select(x - 1, 2)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 6) = "<embed" Then
                RichTextBox1.Select(x - 1, 6)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 4) = "<div" Then
                RichTextBox1.Select(x - 1, 4)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 6) = "</div>" Then
                RichTextBox1.Select(x - 1, 6)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 6) = "<style" Then
                RichTextBox1.Select(x - 1, 6)
                RichTextBox1.SelectionColor = Color.Red

            ElseIf Mid(RichTextBox1.Text, x, 8) = "</style>" Then
                RichTextBox1.Select(x - 1, 8)
                RichTextBox1.SelectionColor = Color.Red
            End If

        Next

        ' Selecting again what the user had selected puts the caret back and makes the next typed
        ' characters blue.
        RichTextBox1.Select(cursore, lunghezza)
        RichTextBox1.SelectionColor = Color.Blue
    End Sub

    Private Sub RichTextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles RichTextBox1.KeyDown
        ' KeyDown fires before the pressed key's character reaches the text, so the newest
        ' character is coloured only on the next key press. The whole text is scanned on every
        ' key.
        coloraistruzioni()


    End Sub

    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged
        ' Anteprima refers to that form's default instance, so its browser document is updated on
        ' every change even while the window is not shown.
        Anteprima.WebBrowser1.DocumentText = RichTextBox1.Text
    End Sub

    Private Sub AnteprimaImmediataToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnteprimaImmediataToolStripMenuItem.Click
        MsgBox("Sto per aprire la finestra Anteprima, dove puoi vedere in diretta il risultato del tuo codice. Non chiuderla")

        ' The message asks the user not to close the preview window.
        Anteprima.Show()


    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        System.Diagnostics.Process.Start("http://www.sitosviluppatore.example/easyhtmlvb.php")
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        MsgBox("Sto per aprire la finestra Anteprima, dove puoi vedere in diretta il risultato del tuo codice. Non chiuderla")

        Anteprima.Show()

    End Sub

    Private Sub NuovoProgettoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NuovoProgettoToolStripMenuItem.Click
        ' Clears the editor without asking to save; Button1 does the same.
        RichTextBox1.Text = ""
    End Sub

    Private Sub CopiaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopiaToolStripMenuItem.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub IncollaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IncollaToolStripMenuItem.Click
        ' Unlike the insert helpers, Paste inserts at the caret or replaces the selection.
        RichTextBox1.Paste()
    End Sub

    Private Sub TagliaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TagliaToolStripMenuItem.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub AnnullaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnnullaToolStripMenuItem.Click
        RichTextBox1.Undo()
    End Sub

    Private Sub RipristinaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RipristinaToolStripMenuItem.Click
        RichTextBox1.Redo()
    End Sub

    Private Sub SelezionaTuttoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelezionaTuttoToolStripMenuItem.Click
        RichTextBox1.SelectAll()
    End Sub

    Private Sub DataEOraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DataEOraToolStripMenuItem.Click
        ' Appends the current date and time at the end of the text, in their default string form
        ' and without a line break.
        RichTextBox1.Text &= Now

    End Sub

    ''' <summary>
    ''' Builds an img tag from the image panel: TextBox1 supplies src and TextBox4 supplies alt. For
    ''' example, "foto.jpg" and "gatto" with RadioButton2 checked and sizes 200 and 100 give
    ''' "&lt;img src='foto.jpg' alt='gatto' width='200' height='100' /&gt;". The values are inserted
    ''' exactly as typed.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        RichTextBox1.Text &= "<img src='" + TextBox1.Text + "' alt='" + TextBox4.Text + "'"
        ' With neither size chosen, the image keeps its original size.
        If RadioButton2.Checked = False Then
            RichTextBox1.Text &= " />" + vbCrLf
        Else
            RichTextBox1.Text &= " width='" + TextBox5.Text + "' height='" + TextBox6.Text + "' />" + vbCrLf


        End If
        TabControl1.Hide()


    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        ' Choosing custom size shows the width and height boxes and their labels, which Button5
        ' reads only in this mode.
        TextBox5.Visible = True
        TextBox6.Visible = True
        Label8.Visible = True
        Label9.Visible = True
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' Choosing the original size hides the size fields again.
        TextBox5.Visible = False
        TextBox6.Visible = False
        Label8.Visible = False
        Label9.Visible = False

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If My.Computer.Network.IsAvailable = True Then
            System.Diagnostics.Process.Start("http://www.sitosviluppatore.example/Risorse/guidahtml.pdf")
        Else
            MsgBox("Non sei connesso a internet. Riprova quando sarai connesso alla rete")
        End If
    End Sub

    ''' <summary>
    ''' Writes the editor's plain text, without colours, to the chosen file. StreamWriter replaces
    ''' any existing file with that name. An empty FileName after the dialog means it was cancelled,
    ''' and nothing is written.
    ''' </summary>
    Sub salva()
        Dim salv As New SaveFileDialog()
        salv.FileName = ""
        salv.Filter = "Documento html|*.html"
        salv.ShowDialog()
        If salv.FileName <> "" Then

            Dim fileneww As New IO.StreamWriter(salv.FileName)
            fileneww.Write(RichTextBox1.Text)
            fileneww.Close()
        End If
    End Sub

    Private Sub SalvaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalvaToolStripMenuItem.Click
        salva()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        RichTextBox1.Text = ""

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        apri()


    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        salva()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        inseriscitesto()

        ' Returns focus to the editor so the user can keep typing there; the other insert buttons
        ' do not do this.
        RichTextBox1.Focus()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        inseriscivideo()

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        inseriscilink()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        elencopuntato()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        elenconumerato()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        inseriscitabella()
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        inserisciimmagine()
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        div()


    End Sub

    ''' <summary>
    ''' Class fields that carry the form wizard's answers between form and inseriscietichetta.
    ''' inseriscietichetta reads input5, so input5 must be set before each call.
    ''' </summary>
    Dim x = 0
    Dim input As String
    Dim input2 As String
    Dim input3 As String
    Dim input4 As String
    Dim input5 As String
    Dim input6 As String
    Dim input7 As String
    Dim input8 As String
    Dim input9 As String
    Dim input10 As String
    Dim input11 As String
    Dim input12 As String
    Dim input13 As String
    Dim input14 As String
    Dim input15 As String
    Dim input16 As String
    Dim input17 As String
    Dim input18 As String
    Dim input19 As String
    Dim input20 As String
    Dim input21 As String
    Dim input23 As String
    Dim input24 As String
    Dim input25 As String
    Dim input26 As String
    Dim input27 As String
    Dim input28 As String
    Dim input29 As String
    Dim input30 As String
    Dim input31 As String
    Dim input32 As String
    Dim input33 As String
    Dim input34 As String


    ''' <summary>
    ''' Wizard that writes an HTML form step by step. Each question compares the answer with exactly
    ''' "SI" or "NO". Case matters, and Cancel gives an empty string, so any other answer runs
    ''' neither branch.
    ''' </summary>
    Sub form()
        Dim elementitot2 As Integer = 4
        Dim elementi As Integer = 0

        input = InputBox("Scrivi l'action")
        input2 = InputBox("Scrivi il metod")
        input3 = InputBox("Dimmi il name")
        ' For example, the answers "invia.php", "post" and "modulo" produce "<form
        ' action='invia.php' method='post' name='modulo' >".
        RichTextBox1.Text &= "<form action='" & input & "' method='" & input2 & "' name='" & input3 & "' >" & vbCrLf
        ' An answer of NO closes the form at once. An answer that is neither NO nor SI ends the
        ' method with the form tag left open.
        input4 = InputBox("Vuoi inserire qualche tag? scrivi SI O NO")
        If input4 = "NO" Then
            acapochiudiform()

            Exit Sub
        End If

        If input4 = "SI" Then

            'INIZIA FORM
            input5 = InputBox("Vuoi una casella di testo?")
            ' input5 holds the answer to the text box question; inseriscietichetta writes the
            ' labelled input only when it is "SI".
            inseriscietichetta()

            input8 = InputBox("Ne vuoi inserire un'altra?")
            If input8 = "SI" Then
                ' Copying the answer into input5 lets the same helper decide whether to write the
                ' second text box.
                input5 = input8
                inseriscietichetta()
                elementi += 1
            ElseIf input8 = "NO" And elementitot2 <> 4 Then
                acapochiudiform()

                Exit Sub
            End If

            input9 = InputBox("Vuoi un'area di testo?")
            If input9 = "SI" Then
                input10 = InputBox("Dimmi il suo nome")
                input11 = InputBox("Dimmi il numero di righe")
                input12 = InputBox("Dimmi il numero di colonne")

                ' The textarea is written with four empty lines between its opening and closing
                ' tags.
                RichTextBox1.Text &= "<textarea name='" + input10 + "' rows='" + input11 + "' cols='" + input12 + "' >" + vbCrLf
                RichTextBox1.Text &= vbCrLf
                RichTextBox1.Text &= vbCrLf
                RichTextBox1.Text &= vbCrLf
                RichTextBox1.Text &= vbCrLf

                RichTextBox1.Text &= "</textarea><br />" + vbCrLf

                elementi += 1

            ElseIf input9 = "NO" And elementitot2 <> 4 Then
                acapochiudiform()

                Exit Sub

            End If


            input13 = InputBox("Vuoi un button necessario per inviare i dati?")
            If input13 = "SI" Then
                input14 = InputBox("type: scrivi submit o button")
                input15 = InputBox("scrivi il nome")
                input16 = InputBox("testo del bottone")

                RichTextBox1.Text &= "<input type='" + input14 + "' name='" + input15 + "' value='" + input16 + "' /><br />" + vbCrLf

                elementi += 1

            ElseIf input13 = "NO" And elementitot2 <> 4 Then
                acapochiudiform()

                Exit Sub

            End If

            input16 = InputBox("Vuoi dei radio")
            If input16 = "SI" Then

                input17 = InputBox("Quanti ne vuoi creare?")

                input18 = InputBox("Scrivi il nome del gruppo")
                Dim etichette(20) As String
                Dim etichetta As String
                Dim elemento As Integer = 1
                Dim indice As Integer = 0
                indice = elemento
                ' Val turns the typed count into a number, and text that is not a number gives 0,
                ' so the loop does not run. With 3, the loop asks for three labels and writes
                ' radios with the values 1, 2 and 3. For example, label "Rosso" in group "colore"
                ' gives "<label>Rosso<input type='radio' name='colore' value='1' /></label><br
                ' />".
                For elemento = 1 To Val(input17)
                    etichetta = InputBox("Scrivi l'etichetta dell'elento numero " & elemento.ToString)
                    etichette(indice) = etichetta
                    RichTextBox1.Text &= "<label>" + etichette(indice) + "<input type='radio' name='" + input18 + "' value='" + elemento.ToString() + "' /></label><br />" + vbCrLf

                Next

                elementi += 1

                ' After the radios, the form is closed with four blank lines and </form>.
                acapochiudiform()
            ElseIf input16 = "NO" Then
                acapochiudiform()

                Exit Sub
            End If

            input19 = InputBox("Vuoi dei checkbox?")
            If input19 = "SI" Then
                input20 = InputBox("Quanti ne vuoi creare?")
                Dim allelementi(20) As String
                Dim allelemento As String
                Dim eleme As Integer = 1
                Dim elem As Integer = 0
                elem = eleme
                For eleme = 1 To Val(input20)
                    allelemento = InputBox("Scrivi il nome dell'elemento numero " & eleme.ToString)
                    allelementi(elem) = allelemento

                Next



            End If


        End If

    End Sub
    ''' <summary>
    ''' Ends a wizard form. Each of the five appends rewrites the editor text and so refreshes the
    ''' preview separately.
    ''' </summary>
    Sub acapochiudiform()
        RichTextBox1.Text &= vbCrLf
        RichTextBox1.Text &= vbCrLf
        RichTextBox1.Text &= vbCrLf
        RichTextBox1.Text &= vbCrLf
        RichTextBox1.Text &= "</form>" + vbCrLf
    End Sub

    ''' <summary>
    ''' Writes one text input wrapped in its label, but only when input5 is "SI". For example, the
    ''' name "email" and the label "Email" give "&lt;label for='email'&gt; Email&lt;input
    ''' type='text' name='email' /&gt;", then a line break and "&lt;/label&gt;&lt;br /&gt;".
    ''' </summary>
    Sub inseriscietichetta()
        If input5 = "SI" Then

            input6 = InputBox("Dimmi il suo nome")
            input7 = InputBox("Dimmi il nome della sua etichetta")
            RichTextBox1.Text &= "<label for='" & input6 & "'>"
            RichTextBox1.Text &= " " + input7
            RichTextBox1.Text &= "<input type='text' name='" & input6 & "' />" + vbCrLf
            RichTextBox1.Text &= "</label><br />" + vbCrLf
        End If
    End Sub


    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        form()

    End Sub

    ''' <summary>
    ''' Used by the single form-control menu items to point the user to the full form wizard
    ''' instead.
    ''' </summary>
    Sub notagsingolo()
        MsgBox("Per adesso non è possibile inserire un tag singolo. Prova la funzionalità unica di EasyHtml: crea un form intero qui sotto")

    End Sub
    Sub nondisponibile()
        MsgBox("Questo tag o questa funzionalità non è ancora disponibile. Attendi un'altra versione del programma e ritenta")

    End Sub


    Private Sub CasellaDiTestoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CasellaDiTestoToolStripMenuItem.Click
        notagsingolo()


    End Sub

    Private Sub AreaDiTestoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AreaDiTestoToolStripMenuItem.Click
        notagsingolo()


    End Sub

    Private Sub RadioButtonToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RadioButtonToolStripMenuItem.Click
        notagsingolo()



    End Sub

    ''' <summary>
    ''' The checkbox entry shows the general not-available message rather than the single-tag one.
    ''' </summary>
    Private Sub CheckboxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckboxToolStripMenuItem.Click
        nondisponibile()


    End Sub

    Private Sub ChiedimiTuttiITagToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiedimiTuttiITagToolStripMenuItem.Click
        ' Starts the same wizard as Button18.
        form()

    End Sub

    Private Sub RadioButtonToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles RadioButtonToolStripMenuItem1.Click
        notagsingolo()


    End Sub
End Class
