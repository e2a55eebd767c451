<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CtlSelectColor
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
        Me.Color8 = New Mastermind.CtlColor()
        Me.Color7 = New Mastermind.CtlColor()
        Me.Color6 = New Mastermind.CtlColor()
        Me.Color5 = New Mastermind.CtlColor()
        Me.Color4 = New Mastermind.CtlColor()
        Me.Color3 = New Mastermind.CtlColor()
        Me.Color2 = New Mastermind.CtlColor()
        Me.Color1 = New Mastermind.CtlColor()
        Me.SuspendLayout()
        '
        'Color8
        '
        Me.Color8.BackColor = System.Drawing.Color.Transparent
        Me.Color8.Color = Mastermind.EColor.Aucune
        Me.Color8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Color8.Location = New System.Drawing.Point(0, 112)
        Me.Color8.Name = "Color8"
        Me.Color8.Size = New System.Drawing.Size(16, 16)
        Me.Color8.TabIndex = 7
        '
        'Color7
        '
        Me.Color7.BackColor = System.Drawing.Color.Transparent
        Me.Color7.Color = Mastermind.EColor.Aucune
        Me.Color7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Color7.Location = New System.Drawing.Point(0, 96)
        Me.Color7.Name = "Color7"
        Me.Color7.Size = New System.Drawing.Size(16, 16)
        Me.Color7.TabIndex = 6
        '
        'Color6
        '
        Me.Color6.BackColor = System.Drawing.Color.Transparent
        Me.Color6.Color = Mastermind.EColor.Aucune
        Me.Color6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Color6.Location = New System.Drawing.Point(0, 80)
        Me.Color6.Name = "Color6"
        Me.Color6.Size = New System.Drawing.Size(16, 16)
        Me.Color6.TabIndex = 5
        '
        'Color5
        '
        Me.Color5.BackColor = System.Drawing.Color.Transparent
        Me.Color5.Color = Mastermind.EColor.Aucune
        Me.Color5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Color5.Location = New System.Drawing.Point(0, 64)
        Me.Color5.Name = "Color5"
        Me.Color5.Size = New System.Drawing.Size(16, 16)
        Me.Color5.TabIndex = 4
        '
        'Color4
        '
        Me.Color4.BackColor = System.Drawing.Color.Transparent
        Me.Color4.Color = Mastermind.EColor.Aucune
        Me.Color4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Color4.Location = New System.Drawing.Point(0, 48)
        Me.Color4.Name = "Color4"
        Me.Color4.Size = New System.Drawing.Size(16, 16)
        Me.Color4.TabIndex = 3
        '
        'Color3
        '
        Me.Color3.BackColor = System.Drawing.Color.Transparent
        Me.Color3.Color = Mastermind.EColor.Aucune
        Me.Color3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Color3.Location = New System.Drawing.Point(0, 32)
        Me.Color3.Name = "Color3"
        Me.Color3.Size = New System.Drawing.Size(16, 16)
        Me.Color3.TabIndex = 2
        '
        'Color2
        '
        Me.Color2.BackColor = System.Drawing.Color.Transparent
        Me.Color2.Color = Mastermind.EColor.Aucune
        Me.Color2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Color2.Location = New System.Drawing.Point(0, 16)
        Me.Color2.Name = "Color2"
        Me.Color2.Size = New System.Drawing.Size(16, 16)
        Me.Color2.TabIndex = 1
        '
        'Color1
        '
        Me.Color1.BackColor = System.Drawing.Color.Transparent
        Me.Color1.Color = Mastermind.EColor.Aucune
        Me.Color1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Color1.Location = New System.Drawing.Point(0, 0)
        Me.Color1.Name = "Color1"
        Me.Color1.Size = New System.Drawing.Size(16, 16)
        Me.Color1.TabIndex = 0
        '
        'CtlSelectColor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Color8)
        Me.Controls.Add(Me.Color7)
        Me.Controls.Add(Me.Color6)
        Me.Controls.Add(Me.Color5)
        Me.Controls.Add(Me.Color4)
        Me.Controls.Add(Me.Color3)
        Me.Controls.Add(Me.Color2)
        Me.Controls.Add(Me.Color1)
        Me.MaximumSize = New System.Drawing.Size(16, 128)
        Me.MinimumSize = New System.Drawing.Size(16, 128)
        Me.Name = "CtlSelectColor"
        Me.Size = New System.Drawing.Size(16, 128)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents Color1 As CtlColor
    Private WithEvents Color2 As CtlColor
    Private WithEvents Color3 As CtlColor
    Private WithEvents Color4 As CtlColor
    Private WithEvents Color5 As CtlColor
    Private WithEvents Color6 As CtlColor
    Private WithEvents Color7 As CtlColor
    Private WithEvents Color8 As CtlColor

End Class
