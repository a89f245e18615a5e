''' <summary>
''' Tests the file, quit, preferences and help commands. The save-then-open theory runs once for a
''' .txt name and once for a .rtf name. The saved file must start with the plain text or with an RTF
''' header. After reopening, the first letter is red only for .rtf, since the plain-text file keeps
''' no colour and comes back black. The open dialog is answered by typing the full path into its
''' editable combo box before clicking Open. Answering No to quit must leave the window visible. The
''' preferences test unchecks the startup box in the dialog and then reads it through
''' My.MyProject.Forms, so it expects the dialog shown to be that default instance.
''' </summary>
Public Class MenuPrincipalTests

    <Fact>
    Public Sub NouveauVideLEditeurEtOublieLeFichier()
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre()
            Fenetre.RichTextBox1.Text = "Message"
            Fenetre.FichierEnregistrement = Path.GetFullPath("message.txt")
            Fenetre.NouveauToolStripMenuItem.PerformClick()
            Assert.Equal("", Fenetre.RichTextBox1.Text)
            Assert.Equal("", Fenetre.FichierEnregistrement)
        End Using
    End Sub

    <Theory>
    <InlineData("message.txt", "Rouge" & vbLf)>
    <InlineData("message.rtf", "{\rtf")>
    Public Sub EnregistrerPuisOuvrirRendLeMessage(ByVal Nom As String, ByVal DebutDuFichier As String)
        Dim Fichier As String = Path.GetFullPath(Nom)
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre()
            Fenetre.RichTextBox1.Text = "Rouge" & vbLf
            Colorier(Fenetre, 0, 5, Fenetre.MenuCouleurTexteRougeClair)
            Fenetre.FichierEnregistrement = Fichier
            Fenetre.FichierEnregistrementExtention = Path.GetExtension(Nom)
            Fenetre.EnregistrerToolStripMenuItem.PerformClick()
            Assert.StartsWith(DebutDuFichier, File.ReadAllText(Fichier))

            Fenetre.NouveauToolStripMenuItem.PerformClick()
            RepondreAuMessage("Open", Sub(Dialogue) Dialogue.Controls.OfType(Of ComboBox)().First(Function(C) C.DropDownStyle = ComboBoxStyle.DropDown).Text = Fichier)
            Fenetre.OuvrirToolStripMenuItem.PerformClick()

            Assert.StartsWith("Rouge", Fenetre.RichTextBox1.Text)
            Assert.Equal(Fichier, Fenetre.FichierEnregistrement)
            Fenetre.RichTextBox1.Select(0, 1)
            Assert.Equal(If(Nom.EndsWith(".rtf"), Color.Red, Color.Black).ToArgb(), Fenetre.RichTextBox1.SelectionColor.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub QuitterDemandeConfirmationEtNonGardeLeProgramme()
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre()
            RepondreAuMessage("No")
            Fenetre.QuitterToolStripMenuItem.PerformClick()
            Assert.Equal("Avertissement" & vbLf & "      Vous êtes sur de vouloir quitter le programme ?", DernierMessage)
            Assert.True(Fenetre.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub PreferencesOuvreLeDialogueQueLeDemarrageLit()
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre()
            RepondreAuMessage("Valider", Sub(Dialogue) CType(Dialogue, Préférences).ChargerPageDémarrage.Checked = False)
            Fenetre.PréférencesToolStripMenuItem.PerformClick()
            Assert.StartsWith("Préférences", DernierMessage)
            Assert.False(Global.MessageConsolusMaker.My.MyProject.Forms.Préférences.ChargerPageDémarrage.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub AideEtAProposSAffichent()
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre()
            RepondreAuMessage("OK")
            Fenetre.AideToolStripMenuItem1.PerformClick()
            Assert.Contains("Valider copie son code", DernierMessage)

            RepondreAuMessage("OK")
            Fenetre.AProposToolStripMenuItem.PerformClick()
            Assert.Equal("A propos..." & vbLf & "Message Consolus Maker 2.00 Béta 1", DernierMessage)
        End Using
    End Sub

End Class
