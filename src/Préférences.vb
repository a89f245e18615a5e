''' <summary>
''' A form whose two button handlers each just close it, so confirming and cancelling behave the
''' same way.
''' </summary>
Public Class Préférences

    Private Sub Préférences_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Valider_Click(sender As System.Object, e As System.EventArgs) Handles Valider.Click

        Me.Close()


    End Sub

    Private Sub Annuler_Click(sender As System.Object, e As System.EventArgs) Handles Annuler.Click

        Me.Close()

    End Sub

End Class
