''' <summary>
''' Helps solve a four-color code-guessing game. The user picks four distinct colors in four
''' selectors and enters two counts, BP and MP, for that guess. Each accepted guess is stored as a
''' CtlResultat in PanResult. Every code of four distinct colors out of eight is then scored against
''' all stored guesses with CtrlColor, and the codes that match every stored feedback are listed in
''' PanPropositions. The Load handler must fill mLstSrc before any validation, and the New menu
''' clears the stored guesses.
''' </summary>
Friend Class FrmPrinc

    ''' <summary>
    ''' Holds the four selectors in code-position order so that validation can index them from 0 to
    ''' 3.
    ''' </summary>
    Private mLstSrc() As CtlSelectColor = New CtlSelectColor(3) {}


    ' Initialisation du formulaire
    Private Sub FrmPrinc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        mLstSrc(0) = Me.CtlSelectColor1
        mLstSrc(1) = Me.CtlSelectColor2
        mLstSrc(2) = Me.CtlSelectColor3
        mLstSrc(3) = Me.CtlSelectColor4

        ' Starts with an empty result list and the validate button enabled.
        Me.MnuFichierNew_Click(Nothing, Nothing)
    End Sub

    ' Validation du code Couleur par l'utilisateur
    Private Sub CmdValidCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdValidCode.Click
        ' Four pegs cannot score more than four matches in total, so feedback above four is
        ' ignored.
        If Me.UDBP.Value + Me.UDMP.Value > 4 Then
            Return
        End If
        Dim i, k As Integer

        For i = 0 To 3
            If mLstSrc(i).Selected = EColor.Aucune Then
                Return
            End If

            ' Each selector is compared only with the earlier ones, so any guess that repeats a
            ' color is rejected, in line with the distinct-color candidates generated below.
            For k = 0 To i - 1
                If mLstSrc(i).Selected = mLstSrc(k).Selected Then
                    Return
                End If
            Next
        Next

        Dim CtrlRes As New CtlResultat
        CtrlRes.SetValue(mLstSrc(0).Selected, mLstSrc(1).Selected, mLstSrc(2).Selected, mLstSrc(3).Selected, CInt(Me.UDBP.Value), CInt(Me.UDMP.Value))

        Me.PanResult.Controls.Add(CtrlRes)
        Me.PanResult.Controls.SetChildIndex(CtrlRes, 0)
        Dim CtrlPion As CtlGrpPions
        ' Layout is suspended while the old proposals are removed and disposed one by one, then
        ' recomputed once at the end.
        Me.PanPropositions.SuspendLayout()
        While Me.PanPropositions.Controls.Count > 0
            CtrlPion = Me.PanPropositions.Controls(0)
            Me.PanPropositions.Controls.Remove(CtrlPion)
            CtrlPion.Dispose()
        End While
        Me.PanPropositions.ResumeLayout(False)
        Me.PanPropositions.PerformLayout()

        Dim CodePos(3) As EColor
        Dim CodeResult() As Integer

        ' Enumerates the 8×7×6×5 = 1680 ordered codes of four distinct colors, and the Continue
        ' For tests skip any repeated color.
        For iC1 As Integer = 1 To 8
            CodePos(0) = iC1
            For iC2 As Integer = 1 To 8
                If iC1 = iC2 Then
                    Continue For
                End If
                CodePos(1) = iC2
                For iC3 As Integer = 1 To 8
                    If iC1 = iC3 Or iC2 = iC3 Then
                        Continue For
                    End If
                    CodePos(2) = iC3
                    For iC4 As Integer = 1 To 8
                        If iC1 = iC4 Or iC2 = iC4 Or iC3 = iC4 Then
                            Continue For
                        End If
                        CodePos(3) = iC4

                        ' A candidate survives only if scoring each stored guess against it gives
                        ' exactly that guess's recorded BP and MP.
                        For Each CtrlRes In Me.PanResult.Controls
                            CodeResult = Me.CtrlColor(New EColor() {CtrlRes.GetColor1, CtrlRes.GetColor2, CtrlRes.GetColor3, CtrlRes.GetColor4}, CodePos)
                            If CodeResult(0) <> CtrlRes.BP Or CodeResult(1) <> CtrlRes.MP Then
                                ' Aucune in the last slot marks the candidate as rejected, and
                                ' that slot is reassigned for the next candidate.
                                CodePos(3) = EColor.Aucune
                                Exit For
                            End If
                        Next

                        If CodePos(3) <> EColor.Aucune Then
                            Dim Ctrl As New CtlGrpPions
                            Ctrl.SetValue(CodePos(0), CodePos(1), CodePos(2), CodePos(3))


                            Me.PanPropositions.Controls.Add(Ctrl)

                            ' The list is capped at 28 proposals, so enumeration stops at the
                            ' first 28 consistent codes in ascending color order.
                            If Me.PanPropositions.Controls.Count >= 28 Then
                                Return
                            End If
                        End If
                    Next
                Next
            Next
        Next
    End Sub

    'Demande de Nouvelle partie par l'utilisateur
    Private Sub MnuFichierNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuFichierNew.Click
        ' Removes and disposes every stored guess, taking index 0 each time because each removal
        ' shifts the rest down.
        While Me.PanResult.Controls.Count > 0
            Dim Ctrl As Control = Me.PanResult.Controls(0)
            Me.PanResult.Controls.Remove(Ctrl)
            Ctrl.Dispose()
        End While
        Me.CmdValidCode.Enabled = True
    End Sub

    ' Contrôle la code entré
    ' En Retour : Les valeurs sont BP,MP
    Private Function CtrlColor(ByVal pColorSrc() As EColor, ByVal pColorCode() As EColor) As Integer()
        Dim LstColor(3) As EColor, OrLstColor(3) As EColor
        Dim Cpt, BP, MP As Integer

        BP = 0 : MP = 0
        ' Works on copies because arrays are passed by reference, and blanking the caller's
        ' CodePos would corrupt the enumeration.
        For Cpt = 0 To 3
            OrLstColor(Cpt) = pColorCode(Cpt)
            LstColor(Cpt) = pColorSrc(Cpt)
        Next

        ' The first pass counts exact-position matches and blanks both sides, so those slots
        ' cannot be counted again as color matches.
        For Cpt = 0 To 3
            If LstColor(Cpt) = OrLstColor(Cpt) Then
                LstColor(Cpt) = EColor.Aucune
                OrLstColor(Cpt) = EColor.Aucune
                BP += 1
            End If
        Next

        Dim iNb As Integer
        ' The second pass pairs each remaining guess color with one unused code color. For
        ' example, guess {1,2,3,4} against code {1,3,2,5} gives BP 1, then 2 and 3 each find a
        ' partner and 4 finds none, so the result is {1,2}.
        For Cpt = 0 To 3
            If LstColor(Cpt) <> EColor.Aucune Then
                For iNb = 0 To 3
                    If LstColor(Cpt) = OrLstColor(iNb) Then
                        LstColor(Cpt) = EColor.Aucune
                        OrLstColor(iNb) = EColor.Aucune
                        MP += 1
                        Exit For
                    End If
                Next
            End If
        Next
        ' Index 0 holds BP and index 1 holds MP, which is the order the candidate filter reads.
        Return New Integer() {BP, MP}
    End Function

End Class
