''' <summary>
''' Runs a timed number-memory drill. After Begin, a random number with the chosen digit count is
''' shown and replaced at a fixed interval, and each number is stored in the next of twelve slots.
''' Meanwhile a second timer counts the selected seconds down on a label. When that label reaches
''' zero, its own change handler puts the form in answer mode and enables Validate and the right
''' answer boxes. Validate checks each box against its slot and reports the result. The option
''' groups stay locked while a round runs, and Stop, Reset and validation unlock them and restore
''' the countdown.
''' </summary>
Public Class Exercice1_frm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' How many numbers Random has produced in the current round; it picks which slot receives the
    ''' number just shown, so it must be reset to 0 before each round.
    ''' </summary>
    Private N As Integer
    ''' <summary>
    ''' N1 through N12 hold the numbers shown in this round, in order, and Validate compares them
    ''' with N1_tb through N12_tb.
    ''' </summary>
    Private N1 As Integer
    Private N2 As Integer
    Private N3 As Integer
    Private N4 As Integer
    Private N5 As Integer
    Private N6 As Integer
    Private N7 As Integer
    Private N8 As Integer
    Private N9 As Integer
    Private N10 As Integer
    Private N11 As Integer
    Private N12 As Integer
    ''' <summary>
    ''' Delay in milliseconds between shown numbers, computed by TimeSet and copied into
    ''' Timer2.Interval.
    ''' </summary>
    Private time As Double
    ''' <summary>
    ''' Running count of numbers shown in the round, displayed in NumberN_lbl; Timer2_Elapsed
    ''' increments it on each new number.
    ''' </summary>
    Private NumberN As Integer

    Private Sub Cancel_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_btn.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Setting timer_lbl here also raises timer_lbl_TextChanged, whose nonzero branch keeps
    ''' Validate disabled.
    ''' </summary>
    Private Sub sec10_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sec10_rb.CheckedChanged
        If sec10_rb.Checked = True Then
            timer_lbl.Text = "10"
        End If
    End Sub

    Private Sub sec15_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sec15_rb.CheckedChanged
        If sec15_rb.Checked = True Then
            timer_lbl.Text = "15"
        End If
    End Sub

    Private Sub sec20_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sec20_rb.CheckedChanged
        If sec20_rb.Checked = True Then
            timer_lbl.Text = "20"
        End If
    End Sub

    Private Sub sec30_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sec30_rb.CheckedChanged
        If sec30_rb.Checked = True Then
            timer_lbl.Text = "30"
        End If
    End Sub

    ''' <summary>
    ''' Each count option passes Ndisable the number of boxes to turn off: 3 numbers disables 9
    ''' boxes, 6 disables 6, 9 disables 3 and 12 disables none.
    ''' </summary>
    Private Sub case3_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles case3_rb.CheckedChanged
        Ndisable(9)
    End Sub

    Private Sub case6_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles case6_rb.CheckedChanged
        Ndisable(6)
    End Sub

    Private Sub case9_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles case9_rb.CheckedChanged
        Ndisable(3)
    End Sub

    Private Sub case12_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles case12_rb.CheckedChanged
        Ndisable(0)
    End Sub

    Private Sub Begin_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Begin_btn.Click
        ' All slots are cleared on every click, whatever the button text, so a Stop click also
        ' discards the recorded numbers.
        N = 0
        N1 = 0
        N2 = 0
        N3 = 0
        N4 = 0
        N5 = 0
        N6 = 0
        N7 = 0
        N8 = 0
        N9 = 0
        N10 = 0
        N11 = 0
        N12 = 0
        ' The button text is the round state: Begin for the first run, Stop while numbers are
        ' showing, and Retry once stopped or validated.
        If Begin_btn.Text = "Begin" Then
            NumberN = NumberN + 1
            NumberN_lbl.Text = NumberN
            Call TimeSet()
            Number_lbl.Visible = True
            ' The first number is shown and stored at once (N becomes 1), before Timer2 fires;
            ' later numbers come from Timer2_Elapsed.
            Call Random()
            ' TimeSet must run before this line, because Interval takes the value of time computed
            ' for the current count and seconds options.
            Timer2.Interval = time
            Timer2.Start()
            Selecttimer_gb.Enabled = False
            SelectCases_gb.Enabled = False
            SelectDigits_gb.Enabled = False
            SelectPreset_gb.Enabled = False
            Call TextClear()
            ' Every answer box is locked while numbers are on screen, so nothing can be typed
            ' during the display phase.
            Call Ndisable(12)
            Timer.Start()
            Begin_btn.Text = "Stop"
        ElseIf Begin_btn.Text = "Stop" Then
            NumberN = 0
            Timer.Stop()
            Timer2.Stop()
            Number_lbl.Visible = False
            Begin_btn.Text = "Retry"
            Selecttimer_gb.Enabled = True
            SelectCases_gb.Enabled = True
            SelectDigits_gb.Enabled = True
            SelectPreset_gb.Enabled = True
            Call TextClear()
            If sec10_rb.Checked = True Then
                timer_lbl.Text = "10"
            ElseIf sec15_rb.Checked = True Then
                timer_lbl.Text = "15"
            ElseIf sec20_rb.Checked = True Then
                timer_lbl.Text = "20"
            ElseIf sec30_rb.Checked = True Then
                timer_lbl.Text = "30"
            End If
            Call Nenable()
        ElseIf Begin_btn.Text = "Retry" Then
            ' NumberN is zeroed and then incremented so the counter shows 1 for the number Random
            ' is about to show.
            N = 0
            NumberN = 0
            NumberN = NumberN + 1
            NumberN_lbl.Text = NumberN
            Begin_btn.Text = "Stop"
            Selecttimer_gb.Enabled = False
            SelectCases_gb.Enabled = False
            SelectDigits_gb.Enabled = False
            SelectPreset_gb.Enabled = False
            Call TextClear()
            Call Ndisable(12)
            ' Assigning an Integer to Text relies on implicit conversion, so the label ends up
            ' with the same digits as the string branches above.
            If sec10_rb.Checked = True Then
                timer_lbl.Text = 10
            ElseIf sec15_rb.Checked = True Then
                timer_lbl.Text = 15
            ElseIf sec20_rb.Checked = True Then
                timer_lbl.Text = 20
            ElseIf sec30_rb.Checked = True Then
                timer_lbl.Text = 30
            End If
            Timer.Start()
            Number_lbl.Visible = True
            Random()
            Call TimeSet()
            Timer2.Interval = time
            Timer2.Start()
        End If
    End Sub

    ''' <summary>
    ''' Each tick takes one off the countdown label. The label change raises timer_lbl_TextChanged,
    ''' which does the answer-mode switch when the value reaches zero.
    ''' </summary>
    Private Sub Timer_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer.Elapsed
        ' The label text is converted to a number, decremented, and written back as text; e.g.
        ' "15" becomes "14".
        timer_lbl.Text = timer_lbl.Text - 1
        If timer_lbl.Text = 0 Then
            Timer.Stop()
            Timer2.Stop()
            Number_lbl.Visible = False
            NumberN_lbl.Text = 0
            MessageBox.Show("Please fill the textboxes with the correct numbers.", "Time Has Finished!", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            ' Enter now triggers Validate and the cursor goes to the first answer box, ready for
            ' typing the recalled numbers.
            Me.AcceptButton = Validate_btn
            Me.ActiveControl = N1_tb
        End If
    End Sub

    ''' <summary>
    ''' This handler runs for every write to timer_lbl, including the resets in Stop, Retry, Reset
    ''' and the seconds options. Only a zero value enables Validate, disables Begin and opens the
    ''' answer boxes.
    ''' </summary>
    Private Sub timer_lbl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_lbl.TextChanged
        If timer_lbl.Text = 0 Then
            Validate_btn.Enabled = True
            Begin_btn.Enabled = False
            Call Nenable()
        Else
            Validate_btn.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Shows a new random number with the selected digit count and records it in the slot matching
    ''' its position in the round.
    ''' </summary>
    Private Sub Random()
        Dim newrandom As New System.Random()

        If digits3_rb.Checked = True Then
            ' Random.Next excludes its upper bound, so three digits yields 100 through 998; the
            ' other branches work the same way.
            Number_lbl.Text = newrandom.Next(100, 999)
        ElseIf digits2_rb.Checked = True Then
            Number_lbl.Text = newrandom.Next(10, 99)
        ElseIf digits4_rb.Checked = True Then
            Number_lbl.Text = newrandom.Next(1000, 9999)
        ElseIf digits5_rb.Checked = True Then
            Number_lbl.Text = newrandom.Next(10000, 99999)
        End If

        ' After the twelfth number, later numbers are still displayed but no slot stores them.
        N += 1
        If N = 1 Then
            N1 = Number_lbl.Text
        ElseIf N = 2 Then
            N2 = Number_lbl.Text
        ElseIf N = 3 Then
            N3 = Number_lbl.Text
        ElseIf N = 4 Then
            N4 = Number_lbl.Text
        ElseIf N = 5 Then
            N5 = Number_lbl.Text
        ElseIf N = 6 Then
            N6 = Number_lbl.Text
        ElseIf N = 7 Then
            N7 = Number_lbl.Text
        ElseIf N = 8 Then
            N8 = Number_lbl.Text
        ElseIf N = 9 Then
            N9 = Number_lbl.Text
        ElseIf N = 10 Then
            N10 = Number_lbl.Text
        ElseIf N = 11 Then
            N11 = Number_lbl.Text
        ElseIf N = 12 Then
            N12 = Number_lbl.Text
        End If
    End Sub


    ''' <summary>
    ''' Each interval shows the next number and updates the shown count; the first number of a round
    ''' comes from Begin_btn_Click, not from here.
    ''' </summary>
    Private Sub Timer2_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer2.Elapsed
        NumberN = NumberN + 1
        NumberN_lbl.Text = NumberN
        Random()
    End Sub

    ''' <summary>
    ''' Only the first 3, 6, 9 or 12 boxes are checked, matching the selected count.
    ''' </summary>
    Private Sub Validate_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Validate_btn.Click
        Try
            If case3_rb.Checked = True Then
                ' Each comparison converts the box text to a number. A box that is empty or not
                ' numeric throws, which jumps to the Catch and skips the reset below, so the
                ' answers stay and can be corrected. Non-short-circuit And evaluates every
                ' comparison, so one bad box throws even when an earlier pair already differs.
                If N1 = N1_tb.Text And N2 = N2_tb.Text And N3 = N3_tb.Text Then
                    Call win()
                Else
                    Call loss()
                End If
            ElseIf case6_rb.Checked = True Then
                If N1 = N1_tb.Text And N2 = N2_tb.Text And N3 = N3_tb.Text And N4 = N4_tb.Text And N5 = N5_tb.Text And N6 = N6_tb.Text Then
                    Call win()
                Else
                    Call loss()
                End If

            ElseIf case9_rb.Checked = True Then
                If N1 = N1_tb.Text And N2 = N2_tb.Text And N3 = N3_tb.Text And N4 = N4_tb.Text And N5 = N5_tb.Text And N6 = N6_tb.Text And N7 = N7_tb.Text And N8 = N8_tb.Text And N9 = N9_tb.Text Then
                    Call win()
                Else
                    Call loss()
                End If
            ElseIf case12_rb.Checked = True Then
                If N1 = N1_tb.Text And N2 = N2_tb.Text And N3 = N3_tb.Text And N4 = N4_tb.Text And N5 = N5_tb.Text And N6 = N6_tb.Text And N7 = N7_tb.Text And N8 = N8_tb.Text And N9 = N9_tb.Text And N10 = N10_tb.Text And N11 = N11_tb.Text And N12 = N12_tb.Text Then
                    Call win()
                Else
                    Call loss()
                End If
            End If
            ' After a win or loss the form goes back to setup: Retry becomes the default button,
            ' Validate is turned off and the options are unlocked.
            Begin_btn.Text = "Retry"
            Me.AcceptButton = Begin_btn
            Begin_btn.Enabled = True
            Validate_btn.Enabled = False
            Selecttimer_gb.Enabled = True
            SelectCases_gb.Enabled = True
            SelectDigits_gb.Enabled = True
            SelectPreset_gb.Enabled = True
            Call TextClear()
        Catch ex As Exception
            MessageBox.Show("Either some fields are not filled or filled uncorrectly", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Presets only tick a digit, count and seconds option; those options' handlers then update the
    ''' countdown label and the answer boxes.
    ''' </summary>
    Private Sub Hard_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hard_rb.CheckedChanged
        digits4_rb.Checked = True
        case9_rb.Checked = True
        sec15_rb.Checked = True
    End Sub

    Private Sub Normal_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Normal_rb.CheckedChanged
        digits3_rb.Checked = True
        case6_rb.Checked = True
        sec15_rb.Checked = True
    End Sub

    Private Sub PieceOfCake_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PieceOfCake_rb.CheckedChanged
        digits3_rb.Checked = True
        case3_rb.Checked = True
        sec20_rb.Checked = True
    End Sub

    ''' <summary>
    ''' Stops both timers and returns to setup from any state, including after a timeout, where it
    ''' re-enables Begin, which timer_lbl_TextChanged had disabled.
    ''' </summary>
    Private Sub Reset_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset_btn.Click
        Begin_btn.Enabled = True
        Me.AcceptButton = Begin_btn
        Timer.Stop()
        Timer2.Stop()
        N = 0
        If Begin_btn.Text = "Stop" Then
            Begin_btn.Text = "Retry"
        End If
        ' Reopens the boxes for the selected count. Restoring the countdown label afterwards
        ' raises timer_lbl_TextChanged and disables Validate again.
        Call Nenable()
        If sec10_rb.Checked = True Then
            timer_lbl.Text = "10"
        ElseIf sec15_rb.Checked = True Then
            timer_lbl.Text = "15"
        ElseIf sec20_rb.Checked = True Then
            timer_lbl.Text = "20"
        ElseIf sec30_rb.Checked = True Then
            timer_lbl.Text = "30"
        End If
        Selecttimer_gb.Enabled = True
        SelectCases_gb.Enabled = True
        SelectDigits_gb.Enabled = True
        SelectPreset_gb.Enabled = True
        Call TextClear()
        Number_lbl.Visible = False
    End Sub

    Private Sub win()
        MessageBox.Show("Congratulations!!!" & vbCrLf & "You've completed this level" & vbCrLf & "You can move on to the next level or continue practicing on this one.", "Report", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub

    Private Sub loss()
        MessageBox.Show("There was an error in the textboxes you've filled!!!" & vbCrLf & "It's recommended to retry this exercice.", "Bad luck", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub

    ''' <summary>
    ''' Sets the delay to the selected seconds times 1000 divided by the count of numbers. For
    ''' example, 20 seconds with 9 numbers gives 20000 / 9 ≈ 2222.22 ms. If no count/seconds pair
    ''' matches, time keeps its previous value.
    ''' </summary>
    Private Sub TimeSet()
        If case3_rb.Checked = True And sec10_rb.Checked = True Then
            time = 3333.3333333333335
        ElseIf case3_rb.Checked = True And sec15_rb.Checked = True Then
            time = 5000
        ElseIf case3_rb.Checked = True And sec20_rb.Checked = True Then
            time = 6666.666666666667
        ElseIf case3_rb.Checked = True And sec30_rb.Checked = True Then
            time = 10000

        ElseIf case6_rb.Checked = True And sec10_rb.Checked = True Then
            time = 1666.6666666666667
        ElseIf case6_rb.Checked = True And sec15_rb.Checked = True Then
            time = 2500
        ElseIf case6_rb.Checked = True And sec20_rb.Checked = True Then
            time = 3333.3333333333335
        ElseIf case6_rb.Checked = True And sec30_rb.Checked = True Then
            time = 5000

        ElseIf case9_rb.Checked = True And sec10_rb.Checked = True Then
            time = 1111.111111111111
        ElseIf case9_rb.Checked = True And sec15_rb.Checked = True Then
            time = 1666.6666666666667
        ElseIf case9_rb.Checked = True And sec20_rb.Checked = True Then
            time = 2222.222222222222
        ElseIf case9_rb.Checked = True And sec30_rb.Checked = True Then
            time = 3333.3333333333335

        ElseIf case12_rb.Checked = True And sec10_rb.Checked = True Then
            time = 833.3333333333334
        ElseIf case12_rb.Checked = True And sec15_rb.Checked = True Then
            time = 1250
        ElseIf case12_rb.Checked = True And sec20_rb.Checked = True Then
            time = 1666.6666666666667
        ElseIf case12_rb.Checked = True And sec30_rb.Checked = True Then
            time = 2500
        End If
    End Sub

    ''' <summary>
    ''' Empties all twelve boxes, including those disabled for the current count.
    ''' </summary>
    Private Sub TextClear()
        N1_tb.Text = ""
        N2_tb.Text = ""
        N3_tb.Text = ""
        N4_tb.Text = ""
        N5_tb.Text = ""
        N6_tb.Text = ""
        N7_tb.Text = ""
        N8_tb.Text = ""
        N9_tb.Text = ""
        N10_tb.Text = ""
        N11_tb.Text = ""
        N12_tb.Text = ""
    End Sub

    ''' <summary>
    ''' Enables exactly the first 3, 6, 9 or 12 boxes for the selected count and disables the rest;
    ''' checked from largest to smallest count. If no count option is checked, no box changes.
    ''' </summary>
    Private Sub Nenable()
        If case12_rb.Checked = True Then
            N1_tb.Enabled = True
            N2_tb.Enabled = True
            N3_tb.Enabled = True
            N4_tb.Enabled = True
            N5_tb.Enabled = True
            N6_tb.Enabled = True
            N7_tb.Enabled = True
            N8_tb.Enabled = True
            N9_tb.Enabled = True
            N10_tb.Enabled = True
            N11_tb.Enabled = True
            N12_tb.Enabled = True
        ElseIf case9_rb.Checked = True Then
            N1_tb.Enabled = True
            N2_tb.Enabled = True
            N3_tb.Enabled = True
            N4_tb.Enabled = True
            N5_tb.Enabled = True
            N6_tb.Enabled = True
            N7_tb.Enabled = True
            N8_tb.Enabled = True
            N9_tb.Enabled = True
            N10_tb.Enabled = False
            N11_tb.Enabled = False
            N12_tb.Enabled = False
        ElseIf case6_rb.Checked = True Then
            N1_tb.Enabled = True
            N2_tb.Enabled = True
            N3_tb.Enabled = True
            N4_tb.Enabled = True
            N5_tb.Enabled = True
            N6_tb.Enabled = True
            N7_tb.Enabled = False
            N8_tb.Enabled = False
            N9_tb.Enabled = False
            N10_tb.Enabled = False
            N11_tb.Enabled = False
            N12_tb.Enabled = False
        ElseIf case3_rb.Checked = True Then
            N1_tb.Enabled = True
            N2_tb.Enabled = True
            N3_tb.Enabled = True
            N4_tb.Enabled = False
            N5_tb.Enabled = False
            N6_tb.Enabled = False
            N7_tb.Enabled = False
            N8_tb.Enabled = False
            N9_tb.Enabled = False
            N10_tb.Enabled = False
            N11_tb.Enabled = False
            N12_tb.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Number is how many boxes to turn off, counted back from N12_tb. Except for 12, the cases
    ''' leave N1_tb through N3_tb untouched. Values with no Case do nothing.
    ''' </summary>
    Private Sub Ndisable(ByVal Number As Integer)
        Select Case Number
            ' Used during the display phase to lock every box, the first three included.
            Case 12
                N1_tb.Enabled = False
                N2_tb.Enabled = False
                N3_tb.Enabled = False
                N4_tb.Enabled = False
                N5_tb.Enabled = False
                N6_tb.Enabled = False
                N7_tb.Enabled = False
                N8_tb.Enabled = False
                N9_tb.Enabled = False
                N10_tb.Enabled = False
                N11_tb.Enabled = False
                N12_tb.Enabled = False
            ' Note the order of the Cases does not matter: 6 turns on boxes 4–6 and off 7–12,
            ' giving six open boxes when the first three are already enabled.
            Case 6
                N4_tb.Enabled = True
                N5_tb.Enabled = True
                N6_tb.Enabled = True
                N7_tb.Enabled = False
                N8_tb.Enabled = False
                N9_tb.Enabled = False
                N10_tb.Enabled = False
                N11_tb.Enabled = False
                N12_tb.Enabled = False
            Case 9
                N4_tb.Enabled = False
                N5_tb.Enabled = False
                N6_tb.Enabled = False
                N7_tb.Enabled = False
                N8_tb.Enabled = False
                N9_tb.Enabled = False
                N10_tb.Enabled = False
                N11_tb.Enabled = False
                N12_tb.Enabled = False
            Case 3
                N4_tb.Enabled = True
                N5_tb.Enabled = True
                N6_tb.Enabled = True
                N7_tb.Enabled = True
                N8_tb.Enabled = True
                N9_tb.Enabled = True
                N10_tb.Enabled = False
                N11_tb.Enabled = False
                N12_tb.Enabled = False
            Case 0
                N4_tb.Enabled = True
                N5_tb.Enabled = True
                N6_tb.Enabled = True
                N7_tb.Enabled = True
                N8_tb.Enabled = True
                N9_tb.Enabled = True
                N10_tb.Enabled = True
                N11_tb.Enabled = True
                N12_tb.Enabled = True
        End Select
    End Sub


End Class
