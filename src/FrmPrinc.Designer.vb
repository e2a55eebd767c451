<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrinc
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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
        Me.CmdValidCode = New System.Windows.Forms.Button
        Me.UDMP = New System.Windows.Forms.NumericUpDown
        Me.UDBP = New System.Windows.Forms.NumericUpDown
        Me.CtlSelectColor4 = New Mastermind.CtlSelectColor
        Me.CtlSelectColor3 = New Mastermind.CtlSelectColor
        Me.CtlSelectColor2 = New Mastermind.CtlSelectColor
        Me.CtlSelectColor1 = New Mastermind.CtlSelectColor
        Me.PanResult = New System.Windows.Forms.FlowLayoutPanel
        Me.PanPropositions = New System.Windows.Forms.FlowLayoutPanel
        Me.MnuFichierNew = New System.Windows.Forms.ToolStripMenuItem
        Dim GPPropositions As System.Windows.Forms.GroupBox
        Dim GroupBox1 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox
        Dim GroupBox2 As System.Windows.Forms.GroupBox
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim MenuStrip1 As System.Windows.Forms.MenuStrip
        Dim MnuFichier As System.Windows.Forms.ToolStripMenuItem
        Dim Panel1 As System.Windows.Forms.Panel
        Dim Panel2 As System.Windows.Forms.Panel
        Dim Panel3 As System.Windows.Forms.Panel = New System.Windows.Forms.Panel
        Label2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Panel2 = New System.Windows.Forms.Panel
        GroupBox2 = New System.Windows.Forms.GroupBox
        Panel1 = New System.Windows.Forms.Panel
        GPPropositions = New System.Windows.Forms.GroupBox
        MenuStrip1 = New System.Windows.Forms.MenuStrip
        MnuFichier = New System.Windows.Forms.ToolStripMenuItem
        GroupBox1.SuspendLayout()
        Panel3.SuspendLayout()
        CType(Me.UDMP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UDBP, System.ComponentModel.ISupportInitialize).BeginInit()
        Panel2.SuspendLayout()
        GroupBox2.SuspendLayout()
        Panel1.SuspendLayout()
        GPPropositions.SuspendLayout()
        MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(Me.CmdValidCode)
        GroupBox1.Controls.Add(Panel3)
        GroupBox1.Controls.Add(Panel2)
        GroupBox1.Dock = System.Windows.Forms.DockStyle.Left
        GroupBox1.Location = New System.Drawing.Point(0, 0)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(120, 197)
        GroupBox1.TabIndex = 1
        GroupBox1.TabStop = False
        GroupBox1.Text = "Code"
        '
        'CmdValidCode
        '
        Me.CmdValidCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CmdValidCode.Location = New System.Drawing.Point(3, 170)
        Me.CmdValidCode.Name = "CmdValidCode"
        Me.CmdValidCode.Size = New System.Drawing.Size(114, 24)
        Me.CmdValidCode.TabIndex = 5
        Me.CmdValidCode.Text = "&Valider"
        Me.CmdValidCode.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Panel3.Controls.Add(Me.UDMP)
        Panel3.Controls.Add(Label2)
        Panel3.Controls.Add(Me.UDBP)
        Panel3.Controls.Add(Label1)
        Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Panel3.Location = New System.Drawing.Point(3, 145)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(114, 25)
        Panel3.TabIndex = 6
        '
        'UDMP
        '
        Me.UDMP.Dock = System.Windows.Forms.DockStyle.Left
        Me.UDMP.Location = New System.Drawing.Point(78, 0)
        Me.UDMP.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.UDMP.Name = "UDMP"
        Me.UDMP.Size = New System.Drawing.Size(32, 20)
        Me.UDMP.TabIndex = 1
        Me.UDMP.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label2
        '
        Label2.Dock = System.Windows.Forms.DockStyle.Left
        Label2.Location = New System.Drawing.Point(55, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(23, 25)
        Label2.TabIndex = 3
        Label2.Text = "MP"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UDBP
        '
        Me.UDBP.Dock = System.Windows.Forms.DockStyle.Left
        Me.UDBP.Location = New System.Drawing.Point(23, 0)
        Me.UDBP.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.UDBP.Name = "UDBP"
        Me.UDBP.Size = New System.Drawing.Size(32, 20)
        Me.UDBP.TabIndex = 0
        Me.UDBP.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label1
        '
        Label1.Dock = System.Windows.Forms.DockStyle.Left
        Label1.Location = New System.Drawing.Point(0, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(23, 25)
        Label1.TabIndex = 2
        Label1.Text = "BP"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Panel2.Controls.Add(Me.CtlSelectColor4)
        Panel2.Controls.Add(Me.CtlSelectColor3)
        Panel2.Controls.Add(Me.CtlSelectColor2)
        Panel2.Controls.Add(Me.CtlSelectColor1)
        Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Panel2.Location = New System.Drawing.Point(3, 16)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(114, 129)
        Panel2.TabIndex = 4
        '
        'CtlSelectColor4
        '
        Me.CtlSelectColor4.Dock = System.Windows.Forms.DockStyle.Left
        Me.CtlSelectColor4.Location = New System.Drawing.Point(48, 0)
        Me.CtlSelectColor4.MaximumSize = New System.Drawing.Size(16, 128)
        Me.CtlSelectColor4.MinimumSize = New System.Drawing.Size(16, 128)
        Me.CtlSelectColor4.Name = "CtlSelectColor4"
        Me.CtlSelectColor4.Selected = Mastermind.EColor.Aucune
        Me.CtlSelectColor4.Size = New System.Drawing.Size(16, 128)
        Me.CtlSelectColor4.TabIndex = 0
        '
        'CtlSelectColor3
        '
        Me.CtlSelectColor3.Dock = System.Windows.Forms.DockStyle.Left
        Me.CtlSelectColor3.Location = New System.Drawing.Point(32, 0)
        Me.CtlSelectColor3.MaximumSize = New System.Drawing.Size(16, 128)
        Me.CtlSelectColor3.MinimumSize = New System.Drawing.Size(16, 128)
        Me.CtlSelectColor3.Name = "CtlSelectColor3"
        Me.CtlSelectColor3.Selected = Mastermind.EColor.Aucune
        Me.CtlSelectColor3.Size = New System.Drawing.Size(16, 128)
        Me.CtlSelectColor3.TabIndex = 3
        '
        'CtlSelectColor2
        '
        Me.CtlSelectColor2.Dock = System.Windows.Forms.DockStyle.Left
        Me.CtlSelectColor2.Location = New System.Drawing.Point(16, 0)
        Me.CtlSelectColor2.MaximumSize = New System.Drawing.Size(16, 128)
        Me.CtlSelectColor2.MinimumSize = New System.Drawing.Size(16, 128)
        Me.CtlSelectColor2.Name = "CtlSelectColor2"
        Me.CtlSelectColor2.Selected = Mastermind.EColor.Aucune
        Me.CtlSelectColor2.Size = New System.Drawing.Size(16, 128)
        Me.CtlSelectColor2.TabIndex = 1
        '
        'CtlSelectColor1
        '
        Me.CtlSelectColor1.Dock = System.Windows.Forms.DockStyle.Left
        Me.CtlSelectColor1.Location = New System.Drawing.Point(0, 0)
        Me.CtlSelectColor1.MaximumSize = New System.Drawing.Size(16, 128)
        Me.CtlSelectColor1.MinimumSize = New System.Drawing.Size(16, 128)
        Me.CtlSelectColor1.Name = "CtlSelectColor1"
        Me.CtlSelectColor1.Selected = Mastermind.EColor.Aucune
        Me.CtlSelectColor1.Size = New System.Drawing.Size(16, 128)
        Me.CtlSelectColor1.TabIndex = 2
        '
        'GroupBox2
        '
        GroupBox2.Controls.Add(Me.PanResult)
        GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        GroupBox2.Location = New System.Drawing.Point(120, 0)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(447, 197)
        GroupBox2.TabIndex = 2
        GroupBox2.TabStop = False
        GroupBox2.Text = "Résultats"
        '
        'PanResult
        '
        Me.PanResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanResult.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.PanResult.Location = New System.Drawing.Point(3, 16)
        Me.PanResult.Name = "PanResult"
        Me.PanResult.Size = New System.Drawing.Size(441, 178)
        Me.PanResult.TabIndex = 0
        '
        'Panel1
        '
        Panel1.Controls.Add(GroupBox2)
        Panel1.Controls.Add(GroupBox1)
        Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Panel1.Location = New System.Drawing.Point(0, 24)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(567, 197)
        Panel1.TabIndex = 4
        '
        'GPPropositions
        '
        GPPropositions.Controls.Add(Me.PanPropositions)
        GPPropositions.Dock = System.Windows.Forms.DockStyle.Fill
        GPPropositions.Location = New System.Drawing.Point(0, 221)
        GPPropositions.Name = "GPPropositions"
        GPPropositions.Size = New System.Drawing.Size(567, 122)
        GPPropositions.TabIndex = 3
        GPPropositions.TabStop = False
        GPPropositions.Text = "Propositions"
        '
        'PanPropositions
        '
        Me.PanPropositions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanPropositions.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.PanPropositions.Location = New System.Drawing.Point(3, 16)
        Me.PanPropositions.Name = "PanPropositions"
        Me.PanPropositions.Size = New System.Drawing.Size(561, 103)
        Me.PanPropositions.TabIndex = 0
        '
        'MenuStrip1
        '
        MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {MnuFichier})
        MenuStrip1.Location = New System.Drawing.Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New System.Drawing.Size(567, 24)
        MenuStrip1.TabIndex = 0
        MenuStrip1.Text = "MenuStrip1"
        '
        'MnuFichier
        '
        MnuFichier.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuFichierNew})
        MnuFichier.Name = "MnuFichier"
        MnuFichier.Size = New System.Drawing.Size(50, 20)
        MnuFichier.Text = "&Fichier"
        '
        'MnuFichierNew
        '
        Me.MnuFichierNew.Name = "MnuFichierNew"
        Me.MnuFichierNew.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.MnuFichierNew.Size = New System.Drawing.Size(167, 22)
        Me.MnuFichierNew.Text = "&Nouvelle partie"
        '
        'FrmPrinc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 343)
        Me.Controls.Add(GPPropositions)
        Me.Controls.Add(Panel1)
        Me.Controls.Add(MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "FrmPrinc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mastermind by LanvoZo (http://www.site-perso.example)"
        GroupBox1.ResumeLayout(False)
        Panel3.ResumeLayout(False)
        CType(Me.UDMP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UDBP, System.ComponentModel.ISupportInitialize).EndInit()
        Panel2.ResumeLayout(False)
        GroupBox2.ResumeLayout(False)
        Panel1.ResumeLayout(False)
        GPPropositions.ResumeLayout(False)
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents CtlSelectColor4 As CtlSelectColor
    Private WithEvents CtlSelectColor3 As CtlSelectColor
    Private WithEvents CtlSelectColor2 As CtlSelectColor
    Private WithEvents CtlSelectColor1 As CtlSelectColor
    Private WithEvents CmdValidCode As System.Windows.Forms.Button
    Friend WithEvents PanResult As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents MnuFichierNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanPropositions As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents UDMP As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDBP As System.Windows.Forms.NumericUpDown

End Class
