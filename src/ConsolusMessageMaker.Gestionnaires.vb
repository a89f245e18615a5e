' Turns the colored text in RichTextBox1 into a live console preview and into Visual Basic source
' that rebuilds the same output, and handles the form's editing, coloring and file menus.
' RetrenscriptionConsole walks the text one character at a time. It groups neighboring characters
' that share a foreground and background color into a run, and calls CouleurTexteConsole to set
' the console colors before it writes each run. Every console call is mirrored as a line appended
' to the shared Code string. CouleurFondConsole runs once first, so Console.Clear paints the whole
' console in the editor's BackColor. The preview handlers check the shared EtasConsole flag and
' save and restore the caret around the walk, because the walk moves the selection; BoutonValider
' runs the same walk and copies Code to the clipboard.
Option Strict On
Option Explicit On

Partial Public Class ConsolusMessageMaker
    Inherits System.Windows.Forms.Form

#Region "Sub Private"

#Region "Gestionnaire des couleurs de la console"

#Region "Couleur du texte"

    ''' <summary>
    ''' Reads the colors of the current selection of RichTextBox1, which callers set to one
    ''' character of the run about to be written. It sets both Console.ForegroundColor and
    ''' Console.BackgroundColor from them and appends the matching assignment lines to Code. Each of
    ''' the two If chains ends in an Else, so exactly one branch runs in each, and every call adds
    ''' exactly two lines to Code.
    ''' </summary>
    Private Sub CouleurTexteConsole()

        ' The sixteen editor colors tested here are the same values the MenuCouleurTexte handlers
        ' apply, so text colored through the menu has a branch to match. Bright editor colors map
        ' to the plain ConsoleColor and darker ones to the Dark variant: Color.Lime gives Green
        ' and Color.Green gives DarkGreen.
        If RichTextBox1.SelectionColor = Color.Black Then
            Console.ForegroundColor = ConsoleColor.Black
            Code = Code & "Console.ForegroundColor = ConsoleColor.Black" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.White Then
            Console.ForegroundColor = ConsoleColor.White
            Code = Code & "Console.ForegroundColor = ConsoleColor.White" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Yellow Then
            Console.ForegroundColor = ConsoleColor.Yellow
            Code = Code & "Console.ForegroundColor = ConsoleColor.Yellow" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Olive Then
            Console.ForegroundColor = ConsoleColor.DarkYellow
            Code = Code & "Console.ForegroundColor = ConsoleColor.DarkYellow" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Red Then
            Console.ForegroundColor = ConsoleColor.Red
            Code = Code & "Console.ForegroundColor = ConsoleColor.Red" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.DarkRed Then
            Console.ForegroundColor = ConsoleColor.DarkRed
            Code = Code & "Console.ForegroundColor = ConsoleColor.DarkRed" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Lime Then
            Console.ForegroundColor = ConsoleColor.Green
            Code = Code & "Console.ForegroundColor = ConsoleColor.Green" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Green Then
            Console.ForegroundColor = ConsoleColor.DarkGreen
            Code = Code & "Console.ForegroundColor = ConsoleColor.DarkGreen" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Blue Then
            Console.ForegroundColor = ConsoleColor.Blue
            Code = Code & "Console.ForegroundColor = ConsoleColor.Blue" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.DarkBlue Then
            Console.ForegroundColor = ConsoleColor.DarkBlue
            Code = Code & "Console.ForegroundColor = ConsoleColor.DarkBlue" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.DarkGray Then
            ' System.Drawing's DarkGray (169,169,169) is lighter than its Gray (128,128,128). So
            ' the lighter editor gray becomes ConsoleColor.Gray and the darker one becomes
            ' ConsoleColor.DarkGray, as with the GrisClair and GrisFoncé menus.
            Console.ForegroundColor = ConsoleColor.Gray
            Code = Code & "Console.ForegroundColor = ConsoleColor.Gray" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Gray Then
            Console.ForegroundColor = ConsoleColor.DarkGray
            Code = Code & "Console.ForegroundColor = ConsoleColor.DarkGray" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Fuchsia Then
            Console.ForegroundColor = ConsoleColor.Magenta
            Code = Code & "Console.ForegroundColor = ConsoleColor.Magenta" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.DarkMagenta Then
            Console.ForegroundColor = ConsoleColor.DarkMagenta
            Code = Code & "Console.ForegroundColor = ConsoleColor.DarkMagenta" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.Aqua Then
            Console.ForegroundColor = ConsoleColor.Cyan
            Code = Code & "Console.ForegroundColor = ConsoleColor.Cyan" & vbCrLf
        ElseIf RichTextBox1.SelectionColor = Color.DarkCyan Then
            Console.ForegroundColor = ConsoleColor.DarkCyan
            Code = Code & "Console.ForegroundColor = ConsoleColor.DarkCyan" & vbCrLf
        Else
            ' Any color outside the table is written as Black; the console's previous foreground
            ' is only logged to the debug output, not kept.
            Debug.WriteLine(Console.ForegroundColor)
            Console.ForegroundColor = ConsoleColor.Black
            Code = Code & "Console.ForegroundColor = ConsoleColor.Black" & vbCrLf
        End If

        ' The character's highlight comes from SelectionBackColor, not from the editor's
        ' BackColor, so this chain replaces the background CouleurFondConsole set for the clear,
        ' for the text written next.
        If RichTextBox1.SelectionBackColor = Color.Black Then
            Console.BackgroundColor = ConsoleColor.Black
            Code = Code & "Console.BackgroundColor = ConsoleColor.Black" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.White Then
            Console.BackgroundColor = ConsoleColor.White
            Code = Code & "Console.BackgroundColor = ConsoleColor.White" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Yellow Then
            Console.BackgroundColor = ConsoleColor.Yellow
            Code = Code & "Console.BackgroundColor = ConsoleColor.Yellow" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Olive Then
            Console.BackgroundColor = ConsoleColor.DarkYellow
            Code = Code & "Console.BackgroundColor = ConsoleColor.DarkYellow" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Red Then
            Console.BackgroundColor = ConsoleColor.Red
            Code = Code & "Console.BackgroundColor = ConsoleColor.Red" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.DarkRed Then
            Console.BackgroundColor = ConsoleColor.DarkRed
            Code = Code & "Console.BackgroundColor = ConsoleColor.DarkRed" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Lime Then
            Console.BackgroundColor = ConsoleColor.Green
            Code = Code & "Console.BackgroundColor = ConsoleColor.Green" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Green Then
            Console.BackgroundColor = ConsoleColor.DarkGreen
            Code = Code & "Console.BackgroundColor = ConsoleColor.DarkGreen" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Blue Then
            Console.BackgroundColor = ConsoleColor.Blue
            Code = Code & "Console.BackgroundColor = ConsoleColor.Blue" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.DarkBlue Then
            Console.BackgroundColor = ConsoleColor.DarkBlue
            Code = Code & "Console.BackgroundColor = ConsoleColor.DarkBlue" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.DarkGray Then
            Console.BackgroundColor = ConsoleColor.Gray
            Code = Code & "Console.BackgroundColor = ConsoleColor.Gray" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Gray Then
            Console.BackgroundColor = ConsoleColor.DarkGray
            Code = Code & "Console.BackgroundColor = ConsoleColor.DarkGray" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Fuchsia Then
            Console.BackgroundColor = ConsoleColor.Magenta
            Code = Code & "Console.BackgroundColor = ConsoleColor.Magenta" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.DarkMagenta Then
            Console.BackgroundColor = ConsoleColor.DarkMagenta
            Code = Code & "Console.BackgroundColor = ConsoleColor.DarkMagenta" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.Aqua Then
            Console.BackgroundColor = ConsoleColor.Cyan
            Code = Code & "Console.BackgroundColor = ConsoleColor.Cyan" & vbCrLf
        ElseIf RichTextBox1.SelectionBackColor = Color.DarkCyan Then
            Console.BackgroundColor = ConsoleColor.DarkCyan
            Code = Code & "Console.BackgroundColor = ConsoleColor.DarkCyan" & vbCrLf
        Else
            Debug.WriteLine(Console.BackgroundColor)
            Console.BackgroundColor = ConsoleColor.Black
            Code = Code & "Console.BackgroundColor = ConsoleColor.Black" & vbCrLf
        End If

    End Sub

#End Region

#Region "Couleur du fond"

    ''' <summary>
    ''' Maps the BackColor of the whole editor, not of any selection, to Console.BackgroundColor
    ''' through the same sixteen-color table, and appends the matching line to Code.
    ''' RetrenscriptionConsole calls it just before Console.Clear, which fills the console with the
    ''' current background color, so the preview's empty area takes the editor's color.
    ''' </summary>
    Private Sub CouleurFondConsole()

        ' The MenuCouleurFond handlers store Fuchsia and Aqua on the editor, which is why those
        ' two names are tested here. Color.Fuchsia and Color.Magenta share an ARGB value but do
        ' not compare equal as named colors.
        If RichTextBox1.BackColor = Color.Black Then
            Console.BackgroundColor = ConsoleColor.Black
            Code = Code & "Console.BackgroundColor = ConsoleColor.Black" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.White Then
            Console.BackgroundColor = ConsoleColor.White
            Code = Code & "Console.BackgroundColor = ConsoleColor.White" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Yellow Then
            Console.BackgroundColor = ConsoleColor.Yellow
            Code = Code & "Console.BackgroundColor = ConsoleColor.Yellow" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Olive Then
            Console.BackgroundColor = ConsoleColor.DarkYellow
            Code = Code & "Console.BackgroundColor = ConsoleColor.DarkYellow" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Red Then
            Console.BackgroundColor = ConsoleColor.Red
            Code = Code & "Console.BackgroundColor = ConsoleColor.Red" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.DarkRed Then
            Console.BackgroundColor = ConsoleColor.DarkRed
            Code = Code & "Console.BackgroundColor = ConsoleColor.DarkRed" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Lime Then
            Console.BackgroundColor = ConsoleColor.Green
            Code = Code & "Console.BackgroundColor = ConsoleColor.Green" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Green Then
            Console.BackgroundColor = ConsoleColor.DarkGreen
            Code = Code & "Console.BackgroundColor = ConsoleColor.DarkGreen" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Blue Then
            Console.BackgroundColor = ConsoleColor.Blue
            Code = Code & "Console.BackgroundColor = ConsoleColor.Blue" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.DarkBlue Then
            Console.BackgroundColor = ConsoleColor.DarkBlue
            Code = Code & "Console.BackgroundColor = ConsoleColor.DarkBlue" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.DarkGray Then
            Console.BackgroundColor = ConsoleColor.Gray
            Code = Code & "Console.BackgroundColor = ConsoleColor.Gray" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Gray Then
            Console.BackgroundColor = ConsoleColor.DarkGray
            Code = Code & "Console.BackgroundColor = ConsoleColor.DarkGray" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Fuchsia Then
            Console.BackgroundColor = ConsoleColor.Magenta
            Code = Code & "Console.BackgroundColor = ConsoleColor.Magenta" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.DarkMagenta Then
            Console.BackgroundColor = ConsoleColor.DarkMagenta
            Code = Code & "Console.BackgroundColor = ConsoleColor.DarkMagenta" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.Aqua Then
            Console.BackgroundColor = ConsoleColor.Cyan
            Code = Code & "Console.BackgroundColor = ConsoleColor.Cyan" & vbCrLf
        ElseIf RichTextBox1.BackColor = Color.DarkCyan Then
            Console.BackgroundColor = ConsoleColor.DarkCyan
            Code = Code & "Console.BackgroundColor = ConsoleColor.DarkCyan" & vbCrLf
        Else
            ' Any editor background outside the table clears the console to Black.
            Debug.WriteLine(Console.BackgroundColor)
            Console.BackgroundColor = ConsoleColor.Black
            Code = Code & "Console.BackgroundColor = ConsoleColor.Black" & vbCrLf
        End If

    End Sub

#End Region

#End Region

#Region "Gestionnaire principal"

    ''' <summary>
    ''' Rebuilds Code from scratch and redraws the console preview from the editor text. It walks
    ''' the text with a one-character selection, because RichTextBox reports colors through the
    ''' selection. It adds characters to Chaine while their colors stay equal to CouleurCaractere
    ''' and CouleurFondCaractere; a differing character makes it write the finished run in that
    ''' run's colors and start a new run. Example: "ab" in red then "c" in blue gives
    ''' Console.Write("ab") in red, then Console.Write("c") in blue, each preceded by two color
    ''' lines in Code.
    ''' </summary>
    Private Sub RetrenscriptionConsole()

        Dim CaractChaine As String = "" 'Cette variable est remplie avec la valeur du caractère courant
        Dim Chaine As String = "" 'Cette variable représente la chaine retenu
        Dim A As Integer = 0
        ' Both start as empty Color values. The first character always takes the Else branch below
        ' because Chaine is empty, so these are set before they are ever compared.
        Dim CouleurCaractere As Color = New Color()
        Dim CouleurFondCaractere As Color = New Color()

        ' Called here as well as in the preview handlers, so BoutonValider, which does not call it
        ' itself, also reaches it.
        OuvrirConsole()
        Code = "" ' Each pass starts from an empty Code, so it holds the code of the current text only.

        ' The background has to be set before Console.Clear, because the clear paints with the
        ' current background. The matching line also lands in Code ahead of Console.Clear(), so
        ' the generated program keeps the same order.
        CouleurFondConsole()
        Console.Clear()

        Code = Code & "Console.Clear()" & vbCrLf & vbCrLf

        ' On empty text the loop runs zero times, and Code holds only the background line and
        ' Console.Clear().
        For A = 0 To RichTextBox1.Text.Length - 1
            ' Lets the form handle pending messages between characters, so menu clicks can run
            ' mid-walk and change EtasConsole.
            Application.DoEvents()

            ' When the flag is False the walk stops at once. The open run is not written, Code
            ' holds only the runs written so far, and the selection stays on character A.
            If EtasConsole = False Then
                Exit Sub
            End If

            ' Selects the single character at A, so SelectedText is that character and
            ' SelectionColor and SelectionBackColor are its colors. This moves the user's
            ' selection, which is why the preview handlers save and restore it.
            RichTextBox1.Select(A, 1)
            CaractChaine = RichTextBox1.SelectedText

            ' Comparing with "" is True only for a non-empty Chaine, that is, when a run is
            ' already open.
            If Chaine > "" Then
                ' A change in either the text color or the highlight alone ends the run. For
                ' example, red on black followed by red on yellow starts a new run.
                If RichTextBox1.SelectionColor <> CouleurCaractere Or RichTextBox1.SelectionBackColor <> CouleurFondCaractere Then
                    ' The new colors are stored before the selection moves back, so they describe
                    ' the character at A that starts the next run.
                    CouleurCaractere = RichTextBox1.SelectionColor
                    CouleurFondCaractere = RichTextBox1.SelectionBackColor

                    ' CouleurTexteConsole reads the current selection, so it is pointed at A - 1,
                    ' the last character of the finished run, to emit that run's colors and not
                    ' the new one's. A - 1 is never negative here, since a run is open only after
                    ' at least one earlier pass.
                    RichTextBox1.Select(A - 1, 1)
                    CouleurTexteConsole()
                    ' The console gets the raw text. The escaping below applies only to the copy
                    ' that goes into Code, so this write has to come first.
                    Console.Write(Chaine)
                    ' Doubles each quote so the text fits inside a VB string literal: He said "hi"
                    ' becomes He said ""hi"".
                    Chaine = Chaine.Replace("""", """""")
                    ' Splits the literal around each line feed, so a run of "a", LF, "b" becomes
                    ' Console.Write("a" & vbLf & "b") on one source line.
                    Chaine = Chaine.Replace(vbLf, """ & vbLf & """)
                    Code = Code & "Console.Write(""" & Chaine & """)"
                    Code = Code & vbCrLf & vbCrLf

                    ' The new run restarts with only the current character, whose colors were
                    ' stored above.
                    Chaine = ""
                    Chaine = Chaine & CaractChaine

                    ' Puts the selection back on A, so the last-character check below, which calls
                    ' CouleurTexteConsole, reads this character's colors.
                    RichTextBox1.Select(A, 1)
                Else
                    Chaine = Chaine & CaractChaine
                End If
            Else
                ' Reached only on the first pass, since every later branch leaves Chaine
                ' non-empty; the first character's colors open the first run.
                CouleurCaractere = RichTextBox1.SelectionColor
                CouleurFondCaractere = RichTextBox1.SelectionBackColor
                Chaine = Chaine & CaractChaine
            End If

            ' After the last character has joined its run, the open run is flushed in its own
            ' colors, so a trailing run is never left unwritten when the loop ends.
            If A = RichTextBox1.Text.Length - 1 Then
                ' The selection is still on A, which belongs to the open run, so the run's own
                ' colors are emitted. For a one-character text this is the same pass that opened
                ' the run.
                CouleurTexteConsole()
                Console.Write(Chaine)
                ' Same escaping as for the runs ended mid-text; the console has already received
                ' the raw text.
                Chaine = Chaine.Replace("""", """""")
                Chaine = Chaine.Replace(vbLf, """ & vbLf & """)
                Code = Code & "Console.Write(""" & Chaine & """)" & vbCrLf
                Code = Code & vbCrLf & vbCrLf

                Chaine = ""
            End If
        Next

    End Sub

#End Region

#Region "Sub Quitter, ouvrir et actualiser l'aperçus de la console"

    ''' <summary>
    ''' Opens the preview only when it is not already open. The caret position is saved before the
    ''' walk moves the selection and restored afterwards as a bare caret, so a range the user had
    ''' selected shrinks to its start point.
    ''' </summary>
    Private Sub MenuOuvrirAperçus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuOuvrirAperçus.Click
        If EtasConsole = False Then
            OuvrirConsole()
            PositionCurseurEditeur = RichTextBox1.SelectionStart
            RetrenscriptionConsole()
            If PositionCurseurEditeur > -1 Then
                ' A length of 0 places the caret at the saved index without selecting any text.
                RichTextBox1.Select(PositionCurseurEditeur, 0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the preview only while it is open, with the same caret save and restore as
    ''' opening; a closed preview stays closed.
    ''' </summary>
    Private Sub MenuActualiserAperçus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuActualiserAperçus.Click
        If EtasConsole = True Then
            PositionCurseurEditeur = RichTextBox1.SelectionStart
            RetrenscriptionConsole()
            If PositionCurseurEditeur > -1 Then
                RichTextBox1.Select(PositionCurseurEditeur, 0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes only an open preview, so repeated clicks do nothing.
    ''' </summary>
    Private Sub MenuFermerAperçus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuFermerAperçus.Click
        If EtasConsole = True Then
            FermerConsole()
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both the button and the Quitter menu item.
    ''' </summary>
    Private Sub BoutonQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoutonQuitter.Click, QuitterToolStripMenuItem.Click
        Me.Close()
    End Sub

#End Region

#Region "Bouton Traioter et Aperçus"

    ''' <summary>
    ''' Runs the walk whether or not the preview is open, then copies the newly rebuilt Code. Code
    ''' holds at least the background line and Console.Clear() by then, so it is never empty when
    ''' passed to Clipboard.SetText, which rejects an empty string. Unlike the preview handlers,
    ''' this one does not restore the caret, so the selection stays where the walk ended.
    ''' </summary>
    Private Sub BoutonValider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoutonValider.Click
        Call RetrenscriptionConsole()
        Clipboard.SetText(Code)
        MessageBox.Show("Le code à été copier dans le presse papier.", "Information...", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Same steps as MenuOuvrirAperçus_Click, for the button.
    ''' </summary>
    Private Sub BoutonAperçus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoutonAperçus.Click
        If EtasConsole = False Then
            OuvrirConsole()
            PositionCurseurEditeur = RichTextBox1.SelectionStart
            RetrenscriptionConsole()
            If PositionCurseurEditeur > -1 Then
                RichTextBox1.Select(PositionCurseurEditeur, 0)
            End If
        End If
    End Sub

#End Region

#Region "Menu RichTextBox1"

    ''' <summary>
    ''' Each editing handler is shared by a context menu item and the matching main menu item
    ''' through its Handles list.
    ''' </summary>
    Private Sub MenuAnnuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAnnuler.Click, AnnulerToolStripMenuItem.Click
        RichTextBox1.Undo()
    End Sub

    Private Sub MenuRestaurer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuRestaurer.Click, RestaurerToolStripMenuItem.Click
        RichTextBox1.Redo()
    End Sub

    Private Sub MenuCouper_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuCouper.Click, CouperToolStripMenuItem.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub MenuCopier_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuCopier.Click, CopierToolStripMenuItem.Click
        RichTextBox1.Copy()
    End Sub

    ''' <summary>
    ''' After the paste, this removes from the whole document, not only the pasted part, each RTF
    ''' paragraph with no text between \pard and \par that uses exactly these formatting control
    ''' words. An empty paragraph written with other control words stays.
    ''' </summary>
    Private Sub MenuColler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuColler.Click, CollerToolStripMenuItem.Click
        RichTextBox1.Paste()
        RichTextBox1.Rtf = RichTextBox1.Rtf.Replace("\pard\cf0\b0\f1\fs17\par", "")
        ' The second pattern lacks \cf0\b0, so empty paragraphs written with and without those two
        ' words are both removed.
        RichTextBox1.Rtf = RichTextBox1.Rtf.Replace("\pard\f1\fs17\par", "")
    End Sub

    Private Sub MenuSupprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSupprimer.Click, SupprimerToolStripMenuItem.Click
        ' Assigning an empty string deletes the selected text; with no selection, nothing changes.
        RichTextBox1.SelectedText = ""
    End Sub

    Private Sub MenuSélectionnerTous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSélectionnerTous.Click, SélectionnerTousToolStripMenuItem.Click
        RichTextBox1.SelectAll()
    End Sub

    ''' <summary>
    ''' Each background handler sets the editor's BackColor, which CouleurFondConsole reads, and
    ''' gives KryptonGroup1 the same color.
    ''' </summary>
    Private Sub MenuCouleurFondNoir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondNoir.Click
        RichTextBox1.BackColor = Color.Black
        KryptonGroup1.StateNormal.Back.Color1 = Color.Black
    End Sub

    Private Sub MenuCouleurFondBlanc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondBlanc.Click
        RichTextBox1.BackColor = Color.White
        KryptonGroup1.StateNormal.Back.Color1 = Color.White
    End Sub

    Private Sub MenuCouleurFondJaune_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondJaune.Click
        RichTextBox1.BackColor = Color.Yellow
        KryptonGroup1.StateNormal.Back.Color1 = Color.Yellow
    End Sub

    Private Sub MenuCouleurFondJauneVert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondJauneVert.Click
        RichTextBox1.BackColor = Color.Olive
        KryptonGroup1.StateNormal.Back.Color1 = Color.Olive
    End Sub

    Private Sub MenuCouleurFondRouge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondRouge.Click
        RichTextBox1.BackColor = Color.Red
        KryptonGroup1.StateNormal.Back.Color1 = Color.Red
    End Sub

    Private Sub MenuCouleurFondRougeFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondRougeFoncé.Click
        RichTextBox1.BackColor = Color.DarkRed
        KryptonGroup1.StateNormal.Back.Color1 = Color.DarkRed
    End Sub

    Private Sub MenuCouleurFondVertClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondVertClair.Click
        RichTextBox1.BackColor = Color.Lime
        KryptonGroup1.StateNormal.Back.Color1 = Color.Lime
    End Sub

    Private Sub MenuCouleurFondVertFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondVertFoncé.Click
        RichTextBox1.BackColor = Color.Green
        KryptonGroup1.StateNormal.Back.Color1 = Color.Green
    End Sub

    Private Sub MenuCouleurFondBleuClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondBleuClair.Click
        RichTextBox1.BackColor = Color.Blue
        KryptonGroup1.StateNormal.Back.Color1 = Color.Blue
    End Sub

    Private Sub MenuCouleurFondBleuFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondBleuFoncé.Click
        RichTextBox1.BackColor = Color.DarkBlue
        KryptonGroup1.StateNormal.Back.Color1 = Color.DarkBlue
    End Sub

    Private Sub MenuCouleurFondGrisClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondGrisClair.Click
        ' GrisClair stores DarkGray, the lighter of the two System.Drawing grays, which
        ' CouleurFondConsole turns into ConsoleColor.Gray.
        RichTextBox1.BackColor = Color.DarkGray
        KryptonGroup1.StateNormal.Back.Color1 = Color.DarkGray
    End Sub

    Private Sub MenuCouleurFondGrisFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondGrisFoncé.Click
        RichTextBox1.BackColor = Color.Gray
        KryptonGroup1.StateNormal.Back.Color1 = Color.Gray
    End Sub

    Private Sub MenuCouleurFondMagentaClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondMagentaClair.Click
        ' The editor has to receive Fuchsia, not Magenta, because CouleurFondConsole tests for
        ' Color.Fuchsia and the two named colors do not compare equal. KryptonGroup1's color is
        ' never compared, so Magenta serves there.
        RichTextBox1.BackColor = Color.Fuchsia
        KryptonGroup1.StateNormal.Back.Color1 = Color.Magenta
    End Sub

    Private Sub MenuCouleurFondMagentaFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondMagentaFoncé.Click
        RichTextBox1.BackColor = Color.DarkMagenta
        KryptonGroup1.StateNormal.Back.Color1 = Color.DarkMagenta
    End Sub

    Private Sub MenuCouleurFondCyanClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondCyanClair.Click
        ' Same split as for magenta: Aqua goes on the editor, where CouleurFondConsole tests it,
        ' and Cyan goes on the group.
        RichTextBox1.BackColor = Color.Aqua
        KryptonGroup1.StateNormal.Back.Color1 = Color.Cyan
    End Sub

    Private Sub MenuCouleurFondCyanFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondCyanFoncé.Click
        RichTextBox1.BackColor = Color.DarkCyan
        KryptonGroup1.StateNormal.Back.Color1 = Color.DarkCyan
    End Sub

    'Couleur du texte :

    Private Sub MenuCouleurTexteNoir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteNoir.Click
        ' Each text color handler sets SelectionColor, which colors the selected text or, with no
        ' selection, the text typed next at the caret. The sixteen values are exactly those
        ' CouleurTexteConsole recognizes.
        RichTextBox1.SelectionColor = Color.Black
    End Sub

    Private Sub MenuCouleurTexteBlanc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteBlanc.Click
        RichTextBox1.SelectionColor = Color.White
    End Sub

    Private Sub MenuCouleurTexteJaune_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteJaune.Click
        RichTextBox1.SelectionColor = Color.Yellow
    End Sub

    Private Sub MenuCouleurTexteJauneVert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteJauneVert.Click
        RichTextBox1.SelectionColor = Color.Olive
    End Sub

    Private Sub MenuCouleurTexteRougeClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteRougeClair.Click
        RichTextBox1.SelectionColor = Color.Red
    End Sub

    Private Sub MenuCouleurTexteRougeFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteRougeFoncé.Click
        RichTextBox1.SelectionColor = Color.DarkRed
    End Sub

    Private Sub MenuCouleurTexteVertClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteVertClair.Click
        RichTextBox1.SelectionColor = Color.Lime
    End Sub

    Private Sub MenuCouleurTexteVertFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteVertFoncé.Click
        RichTextBox1.SelectionColor = Color.Green
    End Sub

    Private Sub MenuCouleurTexteBleuClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteBleuClair.Click
        RichTextBox1.SelectionColor = Color.Blue
    End Sub

    Private Sub MenuCouleurTexteBleuFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteBleuFoncé.Click
        RichTextBox1.SelectionColor = Color.DarkBlue
    End Sub

    Private Sub MenuCouleurTexteGrisClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteGrisClair.Click
        ' Light gray is DarkGray in System.Drawing; CouleurTexteConsole turns it into
        ' ConsoleColor.Gray.
        RichTextBox1.SelectionColor = Color.DarkGray
    End Sub

    Private Sub MenuCouleurTexteGrisFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteGrisFoncé.Click
        RichTextBox1.SelectionColor = Color.Gray
    End Sub

    Private Sub MenuCouleurTexteMagentaClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteMagentaClair.Click
        ' Fuchsia is the name CouleurTexteConsole tests for the light magenta foreground.
        RichTextBox1.SelectionColor = Color.Fuchsia
    End Sub

    Private Sub MenuCouleurTexteMagentaFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteMagentaFoncé.Click
        RichTextBox1.SelectionColor = Color.DarkMagenta
    End Sub

    Private Sub MenuCouleurTexteCyanClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteCyanClair.Click
        RichTextBox1.SelectionColor = Color.Aqua
    End Sub

    Private Sub MenuCouleurTexteCyanFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurTexteCyanFoncé.Click
        RichTextBox1.SelectionColor = Color.DarkCyan
    End Sub

    'Couleur du fond du texte :

    Private Sub MenuCouleurFondTexteNoir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteNoir.Click
        ' Highlight handlers set SelectionBackColor, which CouleurTexteConsole maps to each run's
        ' console background. A change in it ends a run in RetrenscriptionConsole.
        RichTextBox1.SelectionBackColor = Color.Black
    End Sub

    Private Sub MenuCouleurFondTexteBlanc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteBlanc.Click
        RichTextBox1.SelectionBackColor = Color.White
    End Sub

    Private Sub MenuCouleurFondTexteJaune_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteJaune.Click
        RichTextBox1.SelectionBackColor = Color.Yellow
    End Sub

    Private Sub MenuCouleurFondTexteJauneVert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteJauneVert.Click
        RichTextBox1.SelectionBackColor = Color.Olive
    End Sub

    Private Sub MenuCouleurFondTexteRougeClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteRougeClair.Click
        RichTextBox1.SelectionBackColor = Color.Red
    End Sub

    Private Sub MenuCouleurFondTexteRougeFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteRougeFoncé.Click
        RichTextBox1.SelectionBackColor = Color.DarkRed
    End Sub

    Private Sub MenuCouleurFondTexteVertClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteVertClair.Click
        RichTextBox1.SelectionBackColor = Color.Lime
    End Sub

    Private Sub MenuCouleurFondTexteVertFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteVertFoncé.Click
        RichTextBox1.SelectionBackColor = Color.Green
    End Sub

    Private Sub MenuCouleurFondTexteBleuClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteBleuClair.Click
        RichTextBox1.SelectionBackColor = Color.Blue
    End Sub

    Private Sub MenuCouleurFondTexteBleuFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteBleuFoncé.Click
        RichTextBox1.SelectionBackColor = Color.DarkBlue
    End Sub

    Private Sub MenuCouleurFondTexteGrisClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteGrisClair.Click
        RichTextBox1.SelectionBackColor = Color.DarkGray
    End Sub

    Private Sub MenuCouleurFondTexteGrisFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteGrisFoncé.Click
        RichTextBox1.SelectionBackColor = Color.Gray
    End Sub

    Private Sub MenuCouleurFondTexteMagentaClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteMagentaClair.Click
        RichTextBox1.SelectionBackColor = Color.Fuchsia
    End Sub

    Private Sub MenuCouleurFondTexteMagentaFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteMagentaFoncé.Click
        RichTextBox1.SelectionBackColor = Color.DarkMagenta
    End Sub

    Private Sub MenuCouleurFondTexteCyanClair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteCyanClair.Click
        RichTextBox1.SelectionBackColor = Color.Aqua
    End Sub

    Private Sub MenuCouleurFondTexteCyanFoncé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCouleurFondTexteCyanFoncé.Click
        RichTextBox1.SelectionBackColor = Color.DarkCyan
    End Sub

#End Region

#Region "Menu principale"

    ''' <summary>
    ''' Clears the text and forgets the file name, so the next Enregistrer goes through the Save As
    ''' dialog. The editor's background color and the console preview keep their current state.
    ''' </summary>
    Private Sub NouveauToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouveauToolStripMenuItem.Click
        RichTextBox1.Clear()
        FichierEnregistrement = ""
        FichierEnregistrementExtention = ""
    End Sub

    Private Sub OuvrirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OuvrirToolStripMenuItem.Click
        ' On Cancel nothing changes, including the remembered file.
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            FichierEnregistrement = OpenFileDialog.FileName
            ' Lowercasing makes .RTF and .Rtf load as rich text too. Any other extension, or none,
            ' loads as plain text, which carries no colors.
            FichierEnregistrementExtention = IO.Path.GetExtension(FichierEnregistrement).ToLower()
            RichTextBox1.LoadFile(FichierEnregistrement, If(FichierEnregistrementExtention = ".rtf", RichTextBoxStreamType.RichText, RichTextBoxStreamType.PlainText))
        End If
    End Sub

    ''' <summary>
    ''' Saves to the file kept by Ouvrir or Enregistrer Sous, in the format of its extension.
    ''' Without a kept file it asks for one, as Enregistrer Sous does.
    ''' </summary>
    Private Sub EnregistrerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerToolStripMenuItem.Click
        If FichierEnregistrement = "" Then
            EnregistrerSousToolStripMenuItem_Click(sender, e)
        Else
            ' A plain-text save writes only the characters, so colors are kept only in a .rtf
            ' file.
            RichTextBox1.SaveFile(FichierEnregistrement, If(FichierEnregistrementExtention = ".rtf", RichTextBoxStreamType.RichText, RichTextBoxStreamType.PlainText))
        End If
    End Sub

    Private Sub EnregistrerSousToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerSousToolStripMenuItem.Click
        ' On Cancel the remembered file stays as it was.
        If SaveFileDialog.ShowDialog() = DialogResult.OK Then
            FichierEnregistrement = SaveFileDialog.FileName
            FichierEnregistrementExtention = IO.Path.GetExtension(FichierEnregistrement).ToLower()
            ' FichierEnregistrement is non-empty by now, since the dialog returned OK with a file
            ' name, so Enregistrer saves directly instead of coming back here.
            EnregistrerToolStripMenuItem_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Opens the default instance, the one ChargerPageDémarrage reads, so the options chosen
    ''' last for the session.
    ''' </summary>
    Private Sub PréférencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PréférencesToolStripMenuItem.Click
        My.Forms.Préférences.ShowDialog()
    End Sub

    Private Sub AideToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AideToolStripMenuItem1.Click
        ' Fixed help text only; it refers to the context menu colors and the Aperçus and Valider
        ' buttons handled above.
        MessageBox.Show("Tapez votre message dans l'éditeur, puis colorez-le avec le menu Couleurs du clic droit." & vbCrLf &
                        "Aperçus montre le message dans la console, Valider copie son code dans le presse papier.", "Aide...", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub AProposToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AProposToolStripMenuItem.Click
        ' Shows the form's title bar text as the about message.
        MessageBox.Show(Me.Text, "A propos...", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

#End Region

#End Region

End Class
