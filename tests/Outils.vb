<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Crée la fenêtre principale comme le programme la crée, dans un dossier de travail neuf, avec
''' les préférences par défaut.
''' </summary>
Public Module Outils

    Public ReadOnly DossierProgramme As String = AppDomain.CurrentDomain.BaseDirectory

    Public Function NouvelleFenetre() As ConsolusMessageMaker
        Global.MessageConsolusMaker.My.MyProject.Forms.Préférences = Nothing
        Dim Dossier As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Dossier)
        Directory.SetCurrentDirectory(Dossier)
        Dim Fenetre As New ConsolusMessageMaker()
        Fenetre.Show()
        Return Fenetre
    End Function

End Module
