''' <summary>
''' Holds the setup form's actions: saving the checked options and typed fields through ecrireINI,
''' starting a game, showing help and quitting. Saving writes each option as a section and key pair
''' whose value is "1", "0" or, for the two mode pairs, empty. Starting a game first makes sure an
''' operation is checked, then calls nouvellepartie on a before showing a modally, so jouer_Click
''' returns only when that dialog closes. Help picks its text from the checked language boxes.
''' </summary>
Public Class demaragejeu

    Private Sub enregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enregistrer.Click
        ' Writes every setting that form1 reads back at the next start, under the same sections and
        ' keys. A mode left unchecked is written empty, so that it comes back unchecked.
        ecrireINI("langue", "francais", IIf(francais.Checked, "1", "0"))
        ecrireINI("langue", "allemand", IIf(allemand.Checked, "1", "0"))
        ecrireINI("langue", "anglais", IIf(anglais.Checked, "1", "0"))
        ecrireINI("langue", "italien", IIf(italien.Checked, "1", "0"))
        ' The nested IIf gives three values: seul checked writes "1", otherwise a2 checked writes
        ' "0", otherwise the value is empty.
        ecrireINI("choix du mode", "seul", IIf(seul.Checked, "1", IIf(a2.Checked, "0", "")))
        ecrireINI("mode", "entrainement", IIf(entrainement.Checked, "1", IIf(jeu.Checked, "0", "")))
        ecrireINI("choix des operations", "addition", IIf(addition.Checked, "1", "0"))
        ecrireINI("choix des operations", "soustraction", IIf(soustraction.Checked, "1", "0"))
        ecrireINI("choix des operations", "division", IIf(division.Checked, "1", "0"))
        ecrireINI("choix des operations", "multiplication", IIf(multiplication.Checked, "1", "0"))
        ' Names and the difficulty are written exactly as typed, empty text included, so an empty
        ' name comes back empty.
        ecrireINI("joueurs", "nom1", nom1.Text)
        ecrireINI("joueurs", "nom2", nom2.Text)
        ecrireINI("joueurs", "nom3", nom3.Text)
        ecrireINI("dificulte", "niveau", dificulte.Text)
    End Sub

    Private Sub jouer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jouer.Click
        ' A game draws its calculations among the checked operations, so it needs one.
        If Not (addition.Checked Or soustraction.Checked Or division.Checked Or multiplication.Checked) Then
            ' Without this check, tirer's operation draw, which loops until it picks a checked
            ' operation, would never end; avertir(0) shows the first message instead and no game
            ' starts.
            c.avertir(0)
            Exit Sub
        End If
        ' nouvellepartie blanks the cells, zeroes the points and times and starts the timer, so it
        ' must run before the modal ShowDialog below.
        a.nouvellepartie()
        a.ShowDialog()
    End Sub

    Private Sub aide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aide.Click
        ' Separate Ifs as in fin_partie: with several checked, the last one wins; with none
        ' checked, the French text stays.
        Dim texte As String = "Choisissez le mode, les opérations et les chiffres de départ, puis cliquez sur Jouer." & vbCrLf & _
            "Cliquez sur une case libre et tapez le résultat du calcul : une bonne réponse vaut un point." & vbCrLf & _
            "La partie finit quand les 10 cases sont jouées ; le plus de points gagne."
        If allemand.Checked = True Then
            texte = "Wählen Sie den Modus, die Operationen und die Startzahlen, dann klicken Sie auf Spielen." & vbCrLf & _
                "Klicken Sie auf ein freies Feld und geben Sie das Ergebnis ein: eine richtige Antwort zählt einen Punkt." & vbCrLf & _
                "Das Spiel endet, wenn alle 10 Felder gespielt sind; die meisten Punkte gewinnen."
        End If
        If anglais.Checked = True Then
            texte = "Choose the mode, the operations and the starting figures, then click Play." & vbCrLf & _
                "Click a free cell and type the result of the calculation: a right answer scores a point." & vbCrLf & _
                "The game ends when all 10 cells are played; the most points win."
        End If
        If italien.Checked = True Then
            texte = "Scegliete il modo, le operazioni e le cifre di partenza, poi cliccate su Giocare." & vbCrLf & _
                "Cliccate su una casella libera e scrivete il risultato: una risposta giusta vale un punto." & vbCrLf & _
                "La partita finisce quando le 10 caselle sono giocate; vince chi ha più punti."
        End If
        ' The box's title is the help button's own caption.
        MsgBox(texte, MsgBoxStyle.Information, aide.Text)
    End Sub

    ''' <summary>
    ''' End stops the program at once, whatever forms are still open.
    ''' </summary>
    Private Sub Quitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Quitter.Click
        End
    End Sub
End Class
