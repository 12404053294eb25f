<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class demaragejeu
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents seul As System.Windows.Forms.RadioButton
    Friend WithEvents a2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents entrainement As System.Windows.Forms.RadioButton
    Friend WithEvents jeu As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dificulte As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chiffrede As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chiffrea As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents addition As System.Windows.Forms.CheckBox
    Friend WithEvents soustraction As System.Windows.Forms.CheckBox
    Friend WithEvents division As System.Windows.Forms.CheckBox
    Friend WithEvents multiplication As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents francais As System.Windows.Forms.RadioButton
    Friend WithEvents allemand As System.Windows.Forms.RadioButton
    Friend WithEvents anglais As System.Windows.Forms.RadioButton
    Friend WithEvents italien As System.Windows.Forms.RadioButton
    Friend WithEvents nom1 As System.Windows.Forms.TextBox
    Friend WithEvents nom2 As System.Windows.Forms.TextBox
    Friend WithEvents nom3 As System.Windows.Forms.TextBox
    Friend WithEvents enregistrer As System.Windows.Forms.Button
    Friend WithEvents jouer As System.Windows.Forms.Button
    Friend WithEvents aide As System.Windows.Forms.Button
    Friend WithEvents Quitter As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.seul = New System.Windows.Forms.RadioButton
        Me.a2 = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.entrainement = New System.Windows.Forms.RadioButton
        Me.jeu = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.dificulte = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.chiffrede = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.chiffrea = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.addition = New System.Windows.Forms.CheckBox
        Me.soustraction = New System.Windows.Forms.CheckBox
        Me.division = New System.Windows.Forms.CheckBox
        Me.multiplication = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.francais = New System.Windows.Forms.RadioButton
        Me.allemand = New System.Windows.Forms.RadioButton
        Me.anglais = New System.Windows.Forms.RadioButton
        Me.italien = New System.Windows.Forms.RadioButton
        Me.nom1 = New System.Windows.Forms.TextBox
        Me.nom2 = New System.Windows.Forms.TextBox
        Me.nom3 = New System.Windows.Forms.TextBox
        Me.enregistrer = New System.Windows.Forms.Button
        Me.jouer = New System.Windows.Forms.Button
        Me.aide = New System.Windows.Forms.Button
        Me.Quitter = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.seul)
        Me.GroupBox1.Controls.Add(Me.a2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(264, 72)
        Me.GroupBox1.Text = "Choix du mode"
        '
        'seul
        '
        Me.seul.Location = New System.Drawing.Point(8, 20)
        Me.seul.Name = "seul"
        Me.seul.Size = New System.Drawing.Size(248, 24)
        Me.seul.Text = "Jouer contre l'ordinateur"
        '
        'a2
        '
        Me.a2.Location = New System.Drawing.Point(8, 44)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(248, 24)
        Me.a2.Text = "Jouer à 2"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.entrainement)
        Me.GroupBox5.Controls.Add(Me.jeu)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.dificulte)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 88)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(264, 100)
        Me.GroupBox5.Text = "Choix"
        '
        'entrainement
        '
        Me.entrainement.Location = New System.Drawing.Point(8, 20)
        Me.entrainement.Name = "entrainement"
        Me.entrainement.Size = New System.Drawing.Size(248, 24)
        Me.entrainement.Text = "Entrainement"
        '
        'jeu
        '
        Me.jeu.Location = New System.Drawing.Point(8, 44)
        Me.jeu.Name = "jeu"
        Me.jeu.Size = New System.Drawing.Size(248, 24)
        Me.jeu.Text = "Jeu"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Text = "Dificulté"
        '
        'dificulte
        '
        Me.dificulte.Location = New System.Drawing.Point(136, 70)
        Me.dificulte.Name = "dificulte"
        Me.dificulte.Size = New System.Drawing.Size(40, 20)
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.chiffrede)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.chiffrea)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 196)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(264, 56)
        Me.GroupBox4.Text = "Chiffres de départ"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 20)
        Me.Label1.Text = "Chiffres DE"
        '
        'chiffrede
        '
        Me.chiffrede.Location = New System.Drawing.Point(96, 22)
        Me.chiffrede.Name = "chiffrede"
        Me.chiffrede.Size = New System.Drawing.Size(48, 20)
        Me.chiffrede.Text = "1"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(152, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 20)
        Me.Label2.Text = "A"
        '
        'chiffrea
        '
        Me.chiffrea.Location = New System.Drawing.Point(200, 22)
        Me.chiffrea.Name = "chiffrea"
        Me.chiffrea.Size = New System.Drawing.Size(48, 20)
        Me.chiffrea.Text = "10"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.addition)
        Me.GroupBox2.Controls.Add(Me.soustraction)
        Me.GroupBox2.Controls.Add(Me.division)
        Me.GroupBox2.Controls.Add(Me.multiplication)
        Me.GroupBox2.Location = New System.Drawing.Point(280, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(264, 72)
        Me.GroupBox2.Text = "Choix des opérations"
        '
        'addition
        '
        Me.addition.Location = New System.Drawing.Point(8, 20)
        Me.addition.Name = "addition"
        Me.addition.Size = New System.Drawing.Size(120, 24)
        Me.addition.Text = "addition"
        '
        'soustraction
        '
        Me.soustraction.Location = New System.Drawing.Point(136, 20)
        Me.soustraction.Name = "soustraction"
        Me.soustraction.Size = New System.Drawing.Size(120, 24)
        Me.soustraction.Text = "soustraction"
        '
        'division
        '
        Me.division.Location = New System.Drawing.Point(8, 44)
        Me.division.Name = "division"
        Me.division.Size = New System.Drawing.Size(120, 24)
        Me.division.Text = "division"
        '
        'multiplication
        '
        Me.multiplication.Location = New System.Drawing.Point(136, 44)
        Me.multiplication.Name = "multiplication"
        Me.multiplication.Size = New System.Drawing.Size(120, 24)
        Me.multiplication.Text = "multiplication"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.francais)
        Me.GroupBox3.Controls.Add(Me.allemand)
        Me.GroupBox3.Controls.Add(Me.anglais)
        Me.GroupBox3.Controls.Add(Me.italien)
        Me.GroupBox3.Location = New System.Drawing.Point(280, 88)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(264, 72)
        Me.GroupBox3.Text = "Langues"
        '
        'francais
        '
        Me.francais.Location = New System.Drawing.Point(8, 20)
        Me.francais.Name = "francais"
        Me.francais.Size = New System.Drawing.Size(120, 24)
        Me.francais.Text = "Français"
        '
        'allemand
        '
        Me.allemand.Location = New System.Drawing.Point(136, 20)
        Me.allemand.Name = "allemand"
        Me.allemand.Size = New System.Drawing.Size(120, 24)
        Me.allemand.Text = "Deutsch"
        '
        'anglais
        '
        Me.anglais.Location = New System.Drawing.Point(8, 44)
        Me.anglais.Name = "anglais"
        Me.anglais.Size = New System.Drawing.Size(120, 24)
        Me.anglais.Text = "English"
        '
        'italien
        '
        Me.italien.Location = New System.Drawing.Point(136, 44)
        Me.italien.Name = "italien"
        Me.italien.Size = New System.Drawing.Size(120, 24)
        Me.italien.Text = "Italiano"
        '
        'nom1
        '
        Me.nom1.Location = New System.Drawing.Point(280, 172)
        Me.nom1.Name = "nom1"
        Me.nom1.Size = New System.Drawing.Size(128, 20)
        '
        'nom2
        '
        Me.nom2.Location = New System.Drawing.Point(416, 172)
        Me.nom2.Name = "nom2"
        Me.nom2.Size = New System.Drawing.Size(128, 20)
        '
        'nom3
        '
        Me.nom3.Location = New System.Drawing.Point(280, 200)
        Me.nom3.Name = "nom3"
        Me.nom3.Size = New System.Drawing.Size(128, 20)
        '
        'enregistrer
        '
        Me.enregistrer.Location = New System.Drawing.Point(8, 264)
        Me.enregistrer.Name = "enregistrer"
        Me.enregistrer.Size = New System.Drawing.Size(264, 32)
        Me.enregistrer.Text = "Enregistrer la configuration"
        '
        'jouer
        '
        Me.jouer.Location = New System.Drawing.Point(280, 264)
        Me.jouer.Name = "jouer"
        Me.jouer.Size = New System.Drawing.Size(88, 32)
        Me.jouer.Text = "Jouer"
        '
        'aide
        '
        Me.aide.Location = New System.Drawing.Point(376, 264)
        Me.aide.Name = "aide"
        Me.aide.Size = New System.Drawing.Size(80, 32)
        Me.aide.Text = "Aide"
        '
        'Quitter
        '
        Me.Quitter.Location = New System.Drawing.Point(464, 264)
        Me.Quitter.Name = "Quitter"
        Me.Quitter.Size = New System.Drawing.Size(80, 32)
        Me.Quitter.Text = "Quitter"
        '
        'demaragejeu
        '
        Me.ClientSize = New System.Drawing.Size(552, 304)
        Me.ControlBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Controls.Add(Me.Quitter)
        Me.Controls.Add(Me.aide)
        Me.Controls.Add(Me.jouer)
        Me.Controls.Add(Me.enregistrer)
        Me.Controls.Add(Me.nom3)
        Me.Controls.Add(Me.nom2)
        Me.Controls.Add(Me.nom1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Text = "Control du jeu"
        Me.Name = "demaragejeu"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
