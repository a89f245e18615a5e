' Keeps the editor's preferences in "Paramètres.Prm", a text file with one value per line.
' SauverParamètres writes the values in a fixed order and ChargerParamètres reads them back in
' that same order, so both must change together. On load, the settings are read before the start
' page, because loading the page depends on a restored check box. Closing asks for confirmation
' and saves only on Yes. The console routines use EtasConsole to call AllocConsole or FreeConsole
' only once per state change.
Imports System.IO

Partial Public Class ConsolusMessageMaker
    Inherits System.Windows.Forms.Form

    Public Sub ChargerPageDémarrage()
        If My.Forms.Préférences.ChargerPageDémarrage.Checked = True Then
            ' The name is relative, so it resolves against the current directory rather than the
            ' program's folder.
            If File.Exists("Page de démarrage.rtf") Then
                Me.RichTextBox1.LoadFile("Page de démarrage.rtf")
            End If
        End If
    End Sub

    Public Sub ChargerParamètres()
        Dim ProgramStream As StreamReader
        If System.IO.File.Exists("Paramètres.Prm") Then
            ProgramStream = System.IO.File.OpenText("Paramètres.Prm")
            With My.Forms.Préférences
                ' The first three lines hold "True" or "False" as written by SauverParamètres, and
                ' VB converts the strings to Boolean implicitly.
                .ChargerPageDémarrage.Checked = ProgramStream.ReadLine()
                .MémoriserPositionFenêtre.Checked = ProgramStream.ReadLine()
                .MémoriserTailleFenêtre.Checked = ProgramStream.ReadLine()
                .CouleurFondEditeur.Text = ProgramStream.ReadLine()
                .CouleurTexteEditeur.Text = ProgramStream.ReadLine()
                .CouleurFondTexteEditeur.Text = ProgramStream.ReadLine()
                Dim Position As New Point(ProgramStream.ReadLine(), ProgramStream.ReadLine())
                Dim Taille As New Size(ProgramStream.ReadLine(), ProgramStream.ReadLine())
                If .MémoriserPositionFenêtre.Checked = True Then
                    ' The Manual start position lets the saved Location stand instead of a
                    ' computed placement.
                    Me.StartPosition = FormStartPosition.Manual
                    Me.Location = Position
                End If
                If .MémoriserTailleFenêtre.Checked = True Then
                    Me.Size = Taille
                End If
                ' Each stored name is applied through its menu, so a name that matches no item
                ' leaves that colour unchanged.
                AppliquerCouleur(CouleurDeFondToolStripMenuItem, .CouleurFondEditeur.Text)
                AppliquerCouleur(CouleurDuTexteToolStripMenuItem, .CouleurTexteEditeur.Text)
                AppliquerCouleur(CouleurDuFondDuTexteToolStripMenuItem, .CouleurFondTexteEditeur.Text)
            End With
            ProgramStream.Close()

        End If
    End Sub

    ''' <summary>
    ''' Gives the editor a colour named as in the Préférences lists, by clicking the item of the
    ''' same name in the given Couleurs menu, so the colour is the one that menu gives.
    ''' </summary>
    Private Sub AppliquerCouleur(ByVal Menu As ToolStripMenuItem, ByVal Nom As String)
        ' Submenus are searched recursively, and the text comparison ignores case, so "rouge"
        ' matches an item named "Rouge". Every matching item is clicked.
        For Each Couleur As ToolStripMenuItem In Menu.DropDownItems.OfType(Of ToolStripMenuItem)()
            If Couleur.HasDropDownItems Then
                AppliquerCouleur(Couleur, Nom)
            ElseIf String.Compare(Couleur.Text, Nom, True) = 0 Then
                Couleur.PerformClick()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes the options of the Préférences dialog and the window's place and size, one value a
    ''' line, in the order ChargerParamètres reads them.
    ''' </summary>
    Public Sub SauverParamètres()
        ' CreateText replaces any existing file, so all values are rewritten each time.
        Dim ProgramStream As StreamWriter = File.CreateText("Paramètres.Prm")
        With My.Forms.Préférences
            ProgramStream.WriteLine(.ChargerPageDémarrage.Checked)
            ProgramStream.WriteLine(.MémoriserPositionFenêtre.Checked)
            ProgramStream.WriteLine(.MémoriserTailleFenêtre.Checked)
            ProgramStream.WriteLine(.CouleurFondEditeur.Text)
            ProgramStream.WriteLine(.CouleurTexteEditeur.Text)
            ProgramStream.WriteLine(.CouleurFondTexteEditeur.Text)
        End With
        ProgramStream.WriteLine(Me.Left)
        ProgramStream.WriteLine(Me.Top)
        ProgramStream.WriteLine(Me.Width)
        ProgramStream.WriteLine(Me.Height)
        ProgramStream.Close()
    End Sub

    Private Sub ConsolusMessageMaker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Settings come first because ChargerPageDémarrage tests the check box that
        ' ChargerParamètres sets from the file.
        Call ChargerParamètres()
        Call ChargerPageDémarrage()


    End Sub
    Public Sub OuvrirConsole()

        ' The flag makes repeated calls harmless: after the first call, AllocConsole is not called
        ' again until FermerConsole resets it.
        If EtasConsole = False Then
            AllocConsole()
            EtasConsole = True
        End If

    End Sub

    Public Sub FermerConsole()

        If EtasConsole = True Then
            FreeConsole()
            EtasConsole = False

        End If
    End Sub

    Private Sub ConsolusMessageMaker_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim Answer As Integer
        ' Button2, which is No, is the default, so pressing Enter does not quit.
        Answer = MessageBox.Show("      Vous êtes sur de vouloir quitter le programme ?", "Avertissement", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        ' The Value Answer returns the value with regards to the Yes Or No from the MessageBox
        If Answer = DialogResult.Yes Then
            ' Settings are saved only on Yes, and End then stops the whole program at once.
            Call SauverParamètres()
            End
        Else
            ' Cancelling keeps the form open, and nothing is saved.
            e.Cancel = True
        End If

    End Sub

End Class
