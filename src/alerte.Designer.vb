<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class alerte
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

    Friend WithEvents message As System.Windows.Forms.Label
    Friend WithEvents ok As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.message = New System.Windows.Forms.Label
        Me.ok = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'message
        '
        Me.message.Location = New System.Drawing.Point(16, 16)
        Me.message.Name = "message"
        Me.message.Size = New System.Drawing.Size(352, 72)
        Me.message.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ok
        '
        Me.ok.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ok.Location = New System.Drawing.Point(144, 96)
        Me.ok.Name = "ok"
        Me.ok.Size = New System.Drawing.Size(96, 32)
        Me.ok.Text = "OK"
        '
        'alerte
        '
        Me.AcceptButton = Me.ok
        Me.ClientSize = New System.Drawing.Size(384, 144)
        Me.ControlBox = False
        Me.Controls.Add(Me.ok)
        Me.Controls.Add(Me.message)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TOPMENTAL"
        Me.TopMost = True
        Me.Name = "alerte"
        Me.ResumeLayout(False)

    End Sub
End Class
