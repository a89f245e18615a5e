''' <summary>
''' Tests that Paramètres.Prm is saved and read back. Sauver places the first window at (100, 80)
''' with a size of 700 x 560, saves the settings and disposes the window. The second window is
''' created in the same folder and reads the file when it loads. The first test also copies the
''' startup page into that folder, so an empty editor shows that the unchecked option was applied,
''' not that the file was missing. The colour names must come back as Black, Yellow and DarkBlue.
''' The second test leaves both memory boxes unchecked, so the new window must keep the first
''' window's original place and size.
''' </summary>
Public Class ParametresTests

    Private Function Preferences() As Préférences
        Return Global.MessageConsolusMaker.My.MyProject.Forms.Préférences
    End Function

    ''' <summary>Sauve les paramètres d'une fenêtre placée en (100, 80), de 700 x 560.</summary>
    Private Sub Sauver(ByVal Fenetre As ConsolusMessageMaker)
        Fenetre.Location = New Point(100, 80)
        Fenetre.Size = New Size(700, 560)
        Fenetre.SauverParamètres()
        Fenetre.Dispose()
    End Sub

    <Fact>
    Public Sub LesOptionsSauveesSAppliquentAuDemarrageSuivant()
        Dim Premiere As ConsolusMessageMaker = NouvelleFenetre()
        With Preferences()
            .ChargerPageDémarrage.Checked = False
            .MémoriserPositionFenêtre.Checked = True
            .MémoriserTailleFenêtre.Checked = True
            .CouleurFondEditeur.Text = "Noir"
            .CouleurTexteEditeur.Text = "Jaune Clair"
            .CouleurFondTexteEditeur.Text = "Bleu Foncé"
        End With
        Sauver(Premiere)
        File.Copy(Path.Combine(DossierProgramme, "Page de démarrage.rtf"), "Page de démarrage.rtf")

        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre(MemeDossier:=True)
            With Preferences()
                Assert.False(.ChargerPageDémarrage.Checked)
                Assert.True(.MémoriserPositionFenêtre.Checked)
                Assert.True(.MémoriserTailleFenêtre.Checked)
                Assert.Equal("Bleu Foncé", .CouleurFondTexteEditeur.Text)
            End With
            Assert.Equal("", Fenetre.RichTextBox1.Text)
            Assert.Equal(New Point(100, 80), Fenetre.Location)
            Assert.Equal(New Size(700, 560), Fenetre.Size)
            Assert.Equal(Color.Black, Fenetre.RichTextBox1.BackColor)
            Assert.Equal(Color.Black, Fenetre.KryptonGroup1.BackColor)
            Assert.Equal(Color.Yellow, Fenetre.RichTextBox1.SelectionColor)
            Assert.Equal(Color.DarkBlue, Fenetre.RichTextBox1.SelectionBackColor)
        End Using
    End Sub

    <Fact>
    Public Sub LaPositionEtLaTailleNeReviennentPasSansLeursCases()
        Dim Premiere As ConsolusMessageMaker = NouvelleFenetre()
        Dim Position As Point = Premiere.Location
        Dim Taille As Size = Premiere.Size
        Sauver(Premiere)

        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre(MemeDossier:=True)
            Assert.Equal(Position, Fenetre.Location)
            Assert.Equal(Taille, Fenetre.Size)
        End Using
    End Sub

End Class
