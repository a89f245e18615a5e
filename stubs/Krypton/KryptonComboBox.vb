' Stand-in for the Krypton toolkit's KryptonComboBox, which the NuGet registry here does not
' serve: a plain WinForms ComboBox that the designer code can initialise as ISupportInitialize.

Public Class KryptonComboBox
    Inherits ComboBox
    Implements ISupportInitialize

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

End Class
