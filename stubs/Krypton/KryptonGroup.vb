' Stand-in for the Krypton toolkit's KryptonGroup, which the NuGet registry here does not serve:
' a frame whose Panel holds the child controls and whose StateNormal.Back.Color1 paints it.

Public Class KryptonGroup
    Inherits Control
    Implements ISupportInitialize

    Public ReadOnly Property Panel As New KryptonGroupPanel
    Public ReadOnly Property StateNormal As PaletteDouble

    Public Sub New()
        StateNormal = New PaletteDouble(Me)
        Panel.Dock = DockStyle.Fill
        Controls.Add(Panel)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

End Class

Public Class KryptonGroupPanel
    Inherits Panel
    Implements ISupportInitialize

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

End Class

Public Class PaletteDouble

    Public ReadOnly Property Back As PaletteBack

    Friend Sub New(ByVal Groupe As Control)
        Back = New PaletteBack(Groupe)
    End Sub

End Class

Public Class PaletteBack

    Private ReadOnly Proprietaire As Control

    Friend Sub New(ByVal Groupe As Control)
        Proprietaire = Groupe
    End Sub

    ''' <summary>
    ''' Color1 reads and writes the group's BackColor directly, so an unset value gives that colour,
    ''' unlike Krypton, where an unset Color1 is Color.Empty.
    ''' </summary>
    Public Property Color1 As Color
        Get
            Return Proprietaire.BackColor
        End Get
        Set(ByVal value As Color)
            Proprietaire.BackColor = value
        End Set
    End Property

End Class
