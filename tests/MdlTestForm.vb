' Aides communes : la fenêtre principale montrée comme au démarrage, et ses contrôles privés
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module MdlTestForm

    Function ShowForm() As FrmPrinc
        Dim Frm As New FrmPrinc
        Frm.Show()
        Return Frm
    End Function

    Function Find(Of T As Control)(ByVal pParent As Control, ByVal pName As String) As T
        Return CType(pParent.Controls.Find(pName, True).Single(), T)
    End Function

    ''' <summary>
    ''' Choisit un code et son résultat, puis clique Valider
    ''' </summary>
    Sub Valider(ByVal pFrm As FrmPrinc, ByVal pCode As String, ByVal pBP As Integer, ByVal pMP As Integer)
        For iCol As Integer = 1 To 4
            Find(Of CtlSelectColor)(pFrm, "CtlSelectColor" & iCol).Selected = CType(Val(Mid(pCode, iCol, 1)), EColor)
        Next
        pFrm.UDBP.Value = pBP
        pFrm.UDMP.Value = pMP
        Find(Of Button)(pFrm, "CmdValidCode").PerformClick()
    End Sub

    ''' <summary>
    ''' Les propositions affichées, chacune en chiffres ("5678")
    ''' </summary>
    Function Propositions(ByVal pFrm As FrmPrinc) As List(Of String)
        Return pFrm.PanPropositions.Controls.Cast(Of Control)().Select(
            Function(Grp) String.Concat(Enumerable.Range(1, 4).Select(
                Function(iPion) CInt(Find(Of CtlColor)(Grp, "Pion" & iPion).Color)))).ToList()
    End Function

End Module
