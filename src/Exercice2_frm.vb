''' <summary>
''' Letters exercise form, between Exercice1_frm (numbers) and Exercice3_frm (colors). Timer ticks
''' once a second for the countdown, and Timer2 shows new letters every interval. Both have
''' SynchronizingObject set to the form, so their Elapsed handlers run on the UI thread.
''' </summary>
Public Class Exercice2_frm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' N counts the items drawn this round, and L holds the first twelve in draw order. time is
    ''' the gap between items in milliseconds, and LettersN is the count shown in LettersN_lbl.
    ''' </summary>
    Private N As Integer
    Private L(11) As String
    Private time As Double
    Private LettersN As Integer

#Region "ButtonsControl"
    Private Sub Cancel_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_btn.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The button caption holds the round's state: Begin, then Stop while letters flash, then
    ''' Retry. Begin and Retry start a round the same way; Stop ends it as Reset does.
    ''' </summary>
    Private Sub Begin_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Begin_btn.Click
        If Begin_btn.Text = "Stop" Then
            Call Reset_btn_Click(sender, e)
        Else
            N = 0
            LettersN = 1
            LettersN_lbl.Text = LettersN
            Begin_btn.Text = "Stop"
            Call GroupsEnable(False)
            Call TextClear()
            Call Ndisable()
            timer_lbl.Text = Seconds()
            ' The first letters are drawn here at once, and Timer2 draws the rest, one per interval.
            Call TimeSet()
            Letters_lbl.Visible = True
            Call Random()
            Timer2.Interval = time
            Timer2.Start()
            Timer.Start()
        End If
    End Sub

    Private Sub Reset_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset_btn.Click
        Begin_btn.Enabled = True
        Me.AcceptButton = Begin_btn
        Timer.Stop()
        Timer2.Stop()
        N = 0
        If Begin_btn.Text = "Stop" Then
            Begin_btn.Text = "Retry"
        End If
        Call Nenable()
        ' Restoring a nonzero count also disables Validate through timer_lbl_TextChanged.
        timer_lbl.Text = Seconds()
        Call GroupsEnable(True)
        Call TextClear()
        Letters_lbl.Visible = False
    End Sub
#End Region

#Region "Controls"
    Private Sub sec_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sec10_rb.CheckedChanged, sec15_rb.CheckedChanged, sec20_rb.CheckedChanged, sec30_rb.CheckedChanged
        ' Timer_Elapsed counts down from this text, so it sets the round length.
        If sender.Checked = True Then
            timer_lbl.Text = Seconds()
        End If
    End Sub

    Private Sub case_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles case3_rb.CheckedChanged, case6_rb.CheckedChanged, case9_rb.CheckedChanged, case12_rb.CheckedChanged
        Call Nenable()
    End Sub

    Private Function Seconds() As Integer
        If sec10_rb.Checked = True Then
            Return 10
        ElseIf sec15_rb.Checked = True Then
            Return 15
        ElseIf sec20_rb.Checked = True Then
            Return 20
        ElseIf sec30_rb.Checked = True Then
            Return 30
        End If
        Return 0
    End Function

    Private Function Cases() As Integer
        If case3_rb.Checked = True Then
            Return 3
        ElseIf case6_rb.Checked = True Then
            Return 6
        ElseIf case9_rb.Checked = True Then
            Return 9
        ElseIf case12_rb.Checked = True Then
            Return 12
        End If
        Return 0
    End Function

    Private Function LettersCount() As Integer
        If letters2_rb.Checked = True Then
            Return 2
        ElseIf letters3_rb.Checked = True Then
            Return 3
        ElseIf letters4_rb.Checked = True Then
            Return 4
        ElseIf letters5_rb.Checked = True Then
            Return 5
        End If
        Return 0
    End Function

    Private Sub GroupsEnable(ByVal Enabled As Boolean)
        Selecttimer_gb.Enabled = Enabled
        SelectCases_gb.Enabled = Enabled
        SelectLetters_gb.Enabled = Enabled
        SelectPreset_gb.Enabled = Enabled
    End Sub
#End Region

#Region "Timers"
    Private Sub Timer_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer.Elapsed
        ' Writing the countdown raises timer_lbl_TextChanged before the check below runs.
        timer_lbl.Text = timer_lbl.Text - 1
        If timer_lbl.Text = 0 Then
            Timer.Stop()
            Timer2.Stop()
            Letters_lbl.Visible = False
            LettersN_lbl.Text = 0
            MessageBox.Show("Please fill the textboxes with the correct letters.", "Time Has Finished!", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            ' Enter now validates the answers, and focus moves to the first box.
            Me.AcceptButton = Validate_btn
            Me.ActiveControl = N1_tb
        End If
    End Sub

    Private Sub timer_lbl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_lbl.TextChanged
        If timer_lbl.Text = 0 Then
            Validate_btn.Enabled = True
            Begin_btn.Enabled = False
            Call Nenable()
        Else
            Validate_btn.Enabled = False
        End If
    End Sub

    Private Sub Timer2_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer2.Elapsed
        LettersN = LettersN + 1
        LettersN_lbl.Text = LettersN
        Call Random()
    End Sub

    ''' <summary>
    ''' time is the round length divided by the case count, in milliseconds.
    ''' </summary>
    Private Sub TimeSet()
        time = Seconds() * 1000 / Cases()
    End Sub
#End Region

#Region "Randomized letters"
    ''' <summary>
    ''' Shows as many random capital letters as the checked letter count. Only the first twelve
    ''' draws are stored; later draws are shown but kept nowhere.
    ''' </summary>
    Private Sub Random()
        Dim newrandom As New System.Random()
        Dim Letters As String = ""

        Do While Letters.Length < LettersCount()
            ' Next excludes its upper bound, so this gives A to Z.
            Letters = Letters & ChrW(newrandom.Next(AscW("A"), AscW("Z") + 1))
        Loop
        Letters_lbl.Text = Letters

        N += 1
        If N <= 12 Then
            L(N - 1) = Letters
        End If
    End Sub
#End Region

#Region "Validate Inputs & Report"
    ''' <summary>
    ''' Compares the boxes in play, in order, with the letters shown. A box left empty does not
    ''' match.
    ''' </summary>
    Private Sub Validate_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Validate_btn.Click
        Dim Right As Boolean = True
        Dim i As Integer

        For i = 0 To Cases() - 1
            If L(i) <> Boxes()(i).Text Then
                Right = False
            End If
        Next
        If Right Then
            Call win()
        Else
            Call loss()
        End If
        Begin_btn.Text = "Retry"
        Me.AcceptButton = Begin_btn
        Begin_btn.Enabled = True
        Validate_btn.Enabled = False
        Call GroupsEnable(True)
        Call TextClear()
    End Sub

    Private Sub win()
        MessageBox.Show("Congratulations!!!" & vbCrLf & "You've completed this level" & vbCrLf & "You can move on to the next level or continue practicing on this one.", "Report", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub

    Private Sub loss()
        MessageBox.Show("There was an error in the textboxes you've filled!!!" & vbCrLf & "It's recommended to retry this exercice.", "Bad luck", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub
#End Region

#Region "Presets"
    ''' <summary>
    ''' Hard preset: 4 letters, 9 cases, 15 s.
    ''' </summary>
    Private Sub Hard_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hard_rb.CheckedChanged
        letters4_rb.Checked = True
        case9_rb.Checked = True
        sec15_rb.Checked = True
    End Sub

    Private Sub Normal_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Normal_rb.CheckedChanged
        letters3_rb.Checked = True
        case6_rb.Checked = True
        sec15_rb.Checked = True
    End Sub

    Private Sub PieceOfCake_rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PieceOfCake_rb.CheckedChanged
        letters3_rb.Checked = True
        case3_rb.Checked = True
        sec20_rb.Checked = True
    End Sub
#End Region

#Region "Answer boxes"
    Private Function Boxes() As TextBox()
        Return New TextBox() {N1_tb, N2_tb, N3_tb, N4_tb, N5_tb, N6_tb, N7_tb, N8_tb, N9_tb, N10_tb, N11_tb, N12_tb}
    End Function

    Private Sub TextClear()
        Dim Box As TextBox
        For Each Box In Boxes()
            Box.Text = ""
        Next
    End Sub

    ''' <summary>
    ''' Enables the first 3, 6, 9 or 12 boxes to match the checked case count and disables the rest.
    ''' </summary>
    Private Sub Nenable()
        Dim i As Integer
        For i = 0 To 11
            Boxes()(i).Enabled = i < Cases()
        Next
    End Sub

    ''' <summary>
    ''' Disables all twelve boxes while the letters are shown.
    ''' </summary>
    Private Sub Ndisable()
        Dim Box As TextBox
        For Each Box In Boxes()
            Box.Enabled = False
        Next
    End Sub
#End Region

End Class
