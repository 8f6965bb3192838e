''' <summary>
''' What the three exercise forms do alike, reached through their controls' names.
''' </summary>
Public Class ExerciseTests

    ''' <summary>
    ''' Set by Open and read by Find and InPlay.
    ''' </summary>
    Private frm As Form

    Private Sub Open(ByVal Name As String)
        ' The form is looked up by its name in the program's assembly, under the root namespace.
        frm = Activator.CreateInstance(GetType(MainFrm).Assembly.GetType("Memory_Perfection." & Name))
        frm.Show()
        Ui.Watch()
    End Sub

    ''' <summary>
    ''' Returns Object so the tests can late-bind Checked and PerformClick on any control.
    ''' </summary>
    Private Function Find(ByVal Name As String) As Object
        Return Ui.Find(frm, Name)
    End Function

    ''' <summary>
    ''' How many answer boxes are open.
    ''' </summary>
    Private Function InPlay() As Integer
        ' Counts only the form's direct child controls.
        Return frm.Controls.Cast(Of Control)().Count(Function(c) c.Enabled AndAlso System.Text.RegularExpressions.Regex.IsMatch(c.Name, "^N\d+_(tb|cb)$"))
    End Function

    <Theory>
    <InlineData("Exercice1_frm")>
    <InlineData("Exercice2_frm")>
    <InlineData("Exercice3_frm")>
    Public Sub StopRetryAndResetRestoreTheRound(ByVal Name As String)
        Open(Name)
        Dim Begin As Button = Find("Begin_btn")
        Dim Countdown As Label = Find("timer_lbl")
        Begin.PerformClick()
        Assert.Equal("Stop", Begin.Text)
        Assert.Equal(0, InPlay())
        ' Waits for one countdown tick, so that Stop interrupts a running round.
        Ui.Pump(Function() Countdown.Text = "14")
        Begin.PerformClick()
        Assert.Equal("Retry", Begin.Text)
        ' Stop goes through Reset, which writes Seconds() back to the label and reopens Cases()
        ' boxes. These are 15 and 6 with the form's starting choices.
        Assert.Equal("15", Countdown.Text)
        Assert.Equal(6, InPlay())
        Assert.True(Find("SelectPreset_gb").Enabled)

        Begin.PerformClick()
        Assert.Equal("Stop", Begin.Text)
        Assert.Equal(0, InPlay())
        Ui.Pump(Function() Countdown.Text = "14")
        Find("Reset_btn").PerformClick()
        Assert.Equal("Retry", Begin.Text)
        Assert.Equal("15", Countdown.Text)
        Assert.Equal(6, InPlay())

        ' Reset after the countdown, when only Validate is on, gives Begin back.
        Begin.PerformClick()
        ' Setting the label to 1 lets the next tick reach zero at once, which turns Validate on
        ' and Begin off.
        Countdown.Text = "1"
        Ui.Pump(Function() Find("Validate_btn").Enabled)
        Assert.False(Begin.Enabled)
        Find("Reset_btn").PerformClick()
        Assert.True(Begin.Enabled)
        Assert.False(Find("Validate_btn").Enabled)
        Assert.Equal("Retry", Begin.Text)
        Assert.Equal("15", Countdown.Text)
        ' Stop and Reset show no message box, so the only caption is from the one countdown that
        ' ended.
        Assert.Equal(New String() {"Time Has Finished!"}, Ui.Captions.ToArray())

        Find("Cancel_btn").PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub

    <Theory>
    <InlineData("Exercice1_frm", "digits")>
    <InlineData("Exercice2_frm", "letters")>
    <InlineData("Exercice3_frm", "Colors")>
    Public Sub PresetsSetItemsCasesAndTimer(ByVal Name As String, ByVal Items As String)
        Open(Name)
        Dim Preset As Object
        ' Each entry holds a preset name, its item count, its case count and its seconds.
        For Each Preset In {({"Hard_rb", 4, 9, 15}), ({"PieceOfCake_rb", 3, 3, 20}), ({"Normal_rb", 3, 6, 15})}
            Find(Preset(0)).Checked = True
            ' Builds names such as letters4_rb or Colors3_rb.
            Assert.True(Find(Items & Preset(1) & "_rb").Checked)
            Assert.True(Find("case" & Preset(2) & "_rb").Checked)
            Assert.True(Find("sec" & Preset(3) & "_rb").Checked)
            Assert.Equal(CStr(Preset(3)), Find("timer_lbl").Text)
            ' The case radio buttons' handlers reopen that many boxes.
            Assert.Equal(Preset(2), InPlay())
        Next
        frm.Close()
    End Sub

End Class
