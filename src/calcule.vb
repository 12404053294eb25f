Public Class calcule

    Private Sub calcule_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The OK button hides the dialog; the board then reads the answer from reponse.
        reponse.Focus()
    End Sub
End Class
