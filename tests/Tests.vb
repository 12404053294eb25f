''' <summary>
''' Plays the program's modal dialogs as a player would: each time one of the shared forms is
''' shown, the action that quand holds for it runs in the dialog's own message loop.
''' </summary>
Module Joueur
    ''' <summary>
    ''' Each form that becomes visible needs an entry here before it is shown, or the lookup throws;
    ''' a, c, d and f get theirs below, b gets its entry from Montrer or Demarrer.
    ''' </summary>
    Public quand As New Dictionary(Of Form, Action)
    Public questions As New List(Of String)
    Public alertes As New List(Of String)
    ' What the player types into calcule; Nothing types the right result.
    Public reponse As String

    Sub New()
        ' Keeps WinForms from installing its own synchronization context when the forms are
        ' created.
        WindowsFormsSynchronizationContext.AutoInstall = False
        For Each fenetre As Form In New Form() {a, b, c, d, f}
            AddHandler fenetre.VisibleChanged, Sub()
                                                   ' BeginInvoke posts the action instead of running it
                                                   ' here, so it runs once the form is shown and inside
                                                   ' the modal loop that ShowDialog starts.
                                                   If fenetre.Visible Then fenetre.BeginInvoke(New MethodInvoker(Sub() quand(fenetre)()))
                                               End Sub
        Next
        ' Clicks the cells in order; a click on a cell already played, as after the computer's
        ' turns, stops at the cell's own empty-text check.
        quand(a) = Sub()
                       For n As Integer = 1 To 10
                           CType(a.Controls("cellule" & n), Button).PerformClick()
                       Next
                   End Sub
        quand(c) = Sub()
                       alertes.Add(c.message.Text)
                       c.ok.PerformClick()
                   End Sub
        quand(d) = Sub()
                       questions.Add(d.question.Text)
                       ' Nothing types calcul, which tirer set just before d was shown, so every
                       ' answer is right; any other value is typed as given.
                       d.reponse.Text = If(reponse, CStr(calcul))
                       d.ok.PerformClick()
                   End Sub
        ' Closing the results lets finpartie go on and set the board's DialogResult.
        quand(f) = Sub() f.valider.PerformClick()
    End Sub

    ''' <summary>Checks on b the options named, and only those.</summary>
    Sub Cocher(ByVal options As String)
        For Each choix As Object In New Control() {b.seul, b.a2, b.entrainement, b.jeu, b.addition, b.soustraction, _
                b.division, b.multiplication, b.francais, b.allemand, b.anglais, b.italien}
            ' Padding both sides with spaces matches whole names only; Cocher("") leaves every box
            ' unchecked. Checked is reached late-bound since the list mixes control types.
            choix.Checked = (" " & options & " ").Contains(" " & choix.Name & " ")
        Next
    End Sub

    ''' <summary>Shows b, does action on it, then closes it.</summary>
    Sub Montrer(ByVal action As Action)
        quand(b) = Sub()
                       action()
                       ' Setting DialogResult on the modal b closes it, so ShowDialog below
                       ' returns only after action and the dialogs it opened have returned.
                       b.DialogResult = DialogResult.Cancel
                   End Sub
        b.ShowDialog()
    End Sub

    ''' <summary>Starts as the program does: form1's Load reads the settings and shows b.</summary>
    Sub Demarrer()
        ' form1's Load shows b; this entry closes it at once, and Using disposes form1 afterwards.
        quand(b) = Sub() b.DialogResult = DialogResult.Cancel
        Using splash As New form1
            splash.Show()
        End Using
    End Sub

    ''' <summary>Checks the options, then plays a whole game from b's jouer, answering avec.</summary>
    Sub Jouer(ByVal options As String, Optional ByVal avec As String = Nothing)
        Cocher(options)
        ' Nothing answers right; "" or "0" give wrong answers.
        reponse = avec
        questions.Clear()
        alertes.Clear()
        Montrer(Sub() b.jouer.PerformClick())
    End Sub
End Module

Public Class Demarrage
    <Fact>
    Sub Le_demarrage_restaure_les_reglages()
        ' Each entry is written as section, key and value before the start, which then reads them
        ' back; seul "0" restores a2 checked and entrainement "1" restores entrainement.
        For Each reglage As String In {"langue|francais|0", "langue|allemand|0", "langue|anglais|0", "langue|italien|1", _
                "choix du mode|seul|0", "mode|entrainement|1", "choix des operations|addition|0", _
                "choix des operations|soustraction|1", "choix des operations|division|1", "choix des operations|multiplication|0", _
                "joueurs|nom1|Anna", "joueurs|nom2|Marco", "joueurs|nom3|Robot", "dificulte|niveau|7"}
            Dim champs() As String = reglage.Split("|"c)
            ecrireINI(champs(0), champs(1), champs(2))
        Next
        ' Unchecking everything first shows the boxes come from the saved settings, not from
        ' earlier tests.
        Cocher("")
        Demarrer()
        Assert.True(b.italien.Checked And b.a2.Checked And b.entrainement.Checked And b.soustraction.Checked And b.division.Checked)
        Assert.False(b.francais.Checked Or b.seul.Checked Or b.jeu.Checked Or b.addition.Checked Or b.multiplication.Checked)
        ' The captions are compared with their trailing space.
        Assert.Equal({"Anna", "Marco", "Robot", "7", "Giocare ", "Controllo del gioco "}, _
                     {b.nom1.Text, b.nom2.Text, b.nom3.Text, b.dificulte.Text, b.jouer.Text, b.Text})
    End Sub
End Class

Public Class Reglages
    <Fact>
    Sub Enregistrer_puis_redemarrer_rend_chaque_reglage()
        Cocher("seul jeu addition multiplication allemand")
        b.nom1.Text = "Hans"
        b.nom2.Text = ""
        b.nom3.Text = "Rechner"
        b.dificulte.Text = "3"
        ' Saves these settings; the changes made below are never saved, so the start must bring
        ' back the saved ones.
        Montrer(Sub() b.enregistrer.PerformClick())
        Cocher("a2 entrainement division francais")
        b.nom1.Text = ""
        b.dificulte.Text = ""
        Demarrer()
        Assert.True(b.seul.Checked And b.jeu.Checked And b.addition.Checked And b.multiplication.Checked And b.allemand.Checked)
        Assert.False(b.a2.Checked Or b.entrainement.Checked Or b.division.Checked Or b.soustraction.Checked Or b.francais.Checked)
        Assert.Equal({"Hans", "", "Rechner", "3", "Spielen "}, {b.nom1.Text, b.nom2.Text, b.nom3.Text, b.dificulte.Text, b.jouer.Text})
    End Sub

    <Fact>
    Sub L_aide_parle_la_langue_cochee_ou_francais()
        Dim lus As New List(Of String)
        ' MsgBox blocks in its own loop, so a timer polls the open forms to read and close it.
        Dim minuterie As New Timer With {.Interval = 100}
        AddHandler minuterie.Tick, Sub()
                                       ' A copy of OpenForms is walked because closing a form
                                       ' changes that collection.
                                       For Each boite As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                                           If boite.GetType.Name = "MessageBoxForm" Then
                                               ' The message box's form type and its private text
                                               ' field are reached by reflection.
                                               lus.Add(boite.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(boite))
                                               boite.Close()
                                           End If
                                       Next
                                   End Sub
        minuterie.Start()
        ' "" checks no language, so the French text should stay.
        For Each langue As String In {"italien", ""}
            Cocher(langue)
            Montrer(Sub() b.aide.PerformClick())
        Next
        minuterie.Dispose()
        Assert.StartsWith("Scegliete il modo", lus(0))
        Assert.StartsWith("Choisissez le mode", lus(1))
    End Sub
End Class

Public Class Partie
    ''' <summary>
    ''' xUnit makes a new instance for each test, so every game here starts with these names and
    ''' operands 2 to 5.
    ''' </summary>
    Sub New()
        b.nom1.Text = "Anna"
        b.nom2.Text = "Marco"
        b.nom3.Text = "Robot"
        b.chiffrede.Text = "2"
        b.chiffrea.Text = "5"
    End Sub

    <Fact>
    Sub Une_partie_a_deux_finit_sur_les_resultats()
        Jouer("a2 jeu addition francais")
        ' With a2 the players alternate over 10 cells, player 1 taking cells 1, 3, 5, 7 and 9:
        ' right answers give 5 points each.
        Assert.Equal({"Anna", "Marco", "5", "5"}, {f.nom1.Text, f.nom2.Text, f.point1.Text, f.point2.Text})
        Assert.Matches("^\d\d:\d\d:\d\d$", f.temps1.Text)
        Assert.Matches("^\d\d:\d\d:\d\d$", f.temps2.Text)
        Assert.Equal(10, questions.Count)
        ' tirage gives Int(Rnd() * (5 - 2 + 1)) + 2, so operands fall in 2 to 5.
        Assert.All(questions, Sub(q) Assert.Matches("^[2-5] \+ [2-5]$", q))
        Assert.Empty(alertes)
        Assert.Equal(Color.Blue, a.cellule1.ForeColor)
        ' finpartie's DialogResult closes a.
        Assert.False(a.Visible)
    End Sub

    <Fact>
    Sub Une_mauvaise_reponse_ne_donne_la_correction_qu_a_l_entrainement()
        ' "" trims to empty, so every answer is wrong and every cell grey; training adds the
        ' correction, checked on the last alert.
        Jouer("a2 entrainement multiplication francais", "")
        Assert.Equal({"0", "0"}, {f.point1.Text, f.point2.Text})
        Assert.Equal(Color.Gray, a.cellule1.ForeColor)
        Assert.Equal("Mauvaise réponse" & vbCrLf & "Le bon résultat : " & questions(9) & " = " & calcul, alertes(9))
        ' Products of 2 to 5 are at least 4, so "0" is always wrong; game mode adds no correction.
        Jouer("a2 jeu multiplication francais", "0")
        Assert.Equal(10, alertes.Count)
        Assert.All(alertes, Sub(texte) Assert.Equal("Mauvaise réponse", texte))
    End Sub

    <Fact>
    Sub L_ordinateur_joue_aussitot_et_reussit_selon_le_niveau()
        ' Int(Rnd() * 10) runs 0 to 9, so niveau 10 makes every computer answer right and niveau 0
        ' none; the player answers 5 cells, the computer takes the other 5.
        For Each niveau As String In {"10", "0"}
            b.dificulte.Text = niveau
            Jouer("seul jeu soustraction francais")
            Assert.Equal(5, questions.Count)
            Assert.Equal({"Anna", "Robot", "5", IIf(niveau = "10", "5", "0")}, {f.nom1.Text, f.nom2.Text, f.point1.Text, f.point2.Text})
        Next
    End Sub

    <Fact>
    Sub Une_division_tombe_juste_et_ne_divise_pas_par_zero()
        ' With operands 0 to 3, a divisor of 0 is redrawn, so divisors fall in 1 to 3 and the
        ' dividend un × deux divides evenly to un.
        b.chiffrede.Text = "0"
        b.chiffrea.Text = "3"
        Jouer("a2 jeu division francais")
        Assert.Equal({"5", "5"}, {f.point1.Text, f.point2.Text})
        For Each q As String In questions
            Dim termes() As String = q.Split(" "c)
            Assert.Equal("÷", termes(1))
            Assert.InRange(CInt(termes(2)), 1, 3)
            Assert.Equal(0, CInt(termes(0)) Mod CInt(termes(2)))
            Assert.InRange(CInt(termes(0)) \ CInt(termes(2)), 0, 3)
        Next
    End Sub

    <Fact>
    Sub Sans_operation_l_alerte_seule_s_affiche()
        ' -1 marks that nouvellepartie, which sets compteur to 0, is never reached when no
        ' operation is checked.
        compteur = -1
        Jouer("a2 jeu anglais")
        Assert.Equal({"Choose at least one operation"}, alertes)
        Assert.Empty(questions)
        ' nouvellepartie never ran.
        Assert.Equal(-1, compteur)
    End Sub
End Class
