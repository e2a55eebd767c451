Imports System.ComponentModel

''' <summary>
''' Pastille d'une couleur, marquée quand elle est sélectionnée
''' </summary>
Friend Class CtlColor

    ''' <summary>
    ''' Initialised to match the DefaultValue on Color, so the designer does not write the default
    ''' value into the form code.
    ''' </summary>
    Private mColor As EColor = EColor.Aucune
    Private mSelected As Boolean = False

#Region "Properties"

    <DefaultValue(GetType(EColor), "Aucune"), Description("Couleur de la pastille")> _
    Public Property Color As EColor
        Get
            Return mColor
        End Get
        Set(value As EColor)
            mColor = value
            ' The setter does not compare with the old value, so each assignment repaints the
            ' swatch.
            Me.Invalidate()
        End Set
    End Property

    <DefaultValue(False), Description("Pastille sélectionnée")> _
    Public Property Selected As Boolean
        Get
            Return mSelected
        End Get
        Set(value As Boolean)
            mSelected = value
            Me.Invalidate()
        End Set
    End Property

#End Region

#Region "Events"

    ''' <summary>
    ''' The disc is inset 2 pixels and the frame 1 pixel inside the bounds, with a width of 3 less.
    ''' On a 20×20 control that gives a 16×16 disc at (2,2) inside a 17×17 frame at (1,1).
    ''' </summary>
    Private Sub CtlColor_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Le pion, puis la marque de sélection dans la couleur inverse
        e.Graphics.FillEllipse(GetBrushes(mColor), 2, 2, Me.Width - 4, Me.Height - 4)
        If mSelected Then
            ' The pen is disposed after each paint.
            Using PenSel As New Pen(GetInvColor(mColor), 2)
                e.Graphics.DrawRectangle(PenSel, 1, 1, Me.Width - 3, Me.Height - 3)
            End Using
        End If
    End Sub

#End Region

End Class
