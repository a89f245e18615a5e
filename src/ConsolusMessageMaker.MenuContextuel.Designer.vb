Partial Class ConsolusMessageMaker
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuContextuel As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Edition As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuAnnuler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRestaurer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCouper As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCopier As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuColler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuSupprimer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuSélectionnerTous As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Couleurs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CouleurDuTexteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteNoir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlancToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteBlanc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents JauneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteJaune As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteJauneVert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RougeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteRougeClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteRougeFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteVertClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteVertFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BleuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteBleuClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteBleuFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteGrisClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteGrisFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MagentaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteMagentaClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteMagentaFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CyanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteCyanClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurTexteCyanFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CouleurDuFondDuTexteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteNoir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteBlanc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteJaune As System.Windows.Forms.ToolStripMenuItem

End Class
