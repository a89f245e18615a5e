''' <summary>
''' Drives the Edition menu on RichTextBox1 in one chain whose steps depend on each other. Cutting
''' the first three letters leaves "sage" and puts "Mes" on the clipboard. Undo brings back
''' "Message" and redo returns to "sage". Pasting into the emptied box must then start with that
''' same "Mes".
''' </summary>
Public Class EditionTests

    <Fact>
    Public Sub LeMenuEditionAgitSurLEditeur()
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre()
            Fenetre.RichTextBox1.Text = "Message"

            Fenetre.SélectionnerTousToolStripMenuItem.PerformClick()
            Assert.Equal("Message", Fenetre.RichTextBox1.SelectedText)
            Fenetre.CopierToolStripMenuItem.PerformClick()
            Assert.Equal("Message", Clipboard.GetText())

            Fenetre.RichTextBox1.Select(0, 3)
            Fenetre.CouperToolStripMenuItem.PerformClick()
            Assert.Equal("sage", Fenetre.RichTextBox1.Text)
            Assert.Equal("Mes", Clipboard.GetText())
            Fenetre.AnnulerToolStripMenuItem.PerformClick()
            Assert.Equal("Message", Fenetre.RichTextBox1.Text)
            Fenetre.RestaurerToolStripMenuItem.PerformClick()
            Assert.Equal("sage", Fenetre.RichTextBox1.Text)

            Fenetre.SélectionnerTousToolStripMenuItem.PerformClick()
            Fenetre.SupprimerToolStripMenuItem.PerformClick()
            Assert.Equal("", Fenetre.RichTextBox1.Text)
            Fenetre.CollerToolStripMenuItem.PerformClick()
            Assert.StartsWith("Mes", Fenetre.RichTextBox1.Text)
        End Using
    End Sub

End Class
