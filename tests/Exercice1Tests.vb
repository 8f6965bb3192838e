''' <summary>
''' Plays the numbers form through Ui with three numbers in 10 s and checks how it handles answers.
''' Typed back in order, the numbers give the Report box and leave Begin as Retry. A box that is not
''' a number gives Error and keeps the round open, and a wrong number then gives Bad luck.
''' </summary>
Public Class Exercice1Tests

    <Fact>
    Public Sub RoundTypedBackGivesReport()
        Dim frm As Exercice1_frm = Ui.Start(Of Exercice1_frm)()
        Dim Shown As List(Of String) = Ui.PlayRound(frm, frm.Timer2, Function() frm.Number_lbl.Text)

        Assert.Equal("Time Has Finished!", Ui.Captions.Single())
        Assert.All(Shown, Sub(Number) Assert.InRange(CInt(Number), 100, 998))
        frm.N1_tb.Text = Shown(0)
        frm.N2_tb.Text = Shown(1)
        frm.N3_tb.Text = Shown(2)
        frm.Validate_btn.PerformClick()
        Assert.Equal("Report", Ui.Captions.Last())
        Assert.Equal("Retry", frm.Begin_btn.Text)
        Assert.True(frm.Begin_btn.Enabled)
        Assert.False(frm.Validate_btn.Enabled)
        frm.Close()
    End Sub

    <Fact>
    Public Sub NonNumericBoxGivesErrorThenWrongNumberGivesBadLuck()
        Dim frm As Exercice1_frm = Ui.Start(Of Exercice1_frm)()
        Dim Shown As List(Of String) = Ui.PlayRound(frm, frm.Timer2, Function() frm.Number_lbl.Text)
        frm.N1_tb.Text = Shown(0)
        frm.N2_tb.Text = "abc"
        frm.N3_tb.Text = Shown(2)
        frm.Validate_btn.PerformClick()
        ' The Error box leaves Validate on and keeps what was typed, so the same round can be
        ' checked again.
        Assert.Equal("Error", Ui.Captions.Last())
        Assert.True(frm.Validate_btn.Enabled)
        Assert.Equal("abc", frm.N2_tb.Text)

        ' Any number that differs from the one shown will do: 100, or 101 when 100 was shown.
        frm.N2_tb.Text = If(Shown(1) = "100", "101", "100")
        frm.Validate_btn.PerformClick()
        Assert.Equal(New String() {"Time Has Finished!", "Error", "Bad luck"}, Ui.Captions.ToArray())
        frm.Close()
    End Sub

End Class
