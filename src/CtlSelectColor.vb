' Shows eight CtlColor swatches and keeps a single one of them selected. Load fills the list and
' gives each swatch its color, clicks move the selection, and Selected reads or sets it by color.
Imports System.ComponentModel

Friend Class CtlSelectColor

    Private mLstColor As New List(Of CtlColor)

#Region "Properties"

    <DefaultValue("Mastermind.EColor.Aucune"), Description("Couleur sélectionnée")> _
    Public Property Selected As EColor
        Get
            For Each itm As CtlColor In mLstColor
                If itm.Selected Then Return itm.Color
            Next
            ' Returns Aucune when no swatch is selected, including before Load has filled the
            ' list.
            Return EColor.Aucune
        End Get
        Set(value As EColor)
            ' A value that matches no swatch, such as Aucune, clears every selection.
            For Each itm As CtlColor In mLstColor
                If itm.Color = value Then
                    itm.Selected = True
                Else
                    If itm.Selected Then itm.Selected = False
                End If
            Next
        End Set
    End Property

#End Region

#Region "Events"

    Private Sub CtlSelectColor_Load(sender As Object, e As EventArgs) Handles Me.Load

        mLstColor.Add(Color1)
        mLstColor.Add(Color2)
        mLstColor.Add(Color3)
        mLstColor.Add(Color4)
        mLstColor.Add(Color5)
        mLstColor.Add(Color6)
        mLstColor.Add(Color7)
        mLstColor.Add(Color8)

        ' Index 0 maps to enum value 1, so Color1 gets value 1 and Color8 gets value 8.
        For iIndex As Integer = 0 To mLstColor.Count - 1
            mLstColor(iIndex).Color = CType(iIndex + 1, EColor)
        Next

    End Sub

    Private Sub Color_Click(sender As Object, e As EventArgs) Handles Color1.Click, Color2.Click, Color3.Click, Color4.Click, Color5.Click, Color6.Click, Color7.Click, Color8.Click
        For Each itm As CtlColor In mLstColor
            If itm.Selected Then itm.Selected = False
        Next
        ' The cast holds because only the eight CtlColor clicks are wired here.
        CType(sender, CtlColor).Selected = True
    End Sub

#End Region

End Class
