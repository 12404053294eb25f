Public Class alerte

    ''' <summary>
    ''' Shows message 0 (no operation checked) or 1 (wrong answer) in the checked language,
    ''' followed by the right calculation where one is given.
    ''' </summary>
    Public Sub avertir(ByVal numero As Integer, Optional ByVal correction As String = "")
        ' Separate Ifs as in fin_partie: with several checked, the last one wins; with none
        ' checked, the French texts stay.
        Dim textes() As String = {"Choisissez au moins une opération", "Mauvaise réponse", "Le bon résultat :"}
        If b.allemand.Checked = True Then
            textes = New String() {"Wählen Sie mindestens eine Operation", "Falsche Antwort", "Das richtige Ergebnis:"}
        End If
        If b.anglais.Checked = True Then
            textes = New String() {"Choose at least one operation", "Wrong answer", "The right result:"}
        End If
        If b.italien.Checked = True Then
            textes = New String() {"Scegliete almeno un'operazione", "Risposta sbagliata", "Il risultato giusto:"}
        End If
        message.Text = textes(numero)
        If correction <> "" Then message.Text &= vbCrLf & textes(2) & " " & correction
        Me.ShowDialog()
    End Sub
End Class
