''' <summary>
''' Checks the update check that runs when the main window opens. Avvia writes the given text into
''' aggiornamento.txt, which the local server returns for the program's request, and Risposte
''' records each message box. A served "2" must bring the update offer, show Button3 and load the
''' first lesson into RichTextBox2, while "1" or unreadable text leaves Button3 hidden and ends on
''' the matching message.
''' </summary>
Public Class AvvioTests

    <Fact>
    Public Sub VersioneMaggioreOffreAggiornamento()
        Using risposte As New Risposte()
            Dim principale As Form1 = Avvia("2")
            Assert.Equal({"Ora il programma cercherà gli aggiornamenti per questo programma. Attendete qualche istante e non cliccate nulla",
                          "E' disponibile un nuovo aggiornamento"}, risposte.Dette)
            Assert.True(principale.Button3.Visible)
            Assert.StartsWith("Primi passi con il linguaggio Html", principale.RichTextBox2.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("1", "Nessun aggiornamento")>
    <InlineData("prossima", "Impossibile verificare gli aggiornamenti. Riprova al prossimo avvio del programma")>
    Public Sub StessaVersioneOCattivaRispostaNessunAggiornamento(ByVal versione As String, ByVal messaggio As String)
        Using risposte As New Risposte()
            Dim principale As Form1 = Avvia(versione)
            Assert.Equal(messaggio, risposte.Dette.Last())
            Assert.True(principale.Visible)
            Assert.False(principale.Button3.Visible)
        End Using
    End Sub
End Class
