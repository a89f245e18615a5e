''' <summary>
''' Tests that the colour menus act on the editor. Text and text-background colours apply to the
''' current selection: colouring characters 0 to 3 and then reading character 1 gives Lime. The
''' window background colour sets both RichTextBox1 and KryptonGroup1.
''' </summary>
Public Class CouleursTests

    <Fact>
    Public Sub LaCouleurDuTextePrendLaSelection()
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre()
            Fenetre.RichTextBox1.Text = "Message" & vbLf
            Colorier(Fenetre, 0, 3, Fenetre.MenuCouleurTexteVertClair)
            Fenetre.RichTextBox1.Select(1, 1)
            Assert.Equal(Color.Lime, Fenetre.RichTextBox1.SelectionColor)
        End Using
    End Sub

    <Fact>
    Public Sub LeFondDuTexteCyanFoncePrendLaSelection()
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre()
            Fenetre.RichTextBox1.Text = "Message" & vbLf
            Colorier(Fenetre, 0, 3, Fenetre.MenuCouleurFondTexteCyanFoncé)
            Assert.Equal(Color.DarkCyan, Fenetre.RichTextBox1.SelectionBackColor)
        End Using
    End Sub

    <Fact>
    Public Sub LaCouleurDeFondColoreLEditeurEtSonCadre()
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre()
            Fenetre.MenuCouleurFondRougeFoncé.PerformClick()
            Assert.Equal(Color.DarkRed, Fenetre.RichTextBox1.BackColor)
            Assert.Equal(Color.DarkRed, Fenetre.KryptonGroup1.BackColor)
        End Using
    End Sub

End Class
