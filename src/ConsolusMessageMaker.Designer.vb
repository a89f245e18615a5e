Partial Class ConsolusMessageMaker
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConsolusMessageMaker))
        Me.MenuContextuel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Edition = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAnnuler = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRestaurer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCouper = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCopier = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuColler = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuSupprimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuSélectionnerTous = New System.Windows.Forms.ToolStripMenuItem()
        Me.Couleurs = New System.Windows.Forms.ToolStripMenuItem()
        Me.CouleurDeFondToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondNoir = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondBlanc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondJaune = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondJauneVert = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondRouge = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondRougeFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondVertClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondVertFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondBleuClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondBleuFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondGrisClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondGrisFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondMagentaClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondMagentaFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondCyanClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondCyanFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.CouleurDuTexteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteNoir = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlancToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteBlanc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.JauneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteJaune = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteJauneVert = New System.Windows.Forms.ToolStripMenuItem()
        Me.RougeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteRougeClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteRougeFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.VertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteVertClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteVertFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.BleuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteBleuClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteBleuFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteGrisClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteGrisFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MagentaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteMagentaClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteMagentaFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.CyanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteCyanClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurTexteCyanFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CouleurDuFondDuTexteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteNoir = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteBlanc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteJaune = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteJauneVert = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteRougeClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteRougeFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteVertClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteVertFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteBleuClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteBleuFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteGrisClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteGrisFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteMagentaClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteMagentaFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteCyanClair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCouleurFondTexteCyanFoncé = New System.Windows.Forms.ToolStripMenuItem()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.OuvrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerSousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnulerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestaurerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.CouperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.SupprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.SélectionnerTousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PréférencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.AProposToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuPrincipale = New System.Windows.Forms.MenuStrip()
        Me.MenuOptionAperçus = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MenuOuvrirAperçus = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuActualiserAperçus = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuFermerAperçus = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.BoutonAperçus = New ComponentFactory.Krypton.Toolkit.KryptonDropButton()
        Me.BoutonQuitter = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BoutonValider = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.MenuContextuel.SuspendLayout()
        Me.MenuPrincipale.SuspendLayout()
        Me.MenuOptionAperçus.SuspendLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuContextuel
        '
        Me.MenuContextuel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MenuContextuel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Edition, Me.Couleurs})
        Me.MenuContextuel.Name = "ContextMenuStrip1"
        Me.MenuContextuel.Size = New System.Drawing.Size(122, 48)
        '
        'Edition
        '
        Me.Edition.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuAnnuler, Me.MenuRestaurer, Me.ToolStripSeparator1, Me.MenuCouper, Me.MenuCopier, Me.MenuColler, Me.ToolStripSeparator2, Me.MenuSupprimer, Me.ToolStripSeparator3, Me.MenuSélectionnerTous})
        Me.Edition.Image = CType(resources.GetObject("Edition.Image"), System.Drawing.Image)
        Me.Edition.Name = "Edition"
        Me.Edition.Size = New System.Drawing.Size(121, 22)
        Me.Edition.Text = "Edition"
        '
        'MenuAnnuler
        '
        Me.MenuAnnuler.Image = CType(resources.GetObject("MenuAnnuler.Image"), System.Drawing.Image)
        Me.MenuAnnuler.Name = "MenuAnnuler"
        Me.MenuAnnuler.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.MenuAnnuler.Size = New System.Drawing.Size(210, 22)
        Me.MenuAnnuler.Text = "Annuler"
        '
        'MenuRestaurer
        '
        Me.MenuRestaurer.Image = CType(resources.GetObject("MenuRestaurer.Image"), System.Drawing.Image)
        Me.MenuRestaurer.Name = "MenuRestaurer"
        Me.MenuRestaurer.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.MenuRestaurer.Size = New System.Drawing.Size(210, 22)
        Me.MenuRestaurer.Text = "Restaurer"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(207, 6)
        '
        'MenuCouper
        '
        Me.MenuCouper.Image = CType(resources.GetObject("MenuCouper.Image"), System.Drawing.Image)
        Me.MenuCouper.Name = "MenuCouper"
        Me.MenuCouper.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.MenuCouper.Size = New System.Drawing.Size(210, 22)
        Me.MenuCouper.Text = "Couper"
        '
        'MenuCopier
        '
        Me.MenuCopier.Image = CType(resources.GetObject("MenuCopier.Image"), System.Drawing.Image)
        Me.MenuCopier.Name = "MenuCopier"
        Me.MenuCopier.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.MenuCopier.Size = New System.Drawing.Size(210, 22)
        Me.MenuCopier.Text = "Copier"
        '
        'MenuColler
        '
        Me.MenuColler.Image = CType(resources.GetObject("MenuColler.Image"), System.Drawing.Image)
        Me.MenuColler.Name = "MenuColler"
        Me.MenuColler.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.MenuColler.Size = New System.Drawing.Size(210, 22)
        Me.MenuColler.Text = "Coller"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(207, 6)
        '
        'MenuSupprimer
        '
        Me.MenuSupprimer.Image = CType(resources.GetObject("MenuSupprimer.Image"), System.Drawing.Image)
        Me.MenuSupprimer.Name = "MenuSupprimer"
        Me.MenuSupprimer.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.MenuSupprimer.Size = New System.Drawing.Size(210, 22)
        Me.MenuSupprimer.Text = "Supprimer"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(207, 6)
        '
        'MenuSélectionnerTous
        '
        Me.MenuSélectionnerTous.Image = CType(resources.GetObject("MenuSélectionnerTous.Image"), System.Drawing.Image)
        Me.MenuSélectionnerTous.Name = "MenuSélectionnerTous"
        Me.MenuSélectionnerTous.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.MenuSélectionnerTous.Size = New System.Drawing.Size(210, 22)
        Me.MenuSélectionnerTous.Text = "Sélectionner Tous"
        '
        'Couleurs
        '
        Me.Couleurs.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CouleurDeFondToolStripMenuItem, Me.ToolStripSeparator11, Me.CouleurDuTexteToolStripMenuItem, Me.CouleurDuFondDuTexteToolStripMenuItem})
        Me.Couleurs.Image = CType(resources.GetObject("Couleurs.Image"), System.Drawing.Image)
        Me.Couleurs.Name = "Couleurs"
        Me.Couleurs.Size = New System.Drawing.Size(121, 22)
        Me.Couleurs.Text = "Couleurs"
        '
        'CouleurDeFondToolStripMenuItem
        '
        Me.CouleurDeFondToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem6, Me.ToolStripSeparator9, Me.ToolStripMenuItem9, Me.ToolStripMenuItem13, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem21, Me.ToolStripSeparator10, Me.ToolStripMenuItem29, Me.ToolStripMenuItem32})
        Me.CouleurDeFondToolStripMenuItem.Name = "CouleurDeFondToolStripMenuItem"
        Me.CouleurDeFondToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.CouleurDeFondToolStripMenuItem.Text = "Couleur de fond"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondNoir})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem2.Text = "Noir"
        '
        'MenuCouleurFondNoir
        '
        Me.MenuCouleurFondNoir.Image = CType(resources.GetObject("MenuCouleurFondNoir.Image"), System.Drawing.Image)
        Me.MenuCouleurFondNoir.Name = "MenuCouleurFondNoir"
        Me.MenuCouleurFondNoir.Size = New System.Drawing.Size(97, 22)
        Me.MenuCouleurFondNoir.Text = "Noir"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondBlanc})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem6.Text = "Blanc"
        '
        'MenuCouleurFondBlanc
        '
        Me.MenuCouleurFondBlanc.Image = CType(resources.GetObject("MenuCouleurFondBlanc.Image"), System.Drawing.Image)
        Me.MenuCouleurFondBlanc.Name = "MenuCouleurFondBlanc"
        Me.MenuCouleurFondBlanc.Size = New System.Drawing.Size(103, 22)
        Me.MenuCouleurFondBlanc.Text = "Blanc"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(118, 6)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondJaune, Me.MenuCouleurFondJauneVert})
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem9.Text = "Jaune"
        '
        'MenuCouleurFondJaune
        '
        Me.MenuCouleurFondJaune.Image = CType(resources.GetObject("MenuCouleurFondJaune.Image"), System.Drawing.Image)
        Me.MenuCouleurFondJaune.Name = "MenuCouleurFondJaune"
        Me.MenuCouleurFondJaune.Size = New System.Drawing.Size(139, 22)
        Me.MenuCouleurFondJaune.Text = "Jaune Clair"
        '
        'MenuCouleurFondJauneVert
        '
        Me.MenuCouleurFondJauneVert.Image = CType(resources.GetObject("MenuCouleurFondJauneVert.Image"), System.Drawing.Image)
        Me.MenuCouleurFondJauneVert.Name = "MenuCouleurFondJauneVert"
        Me.MenuCouleurFondJauneVert.Size = New System.Drawing.Size(139, 22)
        Me.MenuCouleurFondJauneVert.Text = "Jaune Foncé"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondRouge, Me.MenuCouleurFondRougeFoncé})
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem13.Text = "Rouge"
        '
        'MenuCouleurFondRouge
        '
        Me.MenuCouleurFondRouge.Image = CType(resources.GetObject("MenuCouleurFondRouge.Image"), System.Drawing.Image)
        Me.MenuCouleurFondRouge.Name = "MenuCouleurFondRouge"
        Me.MenuCouleurFondRouge.Size = New System.Drawing.Size(141, 22)
        Me.MenuCouleurFondRouge.Text = "Rouge clair"
        '
        'MenuCouleurFondRougeFoncé
        '
        Me.MenuCouleurFondRougeFoncé.Image = CType(resources.GetObject("MenuCouleurFondRougeFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondRougeFoncé.Name = "MenuCouleurFondRougeFoncé"
        Me.MenuCouleurFondRougeFoncé.Size = New System.Drawing.Size(141, 22)
        Me.MenuCouleurFondRougeFoncé.Text = "Rouge foncé"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondVertClair, Me.MenuCouleurFondVertFoncé})
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem18.Text = "Vert"
        '
        'MenuCouleurFondVertClair
        '
        Me.MenuCouleurFondVertClair.Image = CType(resources.GetObject("MenuCouleurFondVertClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondVertClair.Name = "MenuCouleurFondVertClair"
        Me.MenuCouleurFondVertClair.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurFondVertClair.Text = "Vert clair"
        '
        'MenuCouleurFondVertFoncé
        '
        Me.MenuCouleurFondVertFoncé.Image = CType(resources.GetObject("MenuCouleurFondVertFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondVertFoncé.Name = "MenuCouleurFondVertFoncé"
        Me.MenuCouleurFondVertFoncé.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurFondVertFoncé.Text = "Vert foncé"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondBleuClair, Me.MenuCouleurFondBleuFoncé})
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem19.Text = "Bleu"
        '
        'MenuCouleurFondBleuClair
        '
        Me.MenuCouleurFondBleuClair.Image = CType(resources.GetObject("MenuCouleurFondBleuClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondBleuClair.Name = "MenuCouleurFondBleuClair"
        Me.MenuCouleurFondBleuClair.Size = New System.Drawing.Size(130, 22)
        Me.MenuCouleurFondBleuClair.Text = "Bleu clair"
        '
        'MenuCouleurFondBleuFoncé
        '
        Me.MenuCouleurFondBleuFoncé.Image = CType(resources.GetObject("MenuCouleurFondBleuFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondBleuFoncé.Name = "MenuCouleurFondBleuFoncé"
        Me.MenuCouleurFondBleuFoncé.Size = New System.Drawing.Size(130, 22)
        Me.MenuCouleurFondBleuFoncé.Text = "Bleu foncé"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondGrisClair, Me.MenuCouleurFondGrisFoncé})
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem21.Text = "Gris"
        '
        'MenuCouleurFondGrisClair
        '
        Me.MenuCouleurFondGrisClair.Image = CType(resources.GetObject("MenuCouleurFondGrisClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondGrisClair.Name = "MenuCouleurFondGrisClair"
        Me.MenuCouleurFondGrisClair.Size = New System.Drawing.Size(127, 22)
        Me.MenuCouleurFondGrisClair.Text = "Gris clair"
        '
        'MenuCouleurFondGrisFoncé
        '
        Me.MenuCouleurFondGrisFoncé.Image = CType(resources.GetObject("MenuCouleurFondGrisFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondGrisFoncé.Name = "MenuCouleurFondGrisFoncé"
        Me.MenuCouleurFondGrisFoncé.Size = New System.Drawing.Size(127, 22)
        Me.MenuCouleurFondGrisFoncé.Text = "Gris foncé"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(118, 6)
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondMagentaClair, Me.MenuCouleurFondMagentaFoncé})
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem29.Text = "Magenta"
        '
        'MenuCouleurFondMagentaClair
        '
        Me.MenuCouleurFondMagentaClair.Image = CType(resources.GetObject("MenuCouleurFondMagentaClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondMagentaClair.Name = "MenuCouleurFondMagentaClair"
        Me.MenuCouleurFondMagentaClair.Size = New System.Drawing.Size(154, 22)
        Me.MenuCouleurFondMagentaClair.Text = "Magenta clair"
        '
        'MenuCouleurFondMagentaFoncé
        '
        Me.MenuCouleurFondMagentaFoncé.Image = CType(resources.GetObject("MenuCouleurFondMagentaFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondMagentaFoncé.Name = "MenuCouleurFondMagentaFoncé"
        Me.MenuCouleurFondMagentaFoncé.Size = New System.Drawing.Size(154, 22)
        Me.MenuCouleurFondMagentaFoncé.Text = "Magenta foncé"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondCyanClair, Me.MenuCouleurFondCyanFoncé})
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem32.Text = "Cyan"
        '
        'MenuCouleurFondCyanClair
        '
        Me.MenuCouleurFondCyanClair.Image = CType(resources.GetObject("MenuCouleurFondCyanClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondCyanClair.Name = "MenuCouleurFondCyanClair"
        Me.MenuCouleurFondCyanClair.Size = New System.Drawing.Size(134, 22)
        Me.MenuCouleurFondCyanClair.Text = "Cyan clair"
        '
        'MenuCouleurFondCyanFoncé
        '
        Me.MenuCouleurFondCyanFoncé.Image = CType(resources.GetObject("MenuCouleurFondCyanFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondCyanFoncé.Name = "MenuCouleurFondCyanFoncé"
        Me.MenuCouleurFondCyanFoncé.Size = New System.Drawing.Size(134, 22)
        Me.MenuCouleurFondCyanFoncé.Text = "Cyan foncé"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(203, 6)
        '
        'CouleurDuTexteToolStripMenuItem
        '
        Me.CouleurDuTexteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NoirToolStripMenuItem, Me.BlancToolStripMenuItem, Me.ToolStripSeparator6, Me.JauneToolStripMenuItem, Me.RougeToolStripMenuItem, Me.VertToolStripMenuItem, Me.BleuToolStripMenuItem, Me.GrisToolStripMenuItem, Me.ToolStripSeparator4, Me.MagentaToolStripMenuItem, Me.CyanToolStripMenuItem, Me.ToolStripSeparator5})
        Me.CouleurDuTexteToolStripMenuItem.Name = "CouleurDuTexteToolStripMenuItem"
        Me.CouleurDuTexteToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.CouleurDuTexteToolStripMenuItem.Text = "Couleur du texte"
        '
        'NoirToolStripMenuItem
        '
        Me.NoirToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteNoir})
        Me.NoirToolStripMenuItem.Name = "NoirToolStripMenuItem"
        Me.NoirToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.NoirToolStripMenuItem.Text = "Noir"
        '
        'MenuCouleurTexteNoir
        '
        Me.MenuCouleurTexteNoir.Image = CType(resources.GetObject("MenuCouleurTexteNoir.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteNoir.Name = "MenuCouleurTexteNoir"
        Me.MenuCouleurTexteNoir.Size = New System.Drawing.Size(97, 22)
        Me.MenuCouleurTexteNoir.Text = "Noir"
        '
        'BlancToolStripMenuItem
        '
        Me.BlancToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteBlanc})
        Me.BlancToolStripMenuItem.Name = "BlancToolStripMenuItem"
        Me.BlancToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.BlancToolStripMenuItem.Text = "Blanc"
        '
        'MenuCouleurTexteBlanc
        '
        Me.MenuCouleurTexteBlanc.Image = CType(resources.GetObject("MenuCouleurTexteBlanc.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteBlanc.Name = "MenuCouleurTexteBlanc"
        Me.MenuCouleurTexteBlanc.Size = New System.Drawing.Size(103, 22)
        Me.MenuCouleurTexteBlanc.Text = "Blanc"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(118, 6)
        '
        'JauneToolStripMenuItem
        '
        Me.JauneToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteJaune, Me.MenuCouleurTexteJauneVert})
        Me.JauneToolStripMenuItem.Name = "JauneToolStripMenuItem"
        Me.JauneToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.JauneToolStripMenuItem.Text = "Jaune"
        '
        'MenuCouleurTexteJaune
        '
        Me.MenuCouleurTexteJaune.Image = CType(resources.GetObject("MenuCouleurTexteJaune.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteJaune.Name = "MenuCouleurTexteJaune"
        Me.MenuCouleurTexteJaune.Size = New System.Drawing.Size(139, 22)
        Me.MenuCouleurTexteJaune.Text = "Jaune Clair"
        '
        'MenuCouleurTexteJauneVert
        '
        Me.MenuCouleurTexteJauneVert.Image = CType(resources.GetObject("MenuCouleurTexteJauneVert.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteJauneVert.Name = "MenuCouleurTexteJauneVert"
        Me.MenuCouleurTexteJauneVert.Size = New System.Drawing.Size(139, 22)
        Me.MenuCouleurTexteJauneVert.Text = "Jaune Foncé"
        '
        'RougeToolStripMenuItem
        '
        Me.RougeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteRougeClair, Me.MenuCouleurTexteRougeFoncé})
        Me.RougeToolStripMenuItem.Name = "RougeToolStripMenuItem"
        Me.RougeToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.RougeToolStripMenuItem.Text = "Rouge"
        '
        'MenuCouleurTexteRougeClair
        '
        Me.MenuCouleurTexteRougeClair.Image = CType(resources.GetObject("MenuCouleurTexteRougeClair.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteRougeClair.Name = "MenuCouleurTexteRougeClair"
        Me.MenuCouleurTexteRougeClair.Size = New System.Drawing.Size(141, 22)
        Me.MenuCouleurTexteRougeClair.Text = "Rouge clair"
        '
        'MenuCouleurTexteRougeFoncé
        '
        Me.MenuCouleurTexteRougeFoncé.Image = CType(resources.GetObject("MenuCouleurTexteRougeFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteRougeFoncé.Name = "MenuCouleurTexteRougeFoncé"
        Me.MenuCouleurTexteRougeFoncé.Size = New System.Drawing.Size(141, 22)
        Me.MenuCouleurTexteRougeFoncé.Text = "Rouge foncé"
        '
        'VertToolStripMenuItem
        '
        Me.VertToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteVertClair, Me.MenuCouleurTexteVertFoncé})
        Me.VertToolStripMenuItem.Name = "VertToolStripMenuItem"
        Me.VertToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.VertToolStripMenuItem.Text = "Vert"
        '
        'MenuCouleurTexteVertClair
        '
        Me.MenuCouleurTexteVertClair.Image = CType(resources.GetObject("MenuCouleurTexteVertClair.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteVertClair.Name = "MenuCouleurTexteVertClair"
        Me.MenuCouleurTexteVertClair.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurTexteVertClair.Text = "Vert clair"
        '
        'MenuCouleurTexteVertFoncé
        '
        Me.MenuCouleurTexteVertFoncé.Image = CType(resources.GetObject("MenuCouleurTexteVertFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteVertFoncé.Name = "MenuCouleurTexteVertFoncé"
        Me.MenuCouleurTexteVertFoncé.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurTexteVertFoncé.Text = "Vert foncé"
        '
        'BleuToolStripMenuItem
        '
        Me.BleuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteBleuClair, Me.MenuCouleurTexteBleuFoncé})
        Me.BleuToolStripMenuItem.Name = "BleuToolStripMenuItem"
        Me.BleuToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.BleuToolStripMenuItem.Text = "Bleu"
        '
        'MenuCouleurTexteBleuClair
        '
        Me.MenuCouleurTexteBleuClair.Image = CType(resources.GetObject("MenuCouleurTexteBleuClair.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteBleuClair.Name = "MenuCouleurTexteBleuClair"
        Me.MenuCouleurTexteBleuClair.Size = New System.Drawing.Size(130, 22)
        Me.MenuCouleurTexteBleuClair.Text = "Bleu clair"
        '
        'MenuCouleurTexteBleuFoncé
        '
        Me.MenuCouleurTexteBleuFoncé.Image = CType(resources.GetObject("MenuCouleurTexteBleuFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteBleuFoncé.Name = "MenuCouleurTexteBleuFoncé"
        Me.MenuCouleurTexteBleuFoncé.Size = New System.Drawing.Size(130, 22)
        Me.MenuCouleurTexteBleuFoncé.Text = "Bleu foncé"
        '
        'GrisToolStripMenuItem
        '
        Me.GrisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteGrisClair, Me.MenuCouleurTexteGrisFoncé})
        Me.GrisToolStripMenuItem.Name = "GrisToolStripMenuItem"
        Me.GrisToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.GrisToolStripMenuItem.Text = "Gris"
        '
        'MenuCouleurTexteGrisClair
        '
        Me.MenuCouleurTexteGrisClair.Image = CType(resources.GetObject("MenuCouleurTexteGrisClair.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteGrisClair.Name = "MenuCouleurTexteGrisClair"
        Me.MenuCouleurTexteGrisClair.Size = New System.Drawing.Size(127, 22)
        Me.MenuCouleurTexteGrisClair.Text = "Gris clair"
        '
        'MenuCouleurTexteGrisFoncé
        '
        Me.MenuCouleurTexteGrisFoncé.Image = CType(resources.GetObject("MenuCouleurTexteGrisFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteGrisFoncé.Name = "MenuCouleurTexteGrisFoncé"
        Me.MenuCouleurTexteGrisFoncé.Size = New System.Drawing.Size(127, 22)
        Me.MenuCouleurTexteGrisFoncé.Text = "Gris foncé"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(118, 6)
        '
        'MagentaToolStripMenuItem
        '
        Me.MagentaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteMagentaClair, Me.MenuCouleurTexteMagentaFoncé})
        Me.MagentaToolStripMenuItem.Name = "MagentaToolStripMenuItem"
        Me.MagentaToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.MagentaToolStripMenuItem.Text = "Magenta"
        '
        'MenuCouleurTexteMagentaClair
        '
        Me.MenuCouleurTexteMagentaClair.Image = CType(resources.GetObject("MenuCouleurTexteMagentaClair.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteMagentaClair.Name = "MenuCouleurTexteMagentaClair"
        Me.MenuCouleurTexteMagentaClair.Size = New System.Drawing.Size(154, 22)
        Me.MenuCouleurTexteMagentaClair.Text = "Magenta clair"
        '
        'MenuCouleurTexteMagentaFoncé
        '
        Me.MenuCouleurTexteMagentaFoncé.Image = CType(resources.GetObject("MenuCouleurTexteMagentaFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteMagentaFoncé.Name = "MenuCouleurTexteMagentaFoncé"
        Me.MenuCouleurTexteMagentaFoncé.Size = New System.Drawing.Size(154, 22)
        Me.MenuCouleurTexteMagentaFoncé.Text = "Magenta foncé"
        '
        'CyanToolStripMenuItem
        '
        Me.CyanToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurTexteCyanClair, Me.MenuCouleurTexteCyanFoncé})
        Me.CyanToolStripMenuItem.Name = "CyanToolStripMenuItem"
        Me.CyanToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.CyanToolStripMenuItem.Text = "Cyan"
        '
        'MenuCouleurTexteCyanClair
        '
        Me.MenuCouleurTexteCyanClair.Image = CType(resources.GetObject("MenuCouleurTexteCyanClair.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteCyanClair.Name = "MenuCouleurTexteCyanClair"
        Me.MenuCouleurTexteCyanClair.Size = New System.Drawing.Size(134, 22)
        Me.MenuCouleurTexteCyanClair.Text = "Cyan clair"
        '
        'MenuCouleurTexteCyanFoncé
        '
        Me.MenuCouleurTexteCyanFoncé.Image = CType(resources.GetObject("MenuCouleurTexteCyanFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurTexteCyanFoncé.Name = "MenuCouleurTexteCyanFoncé"
        Me.MenuCouleurTexteCyanFoncé.Size = New System.Drawing.Size(134, 22)
        Me.MenuCouleurTexteCyanFoncé.Text = "Cyan foncé"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(118, 6)
        '
        'CouleurDuFondDuTexteToolStripMenuItem
        '
        Me.CouleurDuFondDuTexteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem3, Me.ToolStripSeparator7, Me.ToolStripMenuItem5, Me.ToolStripMenuItem8, Me.ToolStripMenuItem11, Me.ToolStripMenuItem14, Me.ToolStripMenuItem17, Me.ToolStripSeparator8, Me.ToolStripMenuItem20, Me.ToolStripMenuItem23})
        Me.CouleurDuFondDuTexteToolStripMenuItem.Name = "CouleurDuFondDuTexteToolStripMenuItem"
        Me.CouleurDuFondDuTexteToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.CouleurDuFondDuTexteToolStripMenuItem.Text = "Couleur du fond du texte"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteNoir})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem1.Text = "Noir"
        '
        'MenuCouleurFondTexteNoir
        '
        Me.MenuCouleurFondTexteNoir.Image = CType(resources.GetObject("MenuCouleurFondTexteNoir.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteNoir.Name = "MenuCouleurFondTexteNoir"
        Me.MenuCouleurFondTexteNoir.Size = New System.Drawing.Size(97, 22)
        Me.MenuCouleurFondTexteNoir.Text = "Noir"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteBlanc})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem3.Text = "Blanc"
        '
        'MenuCouleurFondTexteBlanc
        '
        Me.MenuCouleurFondTexteBlanc.Image = CType(resources.GetObject("MenuCouleurFondTexteBlanc.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteBlanc.Name = "MenuCouleurFondTexteBlanc"
        Me.MenuCouleurFondTexteBlanc.Size = New System.Drawing.Size(103, 22)
        Me.MenuCouleurFondTexteBlanc.Text = "Blanc"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(118, 6)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteJaune, Me.MenuCouleurFondTexteJauneVert})
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem5.Text = "Jaune"
        '
        'MenuCouleurFondTexteJaune
        '
        Me.MenuCouleurFondTexteJaune.Image = CType(resources.GetObject("MenuCouleurFondTexteJaune.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteJaune.Name = "MenuCouleurFondTexteJaune"
        Me.MenuCouleurFondTexteJaune.Size = New System.Drawing.Size(139, 22)
        Me.MenuCouleurFondTexteJaune.Text = "Jaune Clair"
        '
        'MenuCouleurFondTexteJauneVert
        '
        Me.MenuCouleurFondTexteJauneVert.Image = CType(resources.GetObject("MenuCouleurFondTexteJauneVert.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteJauneVert.Name = "MenuCouleurFondTexteJauneVert"
        Me.MenuCouleurFondTexteJauneVert.Size = New System.Drawing.Size(139, 22)
        Me.MenuCouleurFondTexteJauneVert.Text = "Jaune Foncé"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteRougeClair, Me.MenuCouleurFondTexteRougeFoncé})
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem8.Text = "Rouge"
        '
        'MenuCouleurFondTexteRougeClair
        '
        Me.MenuCouleurFondTexteRougeClair.Image = CType(resources.GetObject("MenuCouleurFondTexteRougeClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteRougeClair.Name = "MenuCouleurFondTexteRougeClair"
        Me.MenuCouleurFondTexteRougeClair.Size = New System.Drawing.Size(141, 22)
        Me.MenuCouleurFondTexteRougeClair.Text = "Rouge clair"
        '
        'MenuCouleurFondTexteRougeFoncé
        '
        Me.MenuCouleurFondTexteRougeFoncé.Image = CType(resources.GetObject("MenuCouleurFondTexteRougeFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteRougeFoncé.Name = "MenuCouleurFondTexteRougeFoncé"
        Me.MenuCouleurFondTexteRougeFoncé.Size = New System.Drawing.Size(141, 22)
        Me.MenuCouleurFondTexteRougeFoncé.Text = "Rouge foncé"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteVertClair, Me.MenuCouleurFondTexteVertFoncé})
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem11.Text = "Vert"
        '
        'MenuCouleurFondTexteVertClair
        '
        Me.MenuCouleurFondTexteVertClair.Image = CType(resources.GetObject("MenuCouleurFondTexteVertClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteVertClair.Name = "MenuCouleurFondTexteVertClair"
        Me.MenuCouleurFondTexteVertClair.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurFondTexteVertClair.Text = "Vert clair"
        '
        'MenuCouleurFondTexteVertFoncé
        '
        Me.MenuCouleurFondTexteVertFoncé.Image = CType(resources.GetObject("MenuCouleurFondTexteVertFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteVertFoncé.Name = "MenuCouleurFondTexteVertFoncé"
        Me.MenuCouleurFondTexteVertFoncé.Size = New System.Drawing.Size(128, 22)
        Me.MenuCouleurFondTexteVertFoncé.Text = "Vert foncé"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteBleuClair, Me.MenuCouleurFondTexteBleuFoncé})
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem14.Text = "Bleu"
        '
        'MenuCouleurFondTexteBleuClair
        '
        Me.MenuCouleurFondTexteBleuClair.Image = CType(resources.GetObject("MenuCouleurFondTexteBleuClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteBleuClair.Name = "MenuCouleurFondTexteBleuClair"
        Me.MenuCouleurFondTexteBleuClair.Size = New System.Drawing.Size(130, 22)
        Me.MenuCouleurFondTexteBleuClair.Text = "Bleu clair"
        '
        'MenuCouleurFondTexteBleuFoncé
        '
        Me.MenuCouleurFondTexteBleuFoncé.Image = CType(resources.GetObject("MenuCouleurFondTexteBleuFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteBleuFoncé.Name = "MenuCouleurFondTexteBleuFoncé"
        Me.MenuCouleurFondTexteBleuFoncé.Size = New System.Drawing.Size(130, 22)
        Me.MenuCouleurFondTexteBleuFoncé.Text = "Bleu foncé"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteGrisClair, Me.MenuCouleurFondTexteGrisFoncé})
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem17.Text = "Gris"
        '
        'MenuCouleurFondTexteGrisClair
        '
        Me.MenuCouleurFondTexteGrisClair.Image = CType(resources.GetObject("MenuCouleurFondTexteGrisClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteGrisClair.Name = "MenuCouleurFondTexteGrisClair"
        Me.MenuCouleurFondTexteGrisClair.Size = New System.Drawing.Size(127, 22)
        Me.MenuCouleurFondTexteGrisClair.Text = "Gris clair"
        '
        'MenuCouleurFondTexteGrisFoncé
        '
        Me.MenuCouleurFondTexteGrisFoncé.Image = CType(resources.GetObject("MenuCouleurFondTexteGrisFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteGrisFoncé.Name = "MenuCouleurFondTexteGrisFoncé"
        Me.MenuCouleurFondTexteGrisFoncé.Size = New System.Drawing.Size(127, 22)
        Me.MenuCouleurFondTexteGrisFoncé.Text = "Gris foncé"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(118, 6)
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteMagentaClair, Me.MenuCouleurFondTexteMagentaFoncé})
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem20.Text = "Magenta"
        '
        'MenuCouleurFondTexteMagentaClair
        '
        Me.MenuCouleurFondTexteMagentaClair.Image = CType(resources.GetObject("MenuCouleurFondTexteMagentaClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteMagentaClair.Name = "MenuCouleurFondTexteMagentaClair"
        Me.MenuCouleurFondTexteMagentaClair.Size = New System.Drawing.Size(154, 22)
        Me.MenuCouleurFondTexteMagentaClair.Text = "Magenta clair"
        '
        'MenuCouleurFondTexteMagentaFoncé
        '
        Me.MenuCouleurFondTexteMagentaFoncé.Image = CType(resources.GetObject("MenuCouleurFondTexteMagentaFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteMagentaFoncé.Name = "MenuCouleurFondTexteMagentaFoncé"
        Me.MenuCouleurFondTexteMagentaFoncé.Size = New System.Drawing.Size(154, 22)
        Me.MenuCouleurFondTexteMagentaFoncé.Text = "Magenta foncé"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCouleurFondTexteCyanClair, Me.MenuCouleurFondTexteCyanFoncé})
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem23.Text = "Cyan"
        '
        'MenuCouleurFondTexteCyanClair
        '
        Me.MenuCouleurFondTexteCyanClair.Image = CType(resources.GetObject("MenuCouleurFondTexteCyanClair.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteCyanClair.Name = "MenuCouleurFondTexteCyanClair"
        Me.MenuCouleurFondTexteCyanClair.Size = New System.Drawing.Size(134, 22)
        Me.MenuCouleurFondTexteCyanClair.Text = "Cyan clair"
        '
        'MenuCouleurFondTexteCyanFoncé
        '
        Me.MenuCouleurFondTexteCyanFoncé.Image = CType(resources.GetObject("MenuCouleurFondTexteCyanFoncé.Image"), System.Drawing.Image)
        Me.MenuCouleurFondTexteCyanFoncé.Name = "MenuCouleurFondTexteCyanFoncé"
        Me.MenuCouleurFondTexteCyanFoncé.Size = New System.Drawing.Size(134, 22)
        Me.MenuCouleurFondTexteCyanFoncé.Text = "Cyan foncé"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauToolStripMenuItem, Me.ToolStripSeparator12, Me.OuvrirToolStripMenuItem, Me.ToolStripSeparator20, Me.EnregistrerToolStripMenuItem, Me.EnregistrerSousToolStripMenuItem, Me.ToolStripSeparator13, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FichierToolStripMenuItem.Text = "Fichier"
        '
        'NouveauToolStripMenuItem
        '
        Me.NouveauToolStripMenuItem.Image = CType(resources.GetObject("NouveauToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouveauToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NouveauToolStripMenuItem.Name = "NouveauToolStripMenuItem"
        Me.NouveauToolStripMenuItem.Size = New System.Drawing.Size(174, 38)
        Me.NouveauToolStripMenuItem.Text = "Nouveau"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(171, 6)
        '
        'OuvrirToolStripMenuItem
        '
        Me.OuvrirToolStripMenuItem.Image = CType(resources.GetObject("OuvrirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OuvrirToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OuvrirToolStripMenuItem.Name = "OuvrirToolStripMenuItem"
        Me.OuvrirToolStripMenuItem.Size = New System.Drawing.Size(174, 38)
        Me.OuvrirToolStripMenuItem.Text = "Ouvrir"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(171, 6)
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Image = CType(resources.GetObject("EnregistrerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnregistrerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(174, 38)
        Me.EnregistrerToolStripMenuItem.Text = "Enregistrer"
        '
        'EnregistrerSousToolStripMenuItem
        '
        Me.EnregistrerSousToolStripMenuItem.Image = CType(resources.GetObject("EnregistrerSousToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnregistrerSousToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EnregistrerSousToolStripMenuItem.Name = "EnregistrerSousToolStripMenuItem"
        Me.EnregistrerSousToolStripMenuItem.Size = New System.Drawing.Size(174, 38)
        Me.EnregistrerSousToolStripMenuItem.Text = "Enregistrer Sous"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(171, 6)
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Image = CType(resources.GetObject("QuitterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.QuitterToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(174, 38)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'EditionToolStripMenuItem
        '
        Me.EditionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnnulerToolStripMenuItem, Me.RestaurerToolStripMenuItem, Me.ToolStripSeparator14, Me.CouperToolStripMenuItem, Me.CopierToolStripMenuItem, Me.CollerToolStripMenuItem, Me.ToolStripSeparator15, Me.SupprimerToolStripMenuItem, Me.ToolStripSeparator16, Me.SélectionnerTousToolStripMenuItem})
        Me.EditionToolStripMenuItem.Name = "EditionToolStripMenuItem"
        Me.EditionToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.EditionToolStripMenuItem.Text = "Edition"
        '
        'AnnulerToolStripMenuItem
        '
        Me.AnnulerToolStripMenuItem.Image = CType(resources.GetObject("AnnulerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AnnulerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AnnulerToolStripMenuItem.Name = "AnnulerToolStripMenuItem"
        Me.AnnulerToolStripMenuItem.Size = New System.Drawing.Size(184, 38)
        Me.AnnulerToolStripMenuItem.Text = "Annuler"
        '
        'RestaurerToolStripMenuItem
        '
        Me.RestaurerToolStripMenuItem.Image = CType(resources.GetObject("RestaurerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RestaurerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RestaurerToolStripMenuItem.Name = "RestaurerToolStripMenuItem"
        Me.RestaurerToolStripMenuItem.Size = New System.Drawing.Size(184, 38)
        Me.RestaurerToolStripMenuItem.Text = "Restaurer"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(181, 6)
        '
        'CouperToolStripMenuItem
        '
        Me.CouperToolStripMenuItem.Image = CType(resources.GetObject("CouperToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CouperToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CouperToolStripMenuItem.Name = "CouperToolStripMenuItem"
        Me.CouperToolStripMenuItem.Size = New System.Drawing.Size(184, 38)
        Me.CouperToolStripMenuItem.Text = "Couper"
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = CType(resources.GetObject("CopierToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopierToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(184, 38)
        Me.CopierToolStripMenuItem.Text = "Copier"
        '
        'CollerToolStripMenuItem
        '
        Me.CollerToolStripMenuItem.Image = CType(resources.GetObject("CollerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CollerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CollerToolStripMenuItem.Name = "CollerToolStripMenuItem"
        Me.CollerToolStripMenuItem.Size = New System.Drawing.Size(184, 38)
        Me.CollerToolStripMenuItem.Text = "Coller"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(181, 6)
        '
        'SupprimerToolStripMenuItem
        '
        Me.SupprimerToolStripMenuItem.Image = CType(resources.GetObject("SupprimerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SupprimerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SupprimerToolStripMenuItem.Name = "SupprimerToolStripMenuItem"
        Me.SupprimerToolStripMenuItem.Size = New System.Drawing.Size(184, 38)
        Me.SupprimerToolStripMenuItem.Text = "Supprimer"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(181, 6)
        '
        'SélectionnerTousToolStripMenuItem
        '
        Me.SélectionnerTousToolStripMenuItem.Image = CType(resources.GetObject("SélectionnerTousToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SélectionnerTousToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SélectionnerTousToolStripMenuItem.Name = "SélectionnerTousToolStripMenuItem"
        Me.SélectionnerTousToolStripMenuItem.Size = New System.Drawing.Size(184, 38)
        Me.SélectionnerTousToolStripMenuItem.Text = "Sélectionner Tous"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PréférencesToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'PréférencesToolStripMenuItem
        '
        Me.PréférencesToolStripMenuItem.Image = CType(resources.GetObject("PréférencesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PréférencesToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PréférencesToolStripMenuItem.Name = "PréférencesToolStripMenuItem"
        Me.PréférencesToolStripMenuItem.Size = New System.Drawing.Size(164, 38)
        Me.PréférencesToolStripMenuItem.Text = "Préfférences..."
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AideToolStripMenuItem1, Me.ToolStripSeparator17, Me.AProposToolStripMenuItem})
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.AideToolStripMenuItem.Text = "Aide"
        '
        'AideToolStripMenuItem1
        '
        Me.AideToolStripMenuItem1.Image = CType(resources.GetObject("AideToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AideToolStripMenuItem1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AideToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AideToolStripMenuItem1.Name = "AideToolStripMenuItem1"
        Me.AideToolStripMenuItem1.Size = New System.Drawing.Size(147, 38)
        Me.AideToolStripMenuItem1.Text = "Aide"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(144, 6)
        '
        'AProposToolStripMenuItem
        '
        Me.AProposToolStripMenuItem.Image = CType(resources.GetObject("AProposToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AProposToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AProposToolStripMenuItem.Name = "AProposToolStripMenuItem"
        Me.AProposToolStripMenuItem.Size = New System.Drawing.Size(147, 38)
        Me.AProposToolStripMenuItem.Text = "A propos..."
        '
        'MenuPrincipale
        '
        Me.MenuPrincipale.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MenuPrincipale.AutoSize = False
        Me.MenuPrincipale.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuPrincipale.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MenuPrincipale.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuPrincipale.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.EditionToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.AideToolStripMenuItem})
        Me.MenuPrincipale.Location = New System.Drawing.Point(0, 0)
        Me.MenuPrincipale.Name = "MenuPrincipale"
        Me.MenuPrincipale.Size = New System.Drawing.Size(681, 24)
        Me.MenuPrincipale.TabIndex = 1
        Me.MenuPrincipale.Text = "MenuPrincipale"
        '
        'MenuOptionAperçus
        '
        Me.MenuOptionAperçus.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MenuOptionAperçus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuOuvrirAperçus, Me.ToolStripSeparator18, Me.MenuActualiserAperçus, Me.ToolStripSeparator19, Me.MenuFermerAperçus})
        Me.MenuOptionAperçus.Name = "MenuOptionAperçus"
        Me.MenuOptionAperçus.Size = New System.Drawing.Size(143, 130)
        '
        'MenuOuvrirAperçus
        '
        Me.MenuOuvrirAperçus.Image = CType(resources.GetObject("MenuOuvrirAperçus.Image"), System.Drawing.Image)
        Me.MenuOuvrirAperçus.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuOuvrirAperçus.Name = "MenuOuvrirAperçus"
        Me.MenuOuvrirAperçus.Size = New System.Drawing.Size(142, 38)
        Me.MenuOuvrirAperçus.Text = "Ouvir"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(139, 6)
        '
        'MenuActualiserAperçus
        '
        Me.MenuActualiserAperçus.Image = CType(resources.GetObject("MenuActualiserAperçus.Image"), System.Drawing.Image)
        Me.MenuActualiserAperçus.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuActualiserAperçus.Name = "MenuActualiserAperçus"
        Me.MenuActualiserAperçus.Size = New System.Drawing.Size(142, 38)
        Me.MenuActualiserAperçus.Text = "Actualiser"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(139, 6)
        '
        'MenuFermerAperçus
        '
        Me.MenuFermerAperçus.Image = CType(resources.GetObject("MenuFermerAperçus.Image"), System.Drawing.Image)
        Me.MenuFermerAperçus.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuFermerAperçus.Name = "MenuFermerAperçus"
        Me.MenuFermerAperçus.Size = New System.Drawing.Size(142, 38)
        Me.MenuFermerAperçus.Text = "Fermer"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = "Fichier Texte|*.txt|Fichier Rtf|*.rtf|Tous les fichiers|*.*"
        Me.OpenFileDialog.Title = "Veuillez choisir le ficher à ouvrir"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "rtf"
        Me.SaveFileDialog.Filter = "Fichier Texte|*.txt|Fichier Rtf|*.rtf"
        Me.SaveFileDialog.RestoreDirectory = True
        Me.SaveFileDialog.ShowHelp = True
        Me.SaveFileDialog.Title = "Veuillez choisir le nom du fichier à enregistrer"
        '
        'BoutonAperçus
        '
        Me.BoutonAperçus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BoutonAperçus.ContextMenuStrip = Me.MenuOptionAperçus
        Me.BoutonAperçus.Location = New System.Drawing.Point(8, 449)
        Me.BoutonAperçus.Name = "BoutonAperçus"
        Me.BoutonAperçus.Size = New System.Drawing.Size(110, 48)
        Me.BoutonAperçus.StatePressed.Content.Padding = New System.Windows.Forms.Padding(2, 3, -1, -1)
        Me.BoutonAperçus.TabIndex = 109
        Me.BoutonAperçus.Values.Image = CType(resources.GetObject("BoutonAperçus.Values.Image"), System.Drawing.Image)
        Me.BoutonAperçus.Values.Text = "Aperçus"
        '
        'BoutonQuitter
        '
        Me.BoutonQuitter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BoutonQuitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BoutonQuitter.Location = New System.Drawing.Point(533, 449)
        Me.BoutonQuitter.Name = "BoutonQuitter"
        Me.BoutonQuitter.Size = New System.Drawing.Size(96, 48)
        Me.BoutonQuitter.StatePressed.Content.Padding = New System.Windows.Forms.Padding(2, 2, 0, 0)
        Me.BoutonQuitter.TabIndex = 108
        Me.BoutonQuitter.Values.Image = CType(resources.GetObject("BoutonQuitter.Values.Image"), System.Drawing.Image)
        Me.BoutonQuitter.Values.Text = " Quitter"
        '
        'BoutonValider
        '
        Me.BoutonValider.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BoutonValider.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BoutonValider.Location = New System.Drawing.Point(425, 449)
        Me.BoutonValider.Name = "BoutonValider"
        Me.BoutonValider.Size = New System.Drawing.Size(102, 48)
        Me.BoutonValider.StatePressed.Content.Padding = New System.Windows.Forms.Padding(2, 2, 0, 0)
        Me.BoutonValider.TabIndex = 107
        Me.BoutonValider.Values.Image = CType(resources.GetObject("BoutonValider.Values.Image"), System.Drawing.Image)
        Me.BoutonValider.Values.Text = " Valider"
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup1.Location = New System.Drawing.Point(0, 24)
        Me.KryptonGroup1.Margin = New System.Windows.Forms.Padding(0)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.RichTextBox1)
        Me.KryptonGroup1.Size = New System.Drawing.Size(637, 417)
        Me.KryptonGroup1.TabIndex = 106
        '
        'RichTextBox1
        '
        Me.RichTextBox1.AcceptsTab = True
        Me.RichTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.AutoWordSelection = True
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.ContextMenuStrip = Me.MenuContextuel
        Me.RichTextBox1.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox1.Location = New System.Drawing.Point(2, 3)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(630, 409)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'ConsolusMessageMaker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(637, 505)
        Me.Controls.Add(Me.BoutonAperçus)
        Me.Controls.Add(Me.BoutonQuitter)
        Me.Controls.Add(Me.BoutonValider)
        Me.Controls.Add(Me.KryptonGroup1)
        Me.Controls.Add(Me.MenuPrincipale)
        Me.MinimumSize = New System.Drawing.Size(353, 343)
        Me.Name = "ConsolusMessageMaker"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Message Consolus Maker 2.00 Béta 1"
        Me.MenuContextuel.ResumeLayout(False)
        Me.MenuPrincipale.ResumeLayout(False)
        Me.MenuPrincipale.PerformLayout()
        Me.MenuOptionAperçus.ResumeLayout(False)
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
