''' <summary>
''' Runs a color-memory exercise. After Begin, a label shows randomly chosen colors, each in its own
''' ForeColor, at a fixed pace while a seconds countdown runs. When the countdown reaches zero, the
''' player picks each shown color in up to twelve answer combo boxes and validates. Each shown color
''' is stored as its number, 1 to 5, in C1 to C12 by draw position N, and validation compares those
''' numbers with each combo's SelectedIndex + 1. Radio buttons choose how many colors are in play,
''' how many answers are asked and the total seconds; presets only check those radio buttons, so
''' their own handlers update the form. The Begin button's caption doubles as the round state,
''' moving between Begin, Stop and Retry.
''' </summary>
Public Class Exercice3_frm

    ''' <summary>
    ''' Color numbers of the 1st to 12th shown colors. Random writes them as the strings "1" to "5",
    ''' because ColorNumber's result is converted on assignment, and Validate_btn_Click reads them
    ''' back.
    ''' </summary>
    Dim C1 As String
    Dim C2 As String
    Dim C3 As String
    Dim C4 As String
    Dim C5 As String
    Dim C6 As String
    Dim C7 As String
    Dim C8 As String
    Dim C9 As String
    Dim C10 As String
    Dim C11 As String
    Dim C12 As String
    ''' <summary>
    ''' Milliseconds between two shown colors, set by TimeSet and copied into Timer2.Interval.
    ''' </summary>
    Dim time As Double
    ''' <summary>
    ''' Name of the color most recently drawn by Random.
    ''' </summary>
    Dim C As String
    ''' <summary>
    ''' Number of colors drawn in the current round; it picks which of C1 to C12 receives the next
    ''' color.
    ''' </summary>
    Dim N As Integer

    ''' <summary>
    ''' Running count of colors displayed so far in the round, mirrored in ColorN_lbl.
    ''' </summary>
    Dim ColorN As Integer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "ButtonsControl"
    Private Sub Cancel_btn_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Cancel_btn.Click
        Me.Close()
    End Sub
#End Region

#Region "Controls"
    ''' <summary>
    ''' The seconds radio buttons only preview the countdown start in timer_lbl; Stop, Retry and
    ''' Reset reapply the same values.
    ''' </summary>
    Private Sub sec10_rb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sec10_rb.CheckedChanged
        If sec10_rb.Checked = True Then
            timer_lbl.Text = "10"
        End If
    End Sub
    Private Sub sec15_rb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sec15_rb.CheckedChanged
        If sec15_rb.Checked = True Then
            timer_lbl.Text = "15"
        End If
    End Sub
    Private Sub sec20_rb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sec20_rb.CheckedChanged
        If sec20_rb.Checked = True Then
            timer_lbl.Text = "20"
        End If
    End Sub
    Private Sub sec30_rb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sec30_rb.CheckedChanged
        If sec30_rb.Checked = True Then
            timer_lbl.Text = "30"
        End If
    End Sub
    ''' <summary>
    ''' The argument is how many answer boxes Ndisable turns off, counted back from N12: 3 answers
    ''' disable 9 boxes, 6 disable 6, 9 disable 3 and 12 disable none.
    ''' </summary>
    Private Sub case3_rb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles case3_rb.CheckedChanged
        Ndisable(9)
    End Sub
    Private Sub case6_rb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles case6_rb.CheckedChanged
        Ndisable(6)
    End Sub
    Private Sub case9_rb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles case9_rb.CheckedChanged
        Ndisable(3)
    End Sub
    Private Sub case12_rb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles case12_rb.CheckedChanged
        Ndisable(0)
    End Sub
    ''' <summary>
    ''' The caption is the round state. Begin and Retry start a round and switch the caption to
    ''' Stop; Stop ends the round early and switches it to Retry. Validate and Reset also leave it
    ''' at Retry.
    ''' </summary>
    Private Sub Begin_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Begin_btn.Click

        If Begin_btn.Text = "Begin" Then 'Start
            N = 0
            ' ColorN is not reset here, so it counts on from its current value, which is 0 at
            ' startup and after Stop.
            ColorN += 1
            ColorN_lbl.Text = ColorN

            ' TimeSet must run before Interval is assigned. Otherwise Timer2 keeps the previous
            ' round's pace, or 0 on the first run, which System.Timers.Timer rejects.
            TimeSet()
            Color_lbl.Visible = True
            ' The first color appears at once; Timer2 then draws each following color after every
            ' interval.
            Random()
            Timer2.Interval = time
            Timer2.Start()
            Selecttimer_gb.Enabled = False
            SelectCases_gb.Enabled = False
            SelectColors_gb.Enabled = False
            SelectPreset_gb.Enabled = False
            TextClear()
            ' All answer boxes stay locked while colors are shown; timer_lbl_TextChanged reopens
            ' the ones in play when the countdown reaches 0.
            Ndisable(12)
            Timer.Start()
            Begin_btn.Text = "Stop"

        ElseIf Begin_btn.Text = "Stop" Then 'Stop
            ' Stopping resets the countdown label to the selected seconds, and through
            ' timer_lbl_TextChanged that nonzero value keeps Validate disabled.
            ColorN = 0
            Timer.Stop()
            Timer2.Stop()
            Color_lbl.Visible = False
            Begin_btn.Text = "Retry"
            Selecttimer_gb.Enabled = True
            SelectCases_gb.Enabled = True
            SelectColors_gb.Enabled = True
            SelectPreset_gb.Enabled = True
            TextClear()
            If sec10_rb.Checked = True Then
                timer_lbl.Text = "10"
            ElseIf sec15_rb.Checked = True Then
                timer_lbl.Text = "15"
            ElseIf sec20_rb.Checked = True Then
                timer_lbl.Text = "20"
            ElseIf sec30_rb.Checked = True Then
                timer_lbl.Text = "30"
            End If
            Nenable()
        ElseIf Begin_btn.Text = "Retry" Then 'Retry
            ' Works like Begin, but forces ColorN to start at 1 and restores the countdown label,
            ' which a finished round left at 0.
            N = 0
            ColorN = 0
            ColorN += 1
            ColorN_lbl.Text = ColorN
            Begin_btn.Text = "Stop"

            Selecttimer_gb.Enabled = False
            SelectCases_gb.Enabled = False
            SelectColors_gb.Enabled = False
            SelectPreset_gb.Enabled = False
            TextClear()
            Ndisable(12)
            ' The integers are converted to strings on assignment, and a nonzero value disables
            ' Validate through timer_lbl_TextChanged.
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
            Color_lbl.Visible = True
            Random()
            TimeSet()
            Timer2.Interval = time
            Timer2.Start()

        End If
    End Sub
#End Region

#Region "Timers"

    Private Sub Timer_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer.Elapsed
        ' The label text is converted to a number, decremented and converted back, so "15" becomes
        ' "14" on each tick.
        timer_lbl.Text = timer_lbl.Text - 1
        ' The assignment above has already raised timer_lbl_TextChanged, so Validate and the
        ' answer boxes are enabled before this branch runs. This branch only stops both timers,
        ' hides the color and moves Enter and focus to the answers.
        If timer_lbl.Text = 0 Then
            Timer2.Stop()
            Timer.Stop()
            Color_lbl.Visible = False
            ColorN_lbl.Text = 0
            MessageBox.Show("Please fill the textboxes with the correct colors.", "Time Has Finished!", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Me.AcceptButton = Validate_btn
            Me.ActiveControl = N1_cb
        End If
    End Sub

    ''' <summary>
    ''' Watches the countdown: at 0 it opens the answer phase, and any other value keeps Validate
    ''' off. Begin stays disabled until Validate or Reset enables it again.
    ''' </summary>
    Private Sub timer_lbl_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles timer_lbl.TextChanged
        If timer_lbl.Text = 0 Then
            Validate_btn.Enabled = True
            Begin_btn.Enabled = False
            Nenable()

        Else
            Validate_btn.Enabled = False
        End If
    End Sub
#End Region

#Region "Randomized color"

    ''' <summary>
    ''' Draws one of the first k colors in GetColor's order, where k is the chosen color count. It
    ''' paints Color_lbl with that color and records the color's number in the next C slot.
    ''' </summary>
    Private Sub Random()

        Dim newrandom As New System.Random()
        If Colors2_rb.Checked = True Then
            ' Next excludes its upper bound, so with two colors only 1 or 2 (Red or Blue) can come
            ' out, and with five colors 1 to 5.
            C = GetColor(newrandom.Next(1, 3))

        ElseIf Colors3_rb.Checked = True Then
            C = GetColor(newrandom.Next(1, 4))

        ElseIf Colors4_rb.Checked = True Then
            C = GetColor(newrandom.Next(1, 5))

        ElseIf Colors5_rb.Checked = True Then
            C = GetColor(newrandom.Next(1, 6))

        End If
        Select Case C
            Case "Red"
                Color_lbl.ForeColor = Color.Red
            Case "Blue"
                Color_lbl.ForeColor = Color.Blue
            Case "Yellow"
                Color_lbl.ForeColor = Color.Yellow
            Case "White"
                Color_lbl.ForeColor = Color.White
            Case "Green"
                Color_lbl.ForeColor = Color.Green
        End Select
        ' Draws beyond the twelfth match no branch below and leave C1 to C12 unchanged.
        N += 1

        If N = 1 Then
            C1 = ColorNumber(C)

        ElseIf N = 2 Then
            C2 = ColorNumber(C)
        ElseIf N = 3 Then
            C3 = ColorNumber(C)
        ElseIf N = 4 Then
            C4 = ColorNumber(C)
        ElseIf N = 5 Then
            C5 = ColorNumber(C)
        ElseIf N = 6 Then
            C6 = ColorNumber(C)
        ElseIf N = 7 Then
            C7 = ColorNumber(C)
        ElseIf N = 8 Then
            C8 = ColorNumber(C)
        ElseIf N = 9 Then
            C9 = ColorNumber(C)
        ElseIf N = 10 Then
            C10 = ColorNumber(C)
        ElseIf N = 11 Then
            C11 = ColorNumber(C)
        ElseIf N = 12 Then
            C12 = ColorNumber(C)

        End If

    End Sub
    ''' <summary>
    ''' Maps 1 to 5 onto Red, Blue, Yellow, White and Green in that order; any other number returns
    ''' Nothing.
    ''' </summary>
    Function GetColor(ByVal Number As Integer) As String
        Select Case Number
            Case 1
                Return "Red"
            Case 2
                Return "Blue"
            Case 3
                Return "Yellow"
            Case 4
                Return "White"
            Case 5
                Return "Green"

        End Select

    End Function
    ''' <summary>
    ''' Fires once per interval while a round runs, raising the shown count and drawing the next
    ''' color.
    ''' </summary>
    Private Sub Timer2_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer2.Elapsed
        ColorN += 1
        ColorN_lbl.Text = ColorN
        Random()

    End Sub
#End Region

#Region "Validate Inputs & Report"

    ''' <summary>
    ''' Compares the first 3, 6, 9 or 12 stored color numbers with the answers. Each answer is
    ''' SelectedIndex + 1, so combo items must follow GetColor's order (index 0 = Red = 1), and an
    ''' empty box gives 0. Each C value is a string that is converted to a number for the
    ''' comparison; for example, C2 = "3" matches N2_cb at index 2.
    ''' </summary>
    Private Sub Validate_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Validate_btn.Click

        Try
            If case3_rb.Checked = True Then
                ' And, unlike AndAlso, evaluates every comparison even after one has failed.
                If C1 = N1_cb.SelectedIndex + 1 And C2 = N2_cb.SelectedIndex + 1 And C3 = N3_cb.SelectedIndex + 1 Then
                    win()
                Else
                    loss()
                End If
            ElseIf case6_rb.Checked = True Then
                If C1 = N1_cb.SelectedIndex + 1 And C2 = N2_cb.SelectedIndex + 1 And C3 = N3_cb.SelectedIndex + 1 And C4 = N4_cb.SelectedIndex + 1 And C5 = N5_cb.SelectedIndex + 1 And C6 = N6_cb.SelectedIndex + 1 Then
                    win()
                Else
                    loss()

                End If
            ElseIf case9_rb.Checked = True Then
                If C1 = N1_cb.SelectedIndex + 1 And C2 = N2_cb.SelectedIndex + 1 And C3 = N3_cb.SelectedIndex + 1 And C4 = N4_cb.SelectedIndex + 1 And C5 = N5_cb.SelectedIndex + 1 And C6 = N6_cb.SelectedIndex + 1 And C7 = N7_cb.SelectedIndex + 1 And C8 = N8_cb.SelectedIndex + 1 And C9 = N9_cb.SelectedIndex + 1 Then
                    win()
                Else
                    loss()

                End If
            ElseIf case12_rb.Checked = True Then
                If C1 = N1_cb.SelectedIndex + 1 And C2 = N2_cb.SelectedIndex + 1 And C3 = N3_cb.SelectedIndex + 1 And C4 = N4_cb.SelectedIndex + 1 And C5 = N5_cb.SelectedIndex + 1 And C6 = N6_cb.SelectedIndex + 1 And C7 = N7_cb.SelectedIndex + 1 And C8 = N8_cb.SelectedIndex + 1 And C9 = N9_cb.SelectedIndex + 1 And C10 = N10_cb.SelectedIndex + 1 And C11 = N11_cb.SelectedIndex + 1 And C12 = N12_cb.SelectedIndex + 1 Then
                    win()
                Else
                    loss()

                End If
            End If

            ' Reached only when no comparison threw. The round is over, and the form returns to
            ' setup with Retry as the next action and Enter bound to Begin.
            Begin_btn.Text = "Retry"
            Begin_btn.Enabled = True
            Me.AcceptButton = Begin_btn
            Validate_btn.Enabled = False
            Selecttimer_gb.Enabled = True
            SelectCases_gb.Enabled = True
            SelectColors_gb.Enabled = True
            SelectPreset_gb.Enabled = True
            TextClear()

        Catch ex As Exception
            ' After an exception the form stays in its answer state, so the player can correct the
            ' boxes and validate again.
            MessageBox.Show("Either some fields are not filled or filled uncorrectly", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
#End Region

#Region "Presets"
    ''' <summary>
    ''' Checking a preset checks the matching radio buttons, whose own handlers then set timer_lbl
    ''' and the answer boxes. This preset uses 4 colors, 9 answers and 15 seconds.
    ''' </summary>
    Private Sub Hard_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hard_rb.CheckedChanged
        Colors4_rb.Checked = True
        case9_rb.Checked = True
        sec15_rb.Checked = True
    End Sub

    Private Sub Normal_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Normal_rb.CheckedChanged
        Colors3_rb.Checked = True
        case6_rb.Checked = True
        sec15_rb.Checked = True
    End Sub

    Private Sub PieceOfCake_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PieceOfCake_rb.CheckedChanged
        Colors3_rb.Checked = True
        case3_rb.Checked = True
        sec20_rb.Checked = True
    End Sub
#End Region

#Region "Reset"
    ''' <summary>
    ''' Abandons the round in any state: stops both timers and restarts the draw count. It also
    ''' renames Stop to Retry, reopens the answer boxes for the chosen count, restores the countdown
    ''' label and setup groups, and binds Enter to Begin.
    ''' </summary>
    Private Sub Reset_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset_btn.Click
        Begin_btn.Enabled = True
        Timer.Stop()
        Timer2.Stop()
        N = 0
        If Begin_btn.Text = "Stop" Then
            Begin_btn.Text = "Retry"
        End If
        Nenable()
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
        Me.AcceptButton = Begin_btn
        SelectColors_gb.Enabled = True
        SelectPreset_gb.Enabled = True
        TextClear()
        Color_lbl.Visible = False

    End Sub
#End Region

#Region "Event Methods"
    ''' <summary>
    ''' Only reports the result; the caller sets the form state after validation.
    ''' </summary>
    Private Sub win()
        MessageBox.Show("Congratulations!!!" & vbCrLf & "You've completed this level" & vbCrLf & "You can move on to the next level or continue practicing on this one.", "Report", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub
    Private Sub loss()
        MessageBox.Show("There was an error in the textboxes you've filled!!!" & vbCrLf & "It's recommended to retry this exercice.", "Bad luck", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub
#End Region

#Region "Time Set"

    ''' <summary>
    ''' Spreads the total seconds evenly over the answer count, in milliseconds. For example, 10 s
    ''' over 3 answers gives 10000 / 3 ≈ 3333.33 ms, and 15 s over 12 answers gives 1250 ms. If no
    ''' case and seconds pair is checked, time keeps its previous value.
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
#End Region

#Region "ClearingTextBoxes"
    ''' <summary>
    ''' Blanks all twelve answer boxes before and after each round, so answers from the last attempt
    ''' are not validated again.
    ''' </summary>
    Private Sub TextClear()
        N1_cb.Text = ""
        N2_cb.Text = ""
        N3_cb.Text = ""
        N4_cb.Text = ""
        N5_cb.Text = ""
        N6_cb.Text = ""
        N7_cb.Text = ""
        N8_cb.Text = ""
        N9_cb.Text = ""
        N10_cb.Text = ""
        N11_cb.Text = ""
        N12_cb.Text = ""
        ' Clearing the text leaves the last answer selected, so the selection is cleared too.
        N1_cb.SelectedIndex = -1
        N2_cb.SelectedIndex = -1
        N3_cb.SelectedIndex = -1
        N4_cb.SelectedIndex = -1
        N5_cb.SelectedIndex = -1
        N6_cb.SelectedIndex = -1
        N7_cb.SelectedIndex = -1
        N8_cb.SelectedIndex = -1
        N9_cb.SelectedIndex = -1
        N10_cb.SelectedIndex = -1
        N11_cb.SelectedIndex = -1
        N12_cb.SelectedIndex = -1
    End Sub
#End Region

#Region "EnableAllN's"
    ''' <summary>
    ''' Enables the answer boxes in play for the checked case count and disables the rest; unlike
    ''' Ndisable, it also sets N1 to N3.
    ''' </summary>
    Private Sub Nenable()

        If case12_rb.Checked = True Then
            N1_cb.Enabled = True
            N2_cb.Enabled = True
            N3_cb.Enabled = True
            N4_cb.Enabled = True
            N5_cb.Enabled = True
            N6_cb.Enabled = True
            N7_cb.Enabled = True
            N8_cb.Enabled = True
            N9_cb.Enabled = True
            N10_cb.Enabled = True
            N11_cb.Enabled = True
            N12_cb.Enabled = True
        ElseIf case9_rb.Checked = True Then
            N1_cb.Enabled = True
            N2_cb.Enabled = True
            N3_cb.Enabled = True
            N4_cb.Enabled = True
            N5_cb.Enabled = True
            N6_cb.Enabled = True
            N7_cb.Enabled = True
            N8_cb.Enabled = True
            N9_cb.Enabled = True
            N10_cb.Enabled = False
            N11_cb.Enabled = False
            N12_cb.Enabled = False
        ElseIf case6_rb.Checked = True Then
            N1_cb.Enabled = True
            N2_cb.Enabled = True
            N3_cb.Enabled = True
            N4_cb.Enabled = True
            N5_cb.Enabled = True
            N6_cb.Enabled = True
            N7_cb.Enabled = False
            N8_cb.Enabled = False
            N9_cb.Enabled = False
            N10_cb.Enabled = False
            N11_cb.Enabled = False
            N12_cb.Enabled = False
        ElseIf case3_rb.Checked = True Then
            N1_cb.Enabled = True
            N2_cb.Enabled = True
            N3_cb.Enabled = True
            N4_cb.Enabled = False
            N5_cb.Enabled = False
            N6_cb.Enabled = False
            N7_cb.Enabled = False
            N8_cb.Enabled = False
            N9_cb.Enabled = False
            N10_cb.Enabled = False
            N11_cb.Enabled = False
            N12_cb.Enabled = False


        End If
    End Sub

#End Region

#Region "DisableCertainN's"
    ''' <summary>
    ''' Turns off the given number of answer boxes counted back from N12 and enables the others from
    ''' N4 up. Only 12 touches N1 to N3, disabling all of them, and values other than 0, 3, 6, 9 and
    ''' 12 change nothing.
    ''' </summary>
    Private Sub Ndisable(ByVal Number As Integer)
        Select Case Number
            Case 12
                N1_cb.Enabled = False
                N2_cb.Enabled = False
                N3_cb.Enabled = False
                N4_cb.Enabled = False
                N5_cb.Enabled = False
                N6_cb.Enabled = False
                N7_cb.Enabled = False
                N8_cb.Enabled = False
                N9_cb.Enabled = False
                N10_cb.Enabled = False
                N11_cb.Enabled = False
                N12_cb.Enabled = False
            Case 6
                N4_cb.Enabled = True
                N5_cb.Enabled = True
                N6_cb.Enabled = True
                N7_cb.Enabled = False
                N8_cb.Enabled = False
                N9_cb.Enabled = False
                N10_cb.Enabled = False
                N11_cb.Enabled = False
                N12_cb.Enabled = False
            Case 9
                N4_cb.Enabled = False
                N5_cb.Enabled = False
                N6_cb.Enabled = False
                N7_cb.Enabled = False
                N8_cb.Enabled = False
                N9_cb.Enabled = False
                N10_cb.Enabled = False
                N11_cb.Enabled = False
                N12_cb.Enabled = False
            Case 3
                N4_cb.Enabled = True
                N5_cb.Enabled = True
                N6_cb.Enabled = True
                N7_cb.Enabled = True
                N8_cb.Enabled = True
                N9_cb.Enabled = True
                N10_cb.Enabled = False
                N11_cb.Enabled = False
                N12_cb.Enabled = False
            Case 0
                N4_cb.Enabled = True
                N5_cb.Enabled = True
                N6_cb.Enabled = True
                N7_cb.Enabled = True
                N8_cb.Enabled = True
                N9_cb.Enabled = True
                N10_cb.Enabled = True
                N11_cb.Enabled = True
                N12_cb.Enabled = True
        End Select

    End Sub

#End Region

#Region "Color numbers"
    ''' <summary>
    ''' Inverse of GetColor: returns the color's number, 1 to 5, or Nothing for any other name. With
    ''' no As clause the result is an Object, which becomes a string when stored in C1 to C12.
    ''' </summary>
    Public Function ColorNumber(ByVal Color As String)
        Select Case Color
            Case "Blue"
                Return 2
            Case "Red"
                Return 1
            Case "Yellow"
                Return 3
            Case "Green"
                Return 5
            Case "White"
                Return 4
        End Select
    End Function

#End Region


End Class
