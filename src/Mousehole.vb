''' <summary>
''' Yes stops the entire application at once through End, whereas ContinueJourney closes only this
''' form.
''' </summary>
Public Class Mousehole
    Private Sub Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Yes.Click
        End
    End Sub

    Private Sub ContinueJourney_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinueJourney.Click
        Me.Close()
    End Sub
End Class
