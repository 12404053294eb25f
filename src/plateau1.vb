Public Class plateau1

    ''' <summary>
    ''' Sets the board up for a new game: blank cells, no points and no time, player 1 to play
    ''' (sel holds the player whose turn it is: 1, or 2 for nom2 or the computer).
    ''' </summary>
    Public Sub nouvellepartie()
        Randomize()
        For i = 1 To 10
            Me.Controls("cellule" & i).Text = ""
        Next
        tautal = 0
        tautal2 = 0
        valtimer1 = 0
        valtimer2 = 0
        compteur = 0
        sel = 1
        ' An empty difficulty counts as 0.
        dificult = Val(b.dificulte.Text)
        nomjoueur.Text = b.nom1.Text
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If sel = 1 Then valtimer1 += 1 Else valtimer2 += 1
    End Sub

    Private Sub cellule_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cellule1.Click, _
            cellule2.Click, cellule3.Click, cellule4.Click, cellule5.Click, cellule6.Click, cellule7.Click, _
            cellule8.Click, cellule9.Click, cellule10.Click
        cel = sender
        ' Every cell is played once.
        If cel.Text <> "" Then Exit Sub
        tirer()
        d.reponse.Text = ""
        d.ShowDialog()
        total = d.reponse.Text
        Dim juste As Boolean = Trim(total) <> "" AndAlso Val(total) = calcul
        marquer(juste)
        ' Training gives the calculation with its right result; game mode only says it was wrong.
        If Not juste Then c.avertir(1, IIf(b.entrainement.Checked, d.question.Text & " = " & calcul, ""))
        If compteur < 10 And Not b.a2.Checked Then
            ' The computer plays a free cell at once, right with a chance of niveau in 10.
            sel = 2
            Do
                cel = Me.Controls("cellule" & Int(Rnd() * 10) + 1)
            Loop Until cel.Text = ""
            tirer()
            marquer(Int(Rnd() * 10) < dificult)
        End If
        If compteur = 10 Then
            finpartie()
            Exit Sub
        End If
        sel = IIf(b.a2.Checked, 3 - sel, 1)
        nomjoueur.Text = IIf(sel = 1, b.nom1.Text, nomjoueur2())
    End Sub

    ''' <summary>
    ''' Draws an operation among the checked ones and two operands between chiffrede and chiffrea,
    ''' puts the question on calcule and its result in calcul. For ÷ the question is
    ''' (un × deux) ÷ deux with deux not 0, so that the result is the whole number un.
    ''' </summary>
    Private Sub tirer()
        Do
            operation = Int(Rnd() * 4) + 1
        Loop Until Choose(operation, b.addition.Checked, b.soustraction.Checked, b.division.Checked, b.multiplication.Checked)
        un = tirage()
        Do
            deux = tirage()
        Loop While deux = 0 And operation = 3
        Select Case operation
            Case 1
                calcul = un + deux
                d.question.Text = un & " + " & deux
            Case 2
                calcul = un - deux
                d.question.Text = un & " - " & deux
            Case 3
                calcul = un
                d.question.Text = un * deux & " ÷ " & deux
            Case 4
                calcul = un * deux
                d.question.Text = un & " × " & deux
        End Select
    End Sub

    Private Function tirage() As Integer
        Return Int(Rnd() * (Val(b.chiffrea.Text) - Val(b.chiffrede.Text) + 1)) + Val(b.chiffrede.Text)
    End Function

    ''' <summary>
    ''' Shows the result in cel, in the colour of player sel and scoring a point when right,
    ''' greyed when wrong.
    ''' </summary>
    Private Sub marquer(ByVal juste As Boolean)
        cel.Text = calcul
        cel.ForeColor = IIf(juste, IIf(sel = 1, Color.Blue, Color.Red), Color.Gray)
        If juste And sel = 1 Then tautal += 1
        If juste And sel = 2 Then tautal2 += 1
        compteur += 1
    End Sub

    Private Function nomjoueur2() As String
        Return IIf(b.a2.Checked, b.nom2.Text, b.nom3.Text)
    End Function

    ''' <summary>
    ''' Ends the game: both names, points and times on fin_partie, then the board hides and the
    ''' setup dialog is back.
    ''' </summary>
    Private Sub finpartie()
        Timer1.Stop()
        f.nom1.Text = b.nom1.Text
        f.nom2.Text = nomjoueur2()
        f.point1.Text = tautal
        f.point2.Text = tautal2
        f.temps1.Text = temps(valtimer1)
        f.temps2.Text = temps(valtimer2)
        f.ShowDialog()
        ' Under Mono a modal dialog that hides itself, as fin_partie does, leaves the board
        ' disabled, and a disabled form can't be shown again for the next game.
        Me.Enabled = True
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Function temps(ByVal secondes As Integer) As String
        heure = Format(secondes \ 3600, "00")
        min = Format(secondes \ 60 Mod 60, "00")
        sec = Format(secondes Mod 60, "00")
        Return heure & ":" & min & ":" & sec
    End Function
End Class
