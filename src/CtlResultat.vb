''' <summary>
''' Affiche un code proposé et son résultat (BP, MP)
''' </summary>
Friend Class CtlResultat

    Private mColors(3) As EColor
    Private mBP As Integer
    Private mMP As Integer

#Region "Properties"

    ''' <summary>
    ''' Nombre de pions bien placés
    ''' </summary>
    Public ReadOnly Property BP As Integer
        Get
            Return mBP
        End Get
    End Property

    ''' <summary>
    ''' Nombre de pions mal placés
    ''' </summary>
    Public ReadOnly Property MP As Integer
        Get
            Return mMP
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Affecte le code proposé et son résultat
    ''' </summary>
    Public Sub SetValue(ByVal pColor1 As EColor, ByVal pColor2 As EColor, ByVal pColor3 As EColor, ByVal pColor4 As EColor, ByVal pBP As Integer, ByVal pMP As Integer)
        mColors = New EColor() {pColor1, pColor2, pColor3, pColor4}
        mBP = pBP
        mMP = pMP
        Me.GrpPions.SetValue(pColor1, pColor2, pColor3, pColor4)
        Me.LblBP.Text = "BP " & pBP
        Me.LblMP.Text = "MP " & pMP
    End Sub

    Public Function GetColor1() As EColor
        Return mColors(0)
    End Function

    Public Function GetColor2() As EColor
        Return mColors(1)
    End Function

    Public Function GetColor3() As EColor
        Return mColors(2)
    End Function

    Public Function GetColor4() As EColor
        Return mColors(3)
    End Function

End Class
