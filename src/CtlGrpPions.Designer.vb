<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CtlGrpPions
    Inherits System.Windows.Forms.UserControl

    'UserControl remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Pion1 = New Mastermind.CtlColor()
        Me.Pion2 = New Mastermind.CtlColor()
        Me.Pion3 = New Mastermind.CtlColor()
        Me.Pion4 = New Mastermind.CtlColor()
        Me.SuspendLayout()
        '
        'Pion1
        '
        Me.Pion1.BackColor = System.Drawing.Color.Transparent
        Me.Pion1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Pion1.Location = New System.Drawing.Point(0, 0)
        Me.Pion1.Name = "Pion1"
        Me.Pion1.Size = New System.Drawing.Size(16, 16)
        Me.Pion1.TabIndex = 0
        '
        'Pion2
        '
        Me.Pion2.BackColor = System.Drawing.Color.Transparent
        Me.Pion2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Pion2.Location = New System.Drawing.Point(16, 0)
        Me.Pion2.Name = "Pion2"
        Me.Pion2.Size = New System.Drawing.Size(16, 16)
        Me.Pion2.TabIndex = 1
        '
        'Pion3
        '
        Me.Pion3.BackColor = System.Drawing.Color.Transparent
        Me.Pion3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Pion3.Location = New System.Drawing.Point(32, 0)
        Me.Pion3.Name = "Pion3"
        Me.Pion3.Size = New System.Drawing.Size(16, 16)
        Me.Pion3.TabIndex = 2
        '
        'Pion4
        '
        Me.Pion4.BackColor = System.Drawing.Color.Transparent
        Me.Pion4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Pion4.Location = New System.Drawing.Point(48, 0)
        Me.Pion4.Name = "Pion4"
        Me.Pion4.Size = New System.Drawing.Size(16, 16)
        Me.Pion4.TabIndex = 3
        '
        'CtlGrpPions
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.Pion4)
        Me.Controls.Add(Me.Pion3)
        Me.Controls.Add(Me.Pion2)
        Me.Controls.Add(Me.Pion1)
        Me.MaximumSize = New System.Drawing.Size(64, 16)
        Me.MinimumSize = New System.Drawing.Size(64, 16)
        Me.Name = "CtlGrpPions"
        Me.Size = New System.Drawing.Size(64, 16)
        Me.ResumeLayout(False)

    End Sub
    Private Pion1 As CtlColor
    Private Pion2 As CtlColor
    Private Pion3 As CtlColor
    Private Pion4 As CtlColor

End Class
