''' <summary>
''' Checks the windows reached from the main form. Button10 announces and then shows the default
''' Anteprima instance, and the information path hides Form1 behind Form2 and then returns to the
''' very same Form1 instance.
''' </summary>
Public Class FinestreTests

    <Fact>
    Public Sub AnteprimaMostraLaFinestra()
        Using risposte As New Risposte()
            Dim principale As Form1 = Avvia("1")
            principale.Button10.PerformClick()
            Assert.Equal("Sto per aprire la finestra Anteprima, dove puoi vedere in diretta il risultato del tuo codice. Non chiuderla", risposte.Dette.Last())
            Assert.True(Global.EasyHtml.My.MyProject.Forms.Anteprima.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub InformazioniERitornoAllaHome()
        Using risposte As New Risposte()
            Dim principale As Form1 = Avvia("1")
            ' Button4 first puts "<p></p>" into the editor, so the final check shows that going
            ' back home keeps this form and its text instead of a new, empty one.
            principale.Button4.PerformClick()
            principale.EasyHtmlToolStripMenuItem.PerformClick()
            Dim informazioni As Form2 = Global.EasyHtml.My.MyProject.Forms.Form2
            Assert.True(informazioni.Visible)
            Assert.False(principale.Visible)
            informazioni.Button1.PerformClick()
            Assert.False(informazioni.Visible)
            Assert.Same(principale, Global.EasyHtml.My.MyProject.Forms.Form1)
            Assert.True(principale.Visible)
            Assert.Equal("<p></p>" & vbCrLf, principale.RichTextBox1.Text)
        End Using
    End Sub
End Class
