''' <summary>
''' The three lookups below must stay in step, so each EColor gives the same hue in GetColor,
''' GetInvColor and GetBrushes.
''' </summary>
Module MdlFriend

    ''' <summary>
    ''' Couleur sélectionner
    ''' </summary>
    Public Enum EColor
        ''' <summary>
        ''' Aucune (0) marks an empty slot, and the scoring and candidate search also use it as a
        ''' "no colour" or "rejected" marker, so no real colour may take 0.
        ''' </summary>
        Aucune = 0
        ''' <summary>
        ''' Real colours must stay 1 to 8 with no gaps, because the candidate search loops over 1 To
        ''' 8 and uses the counter directly as an EColor.
        ''' </summary>
        Color1 = 1
        Color2 = 2
        Color3 = 3
        Color4 = 4
        Color5 = 5
        Color6 = 6
        Color7 = 7
        Color8 = 8
    End Enum

    ''' <summary>
    ''' Retourne la couleur systeme correspondante à une couleur selectionner
    ''' </summary>
    ''' <param name="pColor">Couleur pour laquelle l'on veut la couleur Systeme</param>
    ''' <returns>la couleur systeme correspondante à la couleur selectionner</returns>
    Public Function GetColor(ByVal pColor As EColor) As Color
        Select Case pColor
            Case EColor.Aucune
                ' Transparent, so an empty slot draws nothing.
                Return Color.Transparent
            Case EColor.Color1
                Return Color.FromArgb(0, 0, 0)
            Case EColor.Color2
                Return Color.FromArgb(0, 0, 255)
            Case EColor.Color3
                Return Color.FromArgb(0, 255, 0)
            Case EColor.Color4
                Return Color.FromArgb(0, 255, 255)
            Case EColor.Color5
                Return Color.FromArgb(255, 0, 0)
            Case EColor.Color6
                Return Color.FromArgb(255, 0, 255)
            Case EColor.Color7
                Return Color.FromArgb(255, 255, 0)
            Case EColor.Color8
                Return Color.FromArgb(255, 255, 255)
            ' Any value outside 0 to 8 falls back to grey instead of failing.
            Case Else
                Return Color.FromArgb(127, 127, 127)
        End Select
    End Function

    ''' <summary>
    ''' Retourne la couleur systeme inverse de la couleur systeme correspondante à une couleur selectionner
    ''' </summary>
    ''' <param name="pColor">Couleur pour laquelle l'on veut la couleur Systeme inverse</param>
    ''' <returns>la couleur systeme inverse correspondante à la couleur selectionner</returns>
    Public Function GetInvColor(ByVal pColor As EColor) As Color
        ' Each entry is the channel-wise complement of GetColor, 255 minus each component; Color2
        ' (0,0,255) gives (255,255,0).
        Select Case pColor
            Case EColor.Aucune
                Return Color.Transparent
            Case EColor.Color1
                Return Color.FromArgb(255, 255, 255)
            Case EColor.Color2
                Return Color.FromArgb(255, 255, 0)
            Case EColor.Color3
                Return Color.FromArgb(255, 0, 255)
            Case EColor.Color4
                Return Color.FromArgb(255, 0, 0)
            Case EColor.Color5
                Return Color.FromArgb(0, 255, 255)
            Case EColor.Color6
                Return Color.FromArgb(0, 255, 0)
            Case EColor.Color7
                Return Color.FromArgb(0, 0, 255)
            Case EColor.Color8
                Return Color.FromArgb(0, 0, 0)
            Case Else
                Return Color.FromArgb(127, 127, 127)
        End Select
    End Function

    ''' <summary>
    ''' Retourne l'instance systeme correspondante à une couleur selectionner
    ''' </summary>
    ''' <param name="pColor">Couleur pour laquelle l'on veut l'instance Systeme</param>
    ''' <returns>l'instance systeme correspondante à la couleur selectionner</returns>
    Public Function GetBrushes(ByVal pColor As EColor) As Brush
        ' Named brushes matching GetColor; Lime is (0,255,0), which Green is not. These are shared
        ' Brushes instances and must not be disposed by callers.
        Select Case pColor
            Case EColor.Aucune
                Return Brushes.Transparent
            Case EColor.Color1
                Return Brushes.Black
            Case EColor.Color2
                Return Brushes.Blue
            Case EColor.Color3
                Return Brushes.Lime
            Case EColor.Color4
                Return Brushes.Cyan
            Case EColor.Color5
                Return Brushes.Red
            Case EColor.Color6
                Return Brushes.Magenta
            Case EColor.Color7
                Return Brushes.Yellow
            Case EColor.Color8
                Return Brushes.White
            Case Else
                Return Brushes.Gray
        End Select
    End Function
End Module
