''' <summary>
''' Tests the preview and validate commands by colouring spans of RichTextBox1 through the colour
''' menus, clicking a button and comparing the console output, the generated Code text and the
''' clipboard. SortieConsole swaps Console.Out for a StringWriter around the click and restores it
''' in Finally, so a failing click cannot leave later tests writing into it. The expected code sets
''' the window background before Console.Clear. Each colour run then gives ForegroundColor,
''' BackgroundColor and a Console.Write, with quotes doubled and line feeds written as &amp; vbLf
''' &amp;. FermerPendantUnPassageLArrete queues the close-menu click with BeginInvoke, so it runs
''' only while the preview processes messages, and it expects nothing to be written.
''' </summary>
Public Class ApercusTests

    ''' <summary>Clique le bouton ou le menu donné et rend ce qu'il a écrit dans la console.</summary>
    Private Function SortieConsole(ByVal Clic As Action) As String
        Dim Avant As TextWriter = Console.Out
        Dim Sortie As New StringWriter()
        Console.SetOut(Sortie)
        Try
            Clic()
        Finally
            Console.SetOut(Avant)
        End Try
        Return Sortie.ToString()
    End Function

    <Fact>
    Public Sub AperçusEcritLesSegmentsDansLaConsoleEnLeursCouleurs()
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre()
            Fenetre.RichTextBox1.Text = "Rouge Bleu" & vbLf
            Colorier(Fenetre, 0, 6, Fenetre.MenuCouleurTexteRougeClair)
            Colorier(Fenetre, 6, 5, Fenetre.MenuCouleurTexteBleuClair)

            Assert.Equal("Rouge Bleu" & vbLf, SortieConsole(AddressOf Fenetre.BoutonAperçus.PerformClick))
            Assert.Contains("Console.ForegroundColor = ConsoleColor.Red" & vbCrLf & "Console.BackgroundColor = ConsoleColor.Black" & vbCrLf & "Console.Write(""Rouge "")", Fenetre.Code)
            Assert.Contains("Console.ForegroundColor = ConsoleColor.Blue" & vbCrLf & "Console.BackgroundColor = ConsoleColor.Black" & vbCrLf & "Console.Write(""Bleu"" & vbLf & """")", Fenetre.Code)

            Assert.Equal("Rouge Bleu" & vbLf, SortieConsole(AddressOf Fenetre.MenuActualiserAperçus.PerformClick))
            Fenetre.MenuFermerAperçus.PerformClick()
            Assert.False(Fenetre.EtasConsole)
        End Using
    End Sub

    <Fact>
    Public Sub ValiderCopieLeCodeDansLePressePapiers()
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre()
            Fenetre.RichTextBox1.Text = "Il dit ""oui""" & vbLf & "Fin."
            Colorier(Fenetre, 0, 13, Fenetre.MenuCouleurTexteVertFoncé)
            Colorier(Fenetre, 13, 4, Fenetre.MenuCouleurTexteJaune)
            RepondreAuMessage("OK")

            SortieConsole(AddressOf Fenetre.BoutonValider.PerformClick)

            Assert.Equal("Information..." & vbLf & "Le code à été copier dans le presse papier.", DernierMessage)
            Assert.Equal("Console.BackgroundColor = ConsoleColor.White" & vbCrLf & "Console.Clear()" & vbCrLf & vbCrLf &
                         "Console.ForegroundColor = ConsoleColor.DarkGreen" & vbCrLf & "Console.BackgroundColor = ConsoleColor.Black" & vbCrLf &
                         "Console.Write(""Il dit """"oui"""""" & vbLf & """")" & vbCrLf & vbCrLf &
                         "Console.ForegroundColor = ConsoleColor.Yellow" & vbCrLf & "Console.BackgroundColor = ConsoleColor.Black" & vbCrLf &
                         "Console.Write(""Fin."")" & vbCrLf & vbCrLf & vbCrLf, Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub ValiderApresAperçusNeCopieQueLeCodeDuTexteActuel()
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre()
            Fenetre.RichTextBox1.Text = "Ancien"
            SortieConsole(AddressOf Fenetre.BoutonAperçus.PerformClick)
            Fenetre.RichTextBox1.Text = "Nouveau"
            RepondreAuMessage("OK")

            SortieConsole(AddressOf Fenetre.BoutonValider.PerformClick)

            Assert.Equal("Console.BackgroundColor = ConsoleColor.White" & vbCrLf & "Console.Clear()" & vbCrLf & vbCrLf &
                         "Console.ForegroundColor = ConsoleColor.Black" & vbCrLf & "Console.BackgroundColor = ConsoleColor.Black" & vbCrLf &
                         "Console.Write(""Nouveau"")" & vbCrLf & vbCrLf & vbCrLf, Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub UnChangementDeCouleurAuDernierCaractereOuvreUnNouveauSegment()
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre()
            Fenetre.RichTextBox1.Text = "abc" & vbLf
            Colorier(Fenetre, 0, 2, Fenetre.MenuCouleurTexteRougeClair)
            Colorier(Fenetre, 2, 1, Fenetre.MenuCouleurTexteBleuClair)

            SortieConsole(AddressOf Fenetre.BoutonAperçus.PerformClick)

            Assert.Contains("ConsoleColor.Red" & vbCrLf & "Console.BackgroundColor = ConsoleColor.Black" & vbCrLf & "Console.Write(""ab"")", Fenetre.Code)
            Assert.Contains("ConsoleColor.Blue" & vbCrLf & "Console.BackgroundColor = ConsoleColor.Black" & vbCrLf & "Console.Write(""c"")", Fenetre.Code)
        End Using
    End Sub

    <Fact>
    Public Sub LeFondDeLaFenetreEstDonneAvantConsoleClear()
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre()
            Fenetre.MenuCouleurFondBleuFoncé.PerformClick()

            SortieConsole(AddressOf Fenetre.BoutonAperçus.PerformClick)

            Assert.StartsWith("Console.BackgroundColor = ConsoleColor.DarkBlue" & vbCrLf & "Console.Clear()", Fenetre.Code)
        End Using
    End Sub

    <Fact>
    Public Sub LesNuancesClairesEtFonceesDonnentLeurConsoleColor()
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre()
            Fenetre.RichTextBox1.Text = "ab" & vbLf
            Colorier(Fenetre, 0, 1, Fenetre.MenuCouleurTexteGrisClair)
            Colorier(Fenetre, 1, 1, Fenetre.MenuCouleurTexteGrisFoncé)
            Colorier(Fenetre, 0, 2, Fenetre.MenuCouleurFondTexteMagentaClair)
            SortieConsole(AddressOf Fenetre.BoutonAperçus.PerformClick)
            Assert.Contains("Console.ForegroundColor = ConsoleColor.Gray" & vbCrLf & "Console.BackgroundColor = ConsoleColor.Magenta" & vbCrLf & "Console.Write(""a"")", Fenetre.Code)
            Assert.Contains("Console.ForegroundColor = ConsoleColor.DarkGray" & vbCrLf & "Console.BackgroundColor = ConsoleColor.Magenta" & vbCrLf & "Console.Write(""b"")", Fenetre.Code)

            Colorier(Fenetre, 0, 2, Fenetre.MenuCouleurFondTexteCyanClair)
            SortieConsole(AddressOf Fenetre.MenuActualiserAperçus.PerformClick)
            Assert.Contains("Console.BackgroundColor = ConsoleColor.Cyan" & vbCrLf & "Console.Write(""a", Fenetre.Code)

            Colorier(Fenetre, 0, 2, Fenetre.MenuCouleurFondTexteGrisClair)
            SortieConsole(AddressOf Fenetre.MenuActualiserAperçus.PerformClick)
            Assert.Contains("Console.BackgroundColor = ConsoleColor.Gray" & vbCrLf & "Console.Write(""a", Fenetre.Code)
        End Using
    End Sub

    <Fact>
    Public Sub FermerPendantUnPassageLArrete()
        Using Fenetre As ConsolusMessageMaker = NouvelleFenetre()
            Fenetre.RichTextBox1.Text = "Message"
            Fenetre.BeginInvoke(New Action(AddressOf Fenetre.MenuFermerAperçus.PerformClick))

            Assert.Equal("", SortieConsole(AddressOf Fenetre.BoutonAperçus.PerformClick))
            Assert.DoesNotContain("Console.Write(", Fenetre.Code)
        End Using
    End Sub

End Class
