' Declares a Windows Forms window whose controls are a main menu, a preview context menu, open and
' save file dialogs, Krypton toolkit buttons and a rich text box. Public fields hold the editor
' state that other code reads and writes: the console or graphical mode flag, the cursor offset,
' the code text, and the save file path and extension. Two kernel32 imports let the process open
' and release a Win32 console window. The constructor must build the controls before anything
' touches them, and Dispose releases the designer container before the base form.
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ConsolusMessageMaker
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is declared WithEvents, so a method can bind to its events with a Handles
    ''' clause instead of wiring them at run time with AddHandler.
    ''' </summary>
    Friend WithEvents MenuCouleurFondCyanClair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCouleurFondCyanFoncé As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveauToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnregistrerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnregistrerSousToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnnulerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestaurerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CouperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CollerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SupprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SélectionnerTousToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PréférencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AProposToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuPrincipale As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' The context menu for the previews groups three actions, open, refresh and close, with
    ''' separators between them.
    ''' </summary>
    Friend WithEvents MenuOptionAperçus As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuOuvrirAperçus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuActualiserAperçus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuFermerAperçus As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Both dialogs are kept as fields, so the same instance, with its last folder and filter, can
    ''' be reused across open and save commands.
    ''' </summary>
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OuvrirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' These buttons and the group come from the Krypton toolkit, so their look follows that
    ''' library's palette rather than the standard WinForms renderer.
    ''' </summary>
    Friend WithEvents BoutonAperçus As ComponentFactory.Krypton.Toolkit.KryptonDropButton
    Friend WithEvents BoutonQuitter As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BoutonValider As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox

    Public EtasConsole As Boolean = False  '"True" pour l'état console et "False" pour l'état graphique
    Public PositionCurseurEditeur As Int32 = 0    'le "0" coreespond a "la fin de du texte" d'ou "-1" qui correspond a "Un caractère en amont de la fin du texte"
    Public Code As String = ""    'contient le code
    Public FichierEnregistrement As String = ""
    Public FichierEnregistrementExtention As String = ""

    ''' <summary>
    ''' AllocConsole gives the process a new console and returns False if the process already has
    ''' one. FreeConsole detaches it again, so the two calls are meant to alternate as the mode
    ''' switches.
    ''' </summary>
    Public Declare Function AllocConsole Lib "kernel32.dll" () As Boolean
    Public Declare Auto Function FreeConsole Lib "kernel32.dll" () As Boolean

    ''' <summary>
    ''' InitializeComponent must run first, because the WithEvents fields stay Nothing until it
    ''' creates and assigns the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the container throws.
        Try
            ' When disposing is False, the call comes from the finalizer, and managed objects must
            ' not be touched. Components can be Nothing if no component was ever added to the
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
