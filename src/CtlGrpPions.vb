''' <summary>
''' Affiche un code de quatre pions
''' </summary>
Friend Class CtlGrpPions

    ''' <summary>
    ''' Affecte les quatre couleurs du code, dans l'ordre
    ''' </summary>
    Public Sub SetValue(ByVal pColor1 As EColor, ByVal pColor2 As EColor, ByVal pColor3 As EColor, ByVal pColor4 As EColor)
        Me.Pion1.Color = pColor1
        Me.Pion2.Color = pColor2
        Me.Pion3.Color = pColor3
        Me.Pion4.Color = pColor4
    End Sub

End Class
