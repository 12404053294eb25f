<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form1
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

    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents chargement As System.Windows.Forms.Label
    Friend WithEvents cursor As System.Windows.Forms.Label

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form1))
        Me.chargement = New System.Windows.Forms.Label
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.cursor = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'chargement
        '
        Me.chargement.BackColor = System.Drawing.Color.Transparent
        Me.chargement.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chargement.ForeColor = System.Drawing.Color.Aqua
        Me.chargement.Location = New System.Drawing.Point(64, 216)
        Me.chargement.Name = "chargement"
        Me.chargement.Size = New System.Drawing.Size(208, 24)
        Me.chargement.TabIndex = 0
        Me.chargement.Text = "Chargement en cours"
        Me.chargement.Visible = False
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(296, 216)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(160, 16)
        Me.ProgressBar.Step = 1
        Me.ProgressBar.TabIndex = 1
        Me.ProgressBar.Visible = False
        '
        'cursor
        '
        Me.cursor.Location = New System.Drawing.Point(192, 272)
        Me.cursor.Name = "cursor"
        Me.cursor.Size = New System.Drawing.Size(48, 24)
        Me.cursor.TabIndex = 2
        Me.cursor.Text = "Label1"
        Me.cursor.Visible = False
        '
        'form1
        '
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(635, 418)
        Me.ControlBox = False
        Me.Controls.Add(Me.cursor)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.chargement)
        Me.MinimizeBox = False
        Me.Name = "form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TOPMENTAL"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
