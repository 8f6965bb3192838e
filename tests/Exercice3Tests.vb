Public Class Exercice3Tests

    ''' <summary>
    ''' Each color drawn is read as the name of Color_lbl's color, which is also the text of the
    ''' boxes' items.
    ''' </summary>
    Private Function PlayRound(ByVal frm As Exercice3_frm) As List(Of String)
        Return Ui.PlayRound(frm, frm.Timer2, Function() frm.Color_lbl.ForeColor.Name)
    End Function

    <Fact>
    Public Sub RoundChosenBackGivesReport()
        Dim frm As Exercice3_frm = Ui.Start(Of Exercice3_frm)()
        Dim Shown As List(Of String) = PlayRound(frm)

        Assert.Equal("Time Has Finished!", Ui.Captions.Single())
        Assert.All(Shown, Sub(Name) Assert.Contains(Name, {"Red", "Blue", "Yellow"}))
        frm.N1_cb.SelectedItem = Shown(0)
        frm.N2_cb.SelectedItem = Shown(1)
        frm.N3_cb.SelectedItem = Shown(2)
        frm.Validate_btn.PerformClick()
        Assert.Equal("Report", Ui.Captions.Last())
        Assert.Equal("Retry", frm.Begin_btn.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub WrongOrClearedBoxGivesBadLuck()
        Dim frm As Exercice3_frm = Ui.Start(Of Exercice3_frm)()
        Dim Shown As List(Of String) = PlayRound(frm)
        frm.N1_cb.SelectedItem = Shown(0)
        frm.N2_cb.SelectedItem = Shown(1)
        frm.N3_cb.SelectedItem = If(Shown(2) = "Red", "Blue", "Red")
        frm.Validate_btn.PerformClick()

        ' The next round clears the boxes, so a color chosen before it no longer counts.
        frm.N3_cb.SelectedItem = "Red"
        Dim Again As List(Of String) = PlayRound(frm)
        Assert.Equal(-1, frm.N3_cb.SelectedIndex)
        frm.N1_cb.SelectedItem = Again(0)
        frm.N2_cb.SelectedItem = Again(1)
        frm.Validate_btn.PerformClick()
        Assert.Equal(New String() {"Time Has Finished!", "Bad luck", "Time Has Finished!", "Bad luck"}, Ui.Captions.ToArray())
        frm.Close()
    End Sub

End Class
