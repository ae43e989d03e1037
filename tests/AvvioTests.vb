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

    <Fact>
    Public Sub StessaVersioneNessunAggiornamento()
        Using risposte As New Risposte()
            Dim principale As Form1 = Avvia("1")
            Assert.Equal("Nessun aggiornamento", risposte.Dette.Last())
            Assert.False(principale.Button3.Visible)
        End Using
    End Sub
End Class
