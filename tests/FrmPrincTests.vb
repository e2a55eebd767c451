''' <summary>
''' Plays the main window as a player would, through the helper module. Each test opens a fresh
''' form, picks the four colours and the BP and MP values, and clicks Valider. It then reads
''' PanResult, which holds one CtlResultat per accepted guess, and the codes still shown, as digit
''' strings such as "5678".
''' </summary>
Public Class FrmPrincTests

    <Fact>
    Sub Start_ShowsEmptyGame()
        Using Frm As FrmPrinc = ShowForm()
            Assert.Empty(Frm.PanResult.Controls)
            Assert.True(Find(Of Button)(Frm, "CmdValidCode").Enabled)
            For iCol As Integer = 1 To 4
                Assert.Equal(EColor.Aucune, Find(Of CtlSelectColor)(Frm, "CtlSelectColor" & iCol).Selected)
            Next
        End Using
    End Sub

    <Fact>
    Sub ClickOnSwatch_SelectsItsColourInTheColumn()
        ' OnClick is protected on Control, so reflection raises Click on a swatch without a real
        ' mouse event.
        Dim OnClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Using Frm As FrmPrinc = ShowForm()
            Dim Col As CtlSelectColor = Find(Of CtlSelectColor)(Frm, "CtlSelectColor1")
            Dim Swatch3 As CtlColor = Find(Of CtlColor)(Col, "Color3")
            OnClick.Invoke(Swatch3, {EventArgs.Empty})
            Assert.Equal(EColor.Color3, Col.Selected)
            OnClick.Invoke(Find(Of CtlColor)(Col, "Color5"), {EventArgs.Empty})
            Assert.Equal(EColor.Color5, Col.Selected)
            ' Picking Color5 clears the mark on the swatch picked before, so a column keeps one
            ' marked swatch.
            Assert.False(Swatch3.Selected)
        End Using
    End Sub

    <Fact>
    Sub Valider_RecordsGuessAndListsCodesLeft()
        Using Frm As FrmPrinc = ShowForm()
            Valider(Frm, "1234", 0, 0)
            Dim Lst As List(Of String) = Propositions(Frm)
            ' 24 is 4!, the orderings of colours 5 to 8, since BP 0 and MP 0 rule out colours 1 to
            ' 4.
            Assert.Equal(24, Lst.Count)
            Assert.Equal("5678", Lst(0))
            Assert.All(Lst, Sub(Code) Assert.Matches("^[5-8]{4}$", Code))

            Valider(Frm, "5678", 4, 0)
            Assert.Equal({"5678"}, Propositions(Frm))
            ' Controls(0) holds the latest guess, so new results go in at the front of the panel.
            Dim Newest As CtlResultat = Frm.PanResult.Controls(0)
            Assert.Equal({EColor.Color5, EColor.Color6, EColor.Color7, EColor.Color8, 4, 0},
                         {Newest.GetColor1, Newest.GetColor2, Newest.GetColor3, Newest.GetColor4, Newest.BP, Newest.MP})
            Assert.Equal(2, Frm.PanResult.Controls.Count)
        End Using
        ' Règles : BP 2 MP 2 ne laisse que les six échanges de deux pions ; au plus 28 propositions
        Using Frm As FrmPrinc = ShowForm()
            Valider(Frm, "1234", 2, 2)
            Assert.Equal({"1243", "1324", "1432", "2134", "3214", "4231"}, Propositions(Frm))
        End Using
        Using Frm As FrmPrinc = ShowForm()
            Valider(Frm, "1234", 0, 1)
            ' With BP 0 and MP 1, more codes remain than the 28-proposition limit, so the count
            ' stops at 28.
            Assert.Equal(28, Propositions(Frm).Count)
            Assert.Equal("2567", Propositions(Frm)(0))
        End Using
    End Sub

    <Fact>
    Sub Valider_RefusedInputRecordsNothing()
        Using Frm As FrmPrinc = ShowForm()
            Valider(Frm, "1234", 0, 0)
            Dim Lst As List(Of String) = Propositions(Frm)
            ' A 0 digit, a repeated colour and BP plus MP of 8 are each turned away, leaving one
            ' result and an unchanged list.
            Valider(Frm, "5670", 0, 0)
            Valider(Frm, "5675", 0, 0)
            Valider(Frm, "5678", 4, 4)
            Assert.Equal(1, Frm.PanResult.Controls.Count)
            Assert.Equal(Lst, Propositions(Frm))
        End Using
    End Sub

    <Fact>
    Sub NouvellePartie_EmptiesResults()
        Using Frm As FrmPrinc = ShowForm()
            Valider(Frm, "1234", 0, 0)
            Valider(Frm, "5678", 0, 4)
            Frm.MnuFichierNew.PerformClick()
            Assert.Empty(Frm.PanResult.Controls)
            Assert.Equal(9, Propositions(Frm).Count)
            Assert.True(Find(Of Button)(Frm, "CmdValidCode").Enabled)
            Valider(Frm, "5678", 0, 0)
            ' After the reset, scoring 5678 as 0 0 puts 1234 first, so the earlier guesses no
            ' longer filter the list.
            Assert.Equal("1234", Propositions(Frm)(0))
        End Using
    End Sub

End Class
