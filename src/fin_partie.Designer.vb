<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fin_partie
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

    Friend WithEvents valider As System.Windows.Forms.Button
    Friend WithEvents nom1 As System.Windows.Forms.Label
    Friend WithEvents nom2 As System.Windows.Forms.Label
    Friend WithEvents point1 As System.Windows.Forms.Label
    Friend WithEvents point2 As System.Windows.Forms.Label
    Friend WithEvents temps2 As System.Windows.Forms.Label
    Friend WithEvents temps1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fin_partie))
        Me.valider = New System.Windows.Forms.Button
        Me.nom1 = New System.Windows.Forms.Label
        Me.nom2 = New System.Windows.Forms.Label
        Me.point1 = New System.Windows.Forms.Label
        Me.point2 = New System.Windows.Forms.Label
        Me.temps2 = New System.Windows.Forms.Label
        Me.temps1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'valider
        '
        Me.valider.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valider.Location = New System.Drawing.Point(200, 392)
        Me.valider.Name = "valider"
        Me.valider.Size = New System.Drawing.Size(80, 32)
        Me.valider.TabIndex = 0
        Me.valider.Text = "OK"
        '
        'nom1
        '
        Me.nom1.BackColor = System.Drawing.Color.White
        Me.nom1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nom1.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom1.ForeColor = System.Drawing.Color.Black
        Me.nom1.Location = New System.Drawing.Point(16, 160)
        Me.nom1.Name = "nom1"
        Me.nom1.Size = New System.Drawing.Size(216, 40)
        Me.nom1.TabIndex = 1
        Me.nom1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nom2
        '
        Me.nom2.BackColor = System.Drawing.Color.White
        Me.nom2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nom2.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom2.ForeColor = System.Drawing.Color.Black
        Me.nom2.Location = New System.Drawing.Point(16, 240)
        Me.nom2.Name = "nom2"
        Me.nom2.Size = New System.Drawing.Size(216, 40)
        Me.nom2.TabIndex = 2
        Me.nom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'point1
        '
        Me.point1.BackColor = System.Drawing.Color.White
        Me.point1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.point1.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.point1.ForeColor = System.Drawing.Color.Black
        Me.point1.Location = New System.Drawing.Point(240, 160)
        Me.point1.Name = "point1"
        Me.point1.Size = New System.Drawing.Size(104, 40)
        Me.point1.TabIndex = 3
        Me.point1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'point2
        '
        Me.point2.BackColor = System.Drawing.Color.White
        Me.point2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.point2.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.point2.ForeColor = System.Drawing.Color.Black
        Me.point2.Location = New System.Drawing.Point(240, 240)
        Me.point2.Name = "point2"
        Me.point2.Size = New System.Drawing.Size(104, 40)
        Me.point2.TabIndex = 4
        Me.point2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'temps2
        '
        Me.temps2.BackColor = System.Drawing.Color.White
        Me.temps2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.temps2.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.temps2.ForeColor = System.Drawing.Color.Black
        Me.temps2.Location = New System.Drawing.Point(352, 240)
        Me.temps2.Name = "temps2"
        Me.temps2.Size = New System.Drawing.Size(128, 40)
        Me.temps2.TabIndex = 6
        Me.temps2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'temps1
        '
        Me.temps1.BackColor = System.Drawing.Color.White
        Me.temps1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.temps1.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.temps1.ForeColor = System.Drawing.Color.Black
        Me.temps1.Location = New System.Drawing.Point(352, 160)
        Me.temps1.Name = "temps1"
        Me.temps1.Size = New System.Drawing.Size(128, 40)
        Me.temps1.TabIndex = 5
        Me.temps1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(368, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 40)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "temps"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(240, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 40)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Points"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(24, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(216, 40)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "NOMS"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(34, 324)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(438, 25)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Ceci est une version d'évaluation limitée"
        '
        'fin_partie
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(496, 446)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.temps2)
        Me.Controls.Add(Me.temps1)
        Me.Controls.Add(Me.point2)
        Me.Controls.Add(Me.point1)
        Me.Controls.Add(Me.nom2)
        Me.Controls.Add(Me.nom1)
        Me.Controls.Add(Me.valider)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "fin_partie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
