''' <summary>
''' Clicking the return button opens a new game window and hides this form without closing it.
''' </summary>
Public Class LoseForm

    Private Sub ReturnButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReturnButton.Click
        Dim f As BoatGameForm
        ' Each click creates another BoatGameForm.
        f = New BoatGameForm
        f.Show()
        Me.Hide()
    End Sub
End Class
