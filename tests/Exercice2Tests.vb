''' <summary>
''' Plays the letters form through Ui with three cases of three letters in 10 s. The form fills L
''' while letters are drawn, and Validate compares those entries with the boxes. Matching boxes give
''' Report, while one wrong or empty box gives Bad luck.
''' </summary>
Public Class Exercice2Tests

    <Fact>
    Public Sub RoundTypedBackGivesReport()
        Dim frm As Exercice2_frm = Ui.Start(Of Exercice2_frm)()
        Dim Shown As List(Of String) = Ui.PlayRound(frm, frm.Timer2, Function() frm.Letters_lbl.Text)

        Assert.Equal("Time Has Finished!", Ui.Captions.Single())
        ' Timer2's gap is 10 × 1000 / 3, about 3333 ms. One draw comes at Begin and the others
        ' come near 3.3, 6.7 and 10 s. The last draw races the tenth countdown tick, so there are
        ' 3 or 4 draws.
        Assert.InRange(Shown.Count, 3, 4)
        Assert.All(Shown, Sub(Letters) Assert.Matches("^[A-Z]{3}$", Letters))
        ' Once the countdown reaches zero, Nenable opens only the first Cases() boxes.
        Assert.True(frm.N3_tb.Enabled)
        Assert.False(frm.N4_tb.Enabled)
        frm.N1_tb.Text = Shown(0)
        frm.N2_tb.Text = Shown(1)
        frm.N3_tb.Text = Shown(2)
        frm.Validate_btn.PerformClick()
        Assert.Equal("Report", Ui.Captions.Last())
        Assert.Equal("Retry", frm.Begin_btn.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub WrongOrEmptyBoxGivesBadLuck()
        Dim frm As Exercice2_frm = Ui.Start(Of Exercice2_frm)()
        Dim Shown As List(Of String) = Ui.PlayRound(frm, frm.Timer2, Function() frm.Letters_lbl.Text)
        frm.N1_tb.Text = Shown(0)
        frm.N2_tb.Text = Shown(1)
        frm.N3_tb.Text = If(Shown(2) = "AAA", "BBB", "AAA")
        frm.Validate_btn.PerformClick()

        ' Begin resets N and clears the boxes, so the new draws overwrite L. Captions keeps
        ' growing because Watch is not called again.
        Shown = Ui.PlayRound(frm, frm.Timer2, Function() frm.Letters_lbl.Text)
        frm.N1_tb.Text = Shown(0)
        ' N2 stays empty, and an empty string never equals a drawn three-letter entry.
        frm.N3_tb.Text = Shown(2)
        frm.Validate_btn.PerformClick()
        Assert.Equal(New String() {"Time Has Finished!", "Bad luck", "Time Has Finished!", "Bad luck"}, Ui.Captions.ToArray())
        frm.Close()
    End Sub

End Class
