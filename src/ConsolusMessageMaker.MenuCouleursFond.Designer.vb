Partial Class ConsolusMessageMaker
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuCouleurFondTexteJauneVert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteRougeClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteRougeFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteVertClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteVertFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteBleuClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteBleuFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteGrisClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteGrisFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteMagentaClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteMagentaFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteCyanClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondTexteCyanFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CouleurDeFondToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondNoir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondBlanc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondJaune As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondJauneVert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondRouge As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondRougeFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondVertClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondVertFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondBleuClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondBleuFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondGrisClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondGrisFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondMagentaClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondMagentaFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem

End Class
