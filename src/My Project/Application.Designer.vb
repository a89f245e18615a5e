Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MessageConsolusMaker.ConsolusMessageMaker
        End Sub

    End Class

End Namespace
