<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class plateau1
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

    Friend WithEvents nomjoueur As System.Windows.Forms.Label
    Friend WithEvents cellule1 As System.Windows.Forms.Button
    Friend WithEvents cellule2 As System.Windows.Forms.Button
    Friend WithEvents cellule3 As System.Windows.Forms.Button
    Friend WithEvents cellule4 As System.Windows.Forms.Button
    Friend WithEvents cellule5 As System.Windows.Forms.Button
    Friend WithEvents cellule6 As System.Windows.Forms.Button
    Friend WithEvents cellule7 As System.Windows.Forms.Button
    Friend WithEvents cellule8 As System.Windows.Forms.Button
    Friend WithEvents cellule9 As System.Windows.Forms.Button
    Friend WithEvents cellule10 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.nomjoueur = New System.Windows.Forms.Label
        Me.cellule1 = New System.Windows.Forms.Button
        Me.cellule2 = New System.Windows.Forms.Button
        Me.cellule3 = New System.Windows.Forms.Button
        Me.cellule4 = New System.Windows.Forms.Button
        Me.cellule5 = New System.Windows.Forms.Button
        Me.cellule6 = New System.Windows.Forms.Button
        Me.cellule7 = New System.Windows.Forms.Button
        Me.cellule8 = New System.Windows.Forms.Button
        Me.cellule9 = New System.Windows.Forms.Button
        Me.cellule10 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'nomjoueur
        '
        Me.nomjoueur.Location = New System.Drawing.Point(16, 8)
        Me.nomjoueur.Name = "nomjoueur"
        Me.nomjoueur.Size = New System.Drawing.Size(512, 40)
        '
        'cellule1
        '
        Me.cellule1.Location = New System.Drawing.Point(16, 56)
        Me.cellule1.Name = "cellule1"
        Me.cellule1.Size = New System.Drawing.Size(96, 72)
        '
        'cellule2
        '
        Me.cellule2.Location = New System.Drawing.Point(120, 56)
        Me.cellule2.Name = "cellule2"
        Me.cellule2.Size = New System.Drawing.Size(96, 72)
        '
        'cellule3
        '
        Me.cellule3.Location = New System.Drawing.Point(224, 56)
        Me.cellule3.Name = "cellule3"
        Me.cellule3.Size = New System.Drawing.Size(96, 72)
        '
        'cellule4
        '
        Me.cellule4.Location = New System.Drawing.Point(328, 56)
        Me.cellule4.Name = "cellule4"
        Me.cellule4.Size = New System.Drawing.Size(96, 72)
        '
        'cellule5
        '
        Me.cellule5.Location = New System.Drawing.Point(432, 56)
        Me.cellule5.Name = "cellule5"
        Me.cellule5.Size = New System.Drawing.Size(96, 72)
        '
        'cellule6
        '
        Me.cellule6.Location = New System.Drawing.Point(16, 136)
        Me.cellule6.Name = "cellule6"
        Me.cellule6.Size = New System.Drawing.Size(96, 72)
        '
        'cellule7
        '
        Me.cellule7.Location = New System.Drawing.Point(120, 136)
        Me.cellule7.Name = "cellule7"
        Me.cellule7.Size = New System.Drawing.Size(96, 72)
        '
        'cellule8
        '
        Me.cellule8.Location = New System.Drawing.Point(224, 136)
        Me.cellule8.Name = "cellule8"
        Me.cellule8.Size = New System.Drawing.Size(96, 72)
        '
        'cellule9
        '
        Me.cellule9.Location = New System.Drawing.Point(328, 136)
        Me.cellule9.Name = "cellule9"
        Me.cellule9.Size = New System.Drawing.Size(96, 72)
        '
        'cellule10
        '
        Me.cellule10.Location = New System.Drawing.Point(432, 136)
        Me.cellule10.Name = "cellule10"
        Me.cellule10.Size = New System.Drawing.Size(96, 72)
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'plateau1
        '
        Me.ClientSize = New System.Drawing.Size(544, 216)
        Me.ControlBox = False
        Me.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Controls.Add(Me.cellule10)
        Me.Controls.Add(Me.cellule9)
        Me.Controls.Add(Me.cellule8)
        Me.Controls.Add(Me.cellule7)
        Me.Controls.Add(Me.cellule6)
        Me.Controls.Add(Me.cellule5)
        Me.Controls.Add(Me.cellule4)
        Me.Controls.Add(Me.cellule3)
        Me.Controls.Add(Me.cellule2)
        Me.Controls.Add(Me.cellule1)
        Me.Controls.Add(Me.nomjoueur)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TOPMENTAL"
        Me.Name = "plateau1"
        Me.ResumeLayout(False)

    End Sub
End Class
