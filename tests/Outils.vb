Imports System.Reflection

''' <summary>
''' Crée la fenêtre principale comme le programme la crée, dans un dossier de travail neuf, avec
''' les préférences par défaut, et répond aux fenêtres modales qu'elle ouvre.
''' </summary>
Public Module Outils

    Public ReadOnly DossierProgramme As String = AppDomain.CurrentDomain.BaseDirectory
    Public DernierMessage As String = ""

    ''' <summary>Sans MemeDossier, la fenêtre démarre dans un dossier de travail neuf.</summary>
    Public Function NouvelleFenetre(Optional ByVal MemeDossier As Boolean = False) As ConsolusMessageMaker
        Global.MessageConsolusMaker.My.MyProject.Forms.Préférences = Nothing
        If Not MemeDossier Then
            Dim Dossier As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
            Directory.CreateDirectory(Dossier)
            Directory.SetCurrentDirectory(Dossier)
        End If
        Dim Fenetre As New ConsolusMessageMaker()
        Fenetre.Show()
        Return Fenetre
    End Function

    ''' <summary>Sélectionne les caractères donnés de l'éditeur et les colore par le menu donné.</summary>
    Public Sub Colorier(ByVal Fenetre As ConsolusMessageMaker, ByVal Debut As Integer, ByVal Longueur As Integer, ByVal Couleur As ToolStripMenuItem)
        Fenetre.RichTextBox1.Select(Debut, Longueur)
        Couleur.PerformClick()
    End Sub

    ''' <summary>
    ''' Quand la prochaine fenêtre modale s'ouvre, garde son titre et son message dans
    ''' DernierMessage, lui applique Avant, puis clique son bouton nommé Bouton.
    ''' </summary>
    Public Sub RepondreAuMessage(ByVal Bouton As String, Optional ByVal Avant As Action(Of Form) = Nothing)
        DernierMessage = ""
        Dim Minuterie As New Timer With {.Interval = 50}
        AddHandler Minuterie.Tick,
            Sub()
                Dim Modale As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(F) F.Modal)
                If Modale Is Nothing Then Return
                Minuterie.Dispose()
                Dim Champ As FieldInfo = Modale.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                DernierMessage = Modale.Text & vbLf & If(Champ Is Nothing, "", CStr(Champ.GetValue(Modale)))
                If Avant IsNot Nothing Then Avant(Modale)
                Modale.Controls.OfType(Of Button)().First(Function(B) B.Text.Trim() = Bouton).PerformClick()
            End Sub
        Minuterie.Start()
    End Sub

End Module
