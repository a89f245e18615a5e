Public Class DemarrageTests

    <Fact>
    Public Sub LaPageDeDemarrageEstChargeeDansLEditeur()
        Global.MessageConsolusMaker.My.MyProject.Forms.Préférences = Nothing
        Directory.SetCurrentDirectory(DossierProgramme)
        Using Fenetre As New ConsolusMessageMaker()
            Fenetre.Show()
            Assert.StartsWith("Bienvenue dans Message Consolus Maker.", Fenetre.RichTextBox1.Text)
        End Using
    End Sub

End Class
