<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CtlResultat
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
        Me.GrpPions = New Mastermind.CtlGrpPions()
        Me.LblBP = New System.Windows.Forms.Label()
        Me.LblMP = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'GrpPions
        '
        Me.GrpPions.Location = New System.Drawing.Point(0, 0)
        Me.GrpPions.Name = "GrpPions"
        Me.GrpPions.Size = New System.Drawing.Size(64, 16)
        Me.GrpPions.TabIndex = 0
        '
        'LblBP
        '
        Me.LblBP.Location = New System.Drawing.Point(64, 0)
        Me.LblBP.Name = "LblBP"
        Me.LblBP.Size = New System.Drawing.Size(40, 16)
        Me.LblBP.TabIndex = 1
        Me.LblBP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMP
        '
        Me.LblMP.Location = New System.Drawing.Point(104, 0)
        Me.LblMP.Name = "LblMP"
        Me.LblMP.Size = New System.Drawing.Size(40, 16)
        Me.LblMP.TabIndex = 2
        Me.LblMP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CtlResultat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LblMP)
        Me.Controls.Add(Me.LblBP)
        Me.Controls.Add(Me.GrpPions)
        Me.Name = "CtlResultat"
        Me.Size = New System.Drawing.Size(144, 16)
        Me.ResumeLayout(False)

    End Sub
    Private GrpPions As CtlGrpPions
    Private LblBP As System.Windows.Forms.Label
    Private LblMP As System.Windows.Forms.Label

End Class
