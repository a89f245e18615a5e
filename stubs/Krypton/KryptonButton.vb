' Stand-in for the Krypton toolkit's KryptonButton and KryptonDropButton, which the NuGet
' registry here does not serve: plain WinForms buttons that show Values.Text and Values.Image.
' The drop button's ContextMenuStrip opens on a right click, as on any control.

Public Class KryptonButton
    Inherits Button

    Public ReadOnly Property Values As ButtonValues
    Public ReadOnly Property StatePressed As New PaletteTriple

    Public Sub New()
        Values = New ButtonValues(Me)
    End Sub

End Class

Public Class KryptonDropButton
    Inherits KryptonButton
End Class

Public Class ButtonValues

    Private ReadOnly Proprietaire As Button

    Friend Sub New(ByVal Bouton As Button)
        Proprietaire = Bouton
    End Sub

    Public Property Text As String
        Get
            Return Proprietaire.Text
        End Get
        Set(ByVal value As String)
            Proprietaire.Text = value
        End Set
    End Property

    Public Property Image As Image
        Get
            Return Proprietaire.Image
        End Get
        Set(ByVal value As Image)
            Proprietaire.Image = value
            Proprietaire.TextImageRelation = TextImageRelation.ImageBeforeText
        End Set
    End Property

End Class

Public Class PaletteTriple
    Public ReadOnly Property Content As New PaletteContent
End Class

Public Class PaletteContent
    Public Property Padding As Padding
End Class
