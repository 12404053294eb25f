''' <summary>
''' Acts as a startup splash: while loading it reads the settings file through lireINI, translates
''' the controls of the shared b form into whichever language keys are set to 1, and copies the
''' mode, operation, language, player-name and difficulty settings onto b's controls. It then runs a
''' short timed progress bar with keyboard and mouse input blocked through BlockInput, and finally
''' opens b as a modal dialog. All of this happens inside the Load handler, so form1 itself is not
''' displayed until that dialog closes.
''' </summary>
Public Class form1
    ''' <summary>
    ''' A non-zero argument blocks keyboard and mouse input system-wide; VB's True converts to -1,
    ''' which counts as non-zero, and False converts to 0, which unblocks.
    ''' </summary>
    Declare Function BlockInput Lib "user32" (ByVal fBlockIt As Integer) As Integer

    Private Sub form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' fin is a String, so the integer 0 is stored as the text "0".
        fin = 0

        BlockInput(True)

        ' The four language blocks are independent and all write the same controls, so if several
        ' keys hold 1 the last one applied, italien, wins; if none does, the texts set in the
        ' designer remain.
        francais = lireINI("langue", "francais")
        If francais = "1" Then
            Me.chargement.Text = "Chargement en cours"
            b.GroupBox1.Text = "Choix du mode"
            b.GroupBox5.Text = "Choix"
            b.GroupBox4.Text = "Chiffres de départ"
            b.GroupBox2.Text = "Choix des opérations"
            b.GroupBox3.Text = "Langues"
            b.seul.Text = "Jouer contre l'ordinateur"
            b.a2.Text = "Jouer à 2"
            b.entrainement.Text = "Entrainement"
            b.jeu.Text = "Jeu"
            b.Label3.Text = "Dificulté"
            b.Label1.Text = "Chiffres DE"
            b.Label2.Text = "A"
            b.addition.Text = "addition"
            b.soustraction.Text = "soustraction"
            b.division.Text = "division"
            b.multiplication.Text = "multiplication"
            b.enregistrer.Text = "Enregistrer la configuration"
            b.jouer.Text = "Jouer"
            b.Quitter.Text = "Quitter"
            b.aide.Text = "Aide"
            b.Text = "Control du jeu"
        End If

        allemand = lireINI("langue", "allemand")
        If allemand = "1" Then
            Me.chargement.Text = "laufende Ladung "
            b.GroupBox1.Text = "Wahl der Methode "
            b.GroupBox5.Text = "Wahl "
            b.GroupBox4.Text = "Startzahlen "
            b.GroupBox2.Text = "Wahl der Operationen "
            b.GroupBox3.Text = "Sprachen "
            b.seul.Text = "Gegen den Rechner spielen "
            b.a2.Text = "An 2 spielen "
            b.entrainement.Text = "Antrieb "
            b.jeu.Text = "Spiel "
            b.Label3.Text = "Dificulté "
            b.Label1.Text = "Zahlen VON "
            b.Label2.Text = "A"
            b.addition.Text = "Addierung "
            b.soustraction.Text = "Subtraktion "
            b.division.Text = "Division"
            b.multiplication.Text = "Multiplikation"
            b.enregistrer.Text = "Die Konfiguration registrieren "
            b.jouer.Text = "Spielen "
            b.Quitter.Text = "Verlassen"
            b.aide.Text = "Hilfe"
            b.Text = "Control des Spiels "
        End If

        anglais = lireINI("langue", "anglais")
        If anglais = "1" Then
            Me.chargement.Text = "loading in progress "
            b.GroupBox1.Text = "choice of the mode "
            b.GroupBox5.Text = "choice "
            b.GroupBox4.Text = "starting figures "
            b.GroupBox2.Text = "Choice of the operations "
            b.GroupBox3.Text = "Languages "
            b.seul.Text = "To play against the computer "
            b.a2.Text = "To play 2 "
            b.entrainement.Text = "Drive "
            b.jeu.Text = "play "
            b.Label3.Text = "Dificulté "
            b.Label1.Text = "Figures OF "
            b.Label2.Text = "With"
            b.addition.Text = "addition"
            b.soustraction.Text = "subtraction"
            b.division.Text = "division"
            b.multiplication.Text = "multiplication"
            b.enregistrer.Text = "To record the configuration "
            b.jouer.Text = "To play "
            b.Quitter.Text = "To leave "
            b.aide.Text = "Help"
            b.Text = "Control of the play "
        End If

        italien = lireINI("langue", "italien")
        If italien = "1" Then

            Me.chargement.Text = "carico in corso "
            b.GroupBox1.Text = "scelta del modo "
            b.GroupBox5.Text = "scelta "
            b.GroupBox4.Text = "cifre di partenza "
            b.GroupBox2.Text = "Scelta delle operazioni "
            b.GroupBox3.Text = "Lingue "
            b.seul.Text = "Giocare contro l'elaboratore "
            b.a2.Text = "Giocare a 2 "
            b.entrainement.Text = "Addestramento "
            b.jeu.Text = "gioco "
            b.Label3.Text = "Dificulté "
            b.Label1.Text = "Cifre di "
            b.Label2.Text = "A"
            b.addition.Text = "aggiunta "
            b.soustraction.Text = "sottrazione "
            b.division.Text = "divisione"
            b.multiplication.Text = "moltiplicazione "
            b.enregistrer.Text = "Registrare la configurazione "
            b.jouer.Text = "Giocare "
            b.Quitter.Text = "Lasciare"
            b.aide.Text = "Aiuto"
            b.Text = "Controllo del gioco "

        End If

        ' The Double results of the divisions are converted to Integer on assignment; with a 600
        ' by 1024 window the label goes to top 295 and left 112, and the bar to top 300 and width
        ' 512, starting just right of the label. A window narrower than 800 puts the label's left
        ' edge off screen.
        chargement.Top = Me.Height / 2 - 5
        ProgressBar.Width = Me.Width / 2
        ProgressBar.Top = Me.Height / 2
        chargement.Left = Me.Width / 2 - 400
        ProgressBar.Left = chargement.Left + chargement.Width

        chargement.Visible = True
        ProgressBar.Visible = True
        ' Asks for an immediate repaint, since painting would otherwise wait until this handler
        ' returns to the message loop.
        chargement.Refresh()

        ' A value of 1 checks seul and 0 checks a2; any other value, including the empty string
        ' returned for a missing key, leaves both unchecked. The entrainement and jeu pair below
        ' follows the same rule.
        Dim choixmode As String = lireINI("choix du mode", "seul")
        If choixmode = "1" Then
            b.seul.Checked = True
        Else
            b.seul.Checked = False
        End If

        If choixmode = "0" Then
            b.a2.Checked = True
        Else
            b.a2.Checked = False
        End If

        Dim entrainement As String = lireINI("mode", "entrainement")
        If entrainement = "1" Then
            b.entrainement.Checked = True
        Else
            b.entrainement.Checked = False
        End If

        If entrainement = "0" Then
            b.jeu.Checked = True
        Else
            b.jeu.Checked = False
        End If

        ' Each operation is read on its own, so any combination, including none, can come back
        ' checked.
        If lireINI("choix des operations", "addition") = "1" Then
            b.addition.Checked = True
        Else
            b.addition.Checked = False
        End If

        If lireINI("choix des operations", "soustraction") = "1" Then
            b.soustraction.Checked = True
        Else
            b.soustraction.Checked = False
        End If

        If lireINI("choix des operations", "division") = "1" Then
            b.division.Checked = True
        Else
            b.division.Checked = False
        End If

        If lireINI("choix des operations", "multiplication") = "1" Then
            b.multiplication.Checked = True
        Else
            b.multiplication.Checked = False
        End If

        ' These reread the same keys as the translation blocks, so the checked language boxes
        ' match the language applied to the texts.
        If lireINI("langue", "francais") = "1" Then
            b.francais.Checked = True
        Else
            b.francais.Checked = False
        End If

        If lireINI("langue", "allemand") = "1" Then
            b.allemand.Checked = True
        Else
            b.allemand.Checked = False
        End If

        If lireINI("langue", "anglais") = "1" Then
            b.anglais.Checked = True
        Else
            b.anglais.Checked = False
        End If

        If lireINI("langue", "italien") = "1" Then
            b.italien.Checked = True
        Else
            b.italien.Checked = False
        End If

        ' Copied as raw text with no validation; a missing key gives an empty field.
        b.nom1.Text = lireINI("joueurs", "nom1")

        b.nom2.Text = lireINI("joueurs", "nom2")

        b.nom3.Text = lireINI("joueurs", "nom3")

        b.dificulte.Text = lireINI("dificulte", "niveau")

        ' The progress values are fixed steps, not measures of work, since every setting is
        ' already loaded; the five 100 ms sleeps give a pause of about half a second, and
        ' BlockInput is reasserted before each later step.
        Me.ProgressBar.Value = 10
        Sleep(100)
        BlockInput(True)
        Me.ProgressBar.Value = 25
        Me.Refresh()
        Sleep(100)
        BlockInput(True)
        Me.ProgressBar.Value = 50
        Me.Refresh()
        Sleep(100)
        BlockInput(True)
        Me.ProgressBar.Value = 75
        Me.Refresh()
        Sleep(100)
        BlockInput(True)
        Me.ProgressBar.Value = 100
        Me.Refresh()
        Sleep(100)

        ProgressBar.Visible = False
        chargement.Visible = False
        Me.Refresh()
        ' Input has to be unblocked before ShowDialog, because ShowDialog does not return until b
        ' closes and the user could not operate the dialog otherwise.
        BlockInput(False)
        ' Modal call inside Load, so form1 is not displayed until b is closed.
        b.ShowDialog()

    End Sub

    Private Sub ProgressBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar.Click

    End Sub
End Class
