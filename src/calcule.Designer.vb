<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class calcule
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

    Friend WithEvents question As System.Windows.Forms.Label
    Friend WithEvents reponse As System.Windows.Forms.TextBox
    Friend WithEvents ok As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.question = New System.Windows.Forms.Label
        Me.reponse = New System.Windows.Forms.TextBox
        Me.ok = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'question
        '
        Me.question.Location = New System.Drawing.Point(16, 16)
        Me.question.Name = "question"
        Me.question.Size = New System.Drawing.Size(256, 40)
        Me.question.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'reponse
        '
        Me.reponse.Location = New System.Drawing.Point(16, 64)
        Me.reponse.Name = "reponse"
        Me.reponse.Size = New System.Drawing.Size(256, 40)
        Me.reponse.TabIndex = 0
        '
        'ok
        '
        Me.ok.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ok.Location = New System.Drawing.Point(96, 120)
        Me.ok.Name = "ok"
        Me.ok.Size = New System.Drawing.Size(96, 40)
        Me.ok.TabIndex = 1
        Me.ok.Text = "OK"
        '
        'calcule
        '
        Me.AcceptButton = Me.ok
        Me.ClientSize = New System.Drawing.Size(288, 176)
        Me.ControlBox = False
        Me.Controls.Add(Me.ok)
        Me.Controls.Add(Me.reponse)
        Me.Controls.Add(Me.question)
        Me.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TOPMENTAL"
        Me.Name = "calcule"
        Me.ResumeLayout(False)

    End Sub
End Class
