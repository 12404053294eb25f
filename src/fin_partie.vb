''' <summary>
''' Shows the end-of-game labels in the language whose option is checked on b, and the valider
''' button hides the form.
''' </summary>
Public Class fin_partie

    Private Sub valider_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles valider.Click
        ' Hiding keeps this form instance, so a later Show does not raise Load again and the
        ' labels keep the language they first got.
        Me.Hide()

    End Sub

    Private Sub fin_partie_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The four checks are independent, so if several options are checked the last matching
        ' block wins. If none is checked, the labels keep their designer text.
        If b.francais.Checked = True Then
            Label3.Text = "NOMS"
            Label2.Text = "Points"
            Label1.Text = "Temps"
            Label4.Text = "Ceci est une version d'évaluation limitée"
        End If
        If b.allemand.Checked = True Then
            Label3.Text = "NAMES"
            Label2.Text = "Punkte"
            Label1.Text = "Zeit"
            Label4.Text = "Dies ist eine limitierte Testversion"
        End If
        If b.anglais.Checked = True Then
            Label3.Text = "NAMES"
            Label2.Text = "points"
            Label1.Text = "time"
            Label4.Text = "This is a limited trial version"
        End If
        If b.italien.Checked = True Then
            Label3.Text = "NOMI"
            Label2.Text = "Punti"
            Label1.Text = "tempo"
            Label4.Text = "Si tratta di una versione di prova limitata"
        End If
    End Sub

    Private Sub Label4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub
End Class
