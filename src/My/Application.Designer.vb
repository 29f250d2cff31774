Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.My.Forms.BoatGameForm
        End Sub

    End Class

End Namespace
