''' <summary>
''' Switches to the program folder first, so the relative startup-page file is found there and its
''' welcome text is loaded.
''' </summary>
Public Class DemarrageTests

    <Fact>
    Public Sub LaPageDeDemarrageEstChargeeDansLEditeur()
        Directory.SetCurrentDirectory(DossierProgramme)
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre(MemeDossier:=True)
            Assert.StartsWith("Bienvenue dans Message Consolus Maker.", Fenetre.RichTextBox1.Text)
        End Using
    End Sub

End Class
