Public Class calcule

    Private Sub calcule_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The answer box takes the focus each time, so the player types at once; OK, or Enter,
        ' closes the dialog and the board reads reponse.
        reponse.Focus()
    End Sub
End Class
