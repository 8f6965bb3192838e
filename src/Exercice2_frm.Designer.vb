Partial Class Exercice2_frm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LettersN_lbl As System.Windows.Forms.Label
    Friend WithEvents Counter_lbl As System.Windows.Forms.Label
    Friend WithEvents N1_tb As System.Windows.Forms.TextBox
    Friend WithEvents Reset_btn As System.Windows.Forms.Button
    Friend WithEvents Timer As System.Timers.Timer
    Friend WithEvents N2_tb As System.Windows.Forms.TextBox
    Friend WithEvents N3_tb As System.Windows.Forms.TextBox
    Friend WithEvents Hard_rb As System.Windows.Forms.RadioButton
    Friend WithEvents N4_tb As System.Windows.Forms.TextBox
    Friend WithEvents N5_tb As System.Windows.Forms.TextBox
    Friend WithEvents N6_tb As System.Windows.Forms.TextBox
    Friend WithEvents N7_tb As System.Windows.Forms.TextBox
    Friend WithEvents Normal_rb As System.Windows.Forms.RadioButton
    Friend WithEvents N8_tb As System.Windows.Forms.TextBox
    Friend WithEvents N9_tb As System.Windows.Forms.TextBox
    Friend WithEvents N10_tb As System.Windows.Forms.TextBox
    Friend WithEvents PieceOfCake_rb As System.Windows.Forms.RadioButton
    Friend WithEvents N11_tb As System.Windows.Forms.TextBox
    Friend WithEvents N12_tb As System.Windows.Forms.TextBox
    Friend WithEvents Selecttimer_gb As System.Windows.Forms.GroupBox
    Friend WithEvents SelectPreset_gb As System.Windows.Forms.GroupBox
    Friend WithEvents sec10_rb As System.Windows.Forms.RadioButton
    Friend WithEvents sec15_rb As System.Windows.Forms.RadioButton
    Friend WithEvents sec20_rb As System.Windows.Forms.RadioButton
    Friend WithEvents sec30_rb As System.Windows.Forms.RadioButton
    Friend WithEvents Letters_lbl As System.Windows.Forms.Label
    Friend WithEvents timer_lbl As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Timers.Timer
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents Validate_btn As System.Windows.Forms.Button
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents letters2_rb As System.Windows.Forms.RadioButton
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents Info_lbl As System.Windows.Forms.Label
    Friend WithEvents letters3_rb As System.Windows.Forms.RadioButton
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents SelectCases_gb As System.Windows.Forms.GroupBox
    Friend WithEvents case12_rb As System.Windows.Forms.RadioButton
    Friend WithEvents letters4_rb As System.Windows.Forms.RadioButton
    Friend WithEvents case9_rb As System.Windows.Forms.RadioButton
    Friend WithEvents case6_rb As System.Windows.Forms.RadioButton
    Friend WithEvents case3_rb As System.Windows.Forms.RadioButton
    Friend WithEvents Cancel_btn As System.Windows.Forms.Button
    Friend WithEvents letters5_rb As System.Windows.Forms.RadioButton
    Friend WithEvents Begin_btn As System.Windows.Forms.Button
    Friend WithEvents SelectLetters_gb As System.Windows.Forms.GroupBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Exercice2_frm))
        Me.Timer = New System.Timers.Timer()
        Me.Info_lbl = New System.Windows.Forms.Label()
        Me.timer_lbl = New System.Windows.Forms.Label()
        Me.Cancel_btn = New System.Windows.Forms.Button()
        Me.Begin_btn = New System.Windows.Forms.Button()
        Me.N1_tb = New System.Windows.Forms.TextBox()
        Me.N2_tb = New System.Windows.Forms.TextBox()
        Me.N3_tb = New System.Windows.Forms.TextBox()
        Me.N4_tb = New System.Windows.Forms.TextBox()
        Me.N5_tb = New System.Windows.Forms.TextBox()
        Me.N6_tb = New System.Windows.Forms.TextBox()
        Me.N7_tb = New System.Windows.Forms.TextBox()
        Me.N8_tb = New System.Windows.Forms.TextBox()
        Me.N9_tb = New System.Windows.Forms.TextBox()
        Me.N10_tb = New System.Windows.Forms.TextBox()
        Me.N11_tb = New System.Windows.Forms.TextBox()
        Me.N12_tb = New System.Windows.Forms.TextBox()
        Me.Selecttimer_gb = New System.Windows.Forms.GroupBox()
        Me.sec20_rb = New System.Windows.Forms.RadioButton()
        Me.sec15_rb = New System.Windows.Forms.RadioButton()
        Me.sec10_rb = New System.Windows.Forms.RadioButton()
        Me.sec30_rb = New System.Windows.Forms.RadioButton()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lbl12 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.Letters_lbl = New System.Windows.Forms.Label()
        Me.SelectCases_gb = New System.Windows.Forms.GroupBox()
        Me.case12_rb = New System.Windows.Forms.RadioButton()
        Me.case9_rb = New System.Windows.Forms.RadioButton()
        Me.case6_rb = New System.Windows.Forms.RadioButton()
        Me.case3_rb = New System.Windows.Forms.RadioButton()
        Me.SelectLetters_gb = New System.Windows.Forms.GroupBox()
        Me.letters5_rb = New System.Windows.Forms.RadioButton()
        Me.letters4_rb = New System.Windows.Forms.RadioButton()
        Me.letters3_rb = New System.Windows.Forms.RadioButton()
        Me.letters2_rb = New System.Windows.Forms.RadioButton()
        Me.Validate_btn = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Timers.Timer()
        Me.SelectPreset_gb = New System.Windows.Forms.GroupBox()
        Me.Hard_rb = New System.Windows.Forms.RadioButton()
        Me.Normal_rb = New System.Windows.Forms.RadioButton()
        Me.PieceOfCake_rb = New System.Windows.Forms.RadioButton()
        Me.Reset_btn = New System.Windows.Forms.Button()
        Me.Counter_lbl = New System.Windows.Forms.Label()
        Me.LettersN_lbl = New System.Windows.Forms.Label()
        CType(Me.Timer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Selecttimer_gb.SuspendLayout()
        Me.SelectCases_gb.SuspendLayout()
        Me.SelectLetters_gb.SuspendLayout()
        CType(Me.Timer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelectPreset_gb.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer
        '
        Me.Timer.Interval = 1000
        Me.Timer.SynchronizingObject = Me
        '
        'Info_lbl
        '
        Me.Info_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Info_lbl.Location = New System.Drawing.Point(8, 8)
        Me.Info_lbl.Name = "Info_lbl"
        Me.Info_lbl.Size = New System.Drawing.Size(360, 152)
        Me.Info_lbl.TabIndex = 0
        Me.Info_lbl.Tag = "Info Label"
        Me.Info_lbl.Text = "This exercice measures the capacity of your memory by showing you at a certain time interval random letters, then when the time set elapses, you must reenter the letters showed in the same order in the correct textboxes.                                                         Click begin when you're ready."
        '
        'timer_lbl
        '
        Me.timer_lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.timer_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 46.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timer_lbl.ForeColor = System.Drawing.Color.Red
        Me.timer_lbl.Location = New System.Drawing.Point(626, 16)
        Me.timer_lbl.Name = "timer_lbl"
        Me.timer_lbl.Size = New System.Drawing.Size(96, 80)
        Me.timer_lbl.TabIndex = 1
        Me.timer_lbl.Tag = "Time Left"
        Me.timer_lbl.Text = "15"
        Me.timer_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cancel_btn
        '
        Me.Cancel_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_btn.Location = New System.Drawing.Point(658, 354)
        Me.Cancel_btn.Name = "Cancel_btn"
        Me.Cancel_btn.Size = New System.Drawing.Size(72, 24)
        Me.Cancel_btn.TabIndex = 19
        Me.Cancel_btn.Text = "Cancel"
        '
        'Begin_btn
        '
        Me.Begin_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Begin_btn.Location = New System.Drawing.Point(570, 354)
        Me.Begin_btn.Name = "Begin_btn"
        Me.Begin_btn.Size = New System.Drawing.Size(72, 24)
        Me.Begin_btn.TabIndex = 18
        Me.Begin_btn.Text = "Begin"
        '
        'N1_tb
        '
        Me.N1_tb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.N1_tb.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.N1_tb.Location = New System.Drawing.Point(40, 176)
        Me.N1_tb.Name = "N1_tb"
        Me.N1_tb.Size = New System.Drawing.Size(72, 20)
        Me.N1_tb.TabIndex = 0
        Me.N1_tb.Tag = "Textbox 1"
        Me.N1_tb.Text = ""
        Me.N1_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N2_tb
        '
        Me.N2_tb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.N2_tb.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.N2_tb.Location = New System.Drawing.Point(152, 176)
        Me.N2_tb.Name = "N2_tb"
        Me.N2_tb.Size = New System.Drawing.Size(72, 20)
        Me.N2_tb.TabIndex = 1
        Me.N2_tb.Tag = "textbox 2"
        Me.N2_tb.Text = ""
        Me.N2_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N3_tb
        '
        Me.N3_tb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.N3_tb.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.N3_tb.Location = New System.Drawing.Point(264, 176)
        Me.N3_tb.Name = "N3_tb"
        Me.N3_tb.Size = New System.Drawing.Size(72, 20)
        Me.N3_tb.TabIndex = 2
        Me.N3_tb.Tag = "Textbox 3"
        Me.N3_tb.Text = ""
        Me.N3_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N4_tb
        '
        Me.N4_tb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.N4_tb.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.N4_tb.Location = New System.Drawing.Point(40, 208)
        Me.N4_tb.Name = "N4_tb"
        Me.N4_tb.Size = New System.Drawing.Size(72, 20)
        Me.N4_tb.TabIndex = 3
        Me.N4_tb.Tag = "Textbox 4"
        Me.N4_tb.Text = ""
        Me.N4_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N5_tb
        '
        Me.N5_tb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.N5_tb.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.N5_tb.Location = New System.Drawing.Point(152, 208)
        Me.N5_tb.Name = "N5_tb"
        Me.N5_tb.Size = New System.Drawing.Size(72, 20)
        Me.N5_tb.TabIndex = 4
        Me.N5_tb.Tag = "Textbox 5"
        Me.N5_tb.Text = ""
        Me.N5_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N6_tb
        '
        Me.N6_tb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.N6_tb.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.N6_tb.Location = New System.Drawing.Point(264, 208)
        Me.N6_tb.Name = "N6_tb"
        Me.N6_tb.Size = New System.Drawing.Size(72, 20)
        Me.N6_tb.TabIndex = 5
        Me.N6_tb.Tag = "Textbox 6"
        Me.N6_tb.Text = ""
        Me.N6_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N7_tb
        '
        Me.N7_tb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.N7_tb.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.N7_tb.Enabled = False
        Me.N7_tb.Location = New System.Drawing.Point(40, 240)
        Me.N7_tb.Name = "N7_tb"
        Me.N7_tb.Size = New System.Drawing.Size(72, 20)
        Me.N7_tb.TabIndex = 6
        Me.N7_tb.Tag = "Textbox 7"
        Me.N7_tb.Text = ""
        Me.N7_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N8_tb
        '
        Me.N8_tb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.N8_tb.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.N8_tb.Enabled = False
        Me.N8_tb.Location = New System.Drawing.Point(152, 240)
        Me.N8_tb.Name = "N8_tb"
        Me.N8_tb.Size = New System.Drawing.Size(72, 20)
        Me.N8_tb.TabIndex = 7
        Me.N8_tb.Tag = "Textbox 8"
        Me.N8_tb.Text = ""
        Me.N8_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N9_tb
        '
        Me.N9_tb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.N9_tb.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.N9_tb.Enabled = False
        Me.N9_tb.Location = New System.Drawing.Point(264, 240)
        Me.N9_tb.Name = "N9_tb"
        Me.N9_tb.Size = New System.Drawing.Size(72, 20)
        Me.N9_tb.TabIndex = 8
        Me.N9_tb.Tag = "Textbox 9"
        Me.N9_tb.Text = ""
        Me.N9_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N10_tb
        '
        Me.N10_tb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.N10_tb.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.N10_tb.Enabled = False
        Me.N10_tb.Location = New System.Drawing.Point(40, 272)
        Me.N10_tb.Name = "N10_tb"
        Me.N10_tb.Size = New System.Drawing.Size(72, 20)
        Me.N10_tb.TabIndex = 9
        Me.N10_tb.Tag = "Textbox 10"
        Me.N10_tb.Text = ""
        Me.N10_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N11_tb
        '
        Me.N11_tb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.N11_tb.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.N11_tb.Enabled = False
        Me.N11_tb.Location = New System.Drawing.Point(152, 272)
        Me.N11_tb.Name = "N11_tb"
        Me.N11_tb.Size = New System.Drawing.Size(72, 20)
        Me.N11_tb.TabIndex = 10
        Me.N11_tb.Tag = "Textbox 11"
        Me.N11_tb.Text = ""
        Me.N11_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N12_tb
        '
        Me.N12_tb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.N12_tb.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.N12_tb.Enabled = False
        Me.N12_tb.Location = New System.Drawing.Point(264, 272)
        Me.N12_tb.Name = "N12_tb"
        Me.N12_tb.Size = New System.Drawing.Size(72, 20)
        Me.N12_tb.TabIndex = 11
        Me.N12_tb.Tag = "Textbox 12"
        Me.N12_tb.Text = ""
        Me.N12_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Selecttimer_gb
        '
        Me.Selecttimer_gb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Selecttimer_gb.Controls.AddRange(New System.Windows.Forms.Control() {Me.sec20_rb, Me.sec15_rb, Me.sec10_rb, Me.sec30_rb})
        Me.Selecttimer_gb.Location = New System.Drawing.Point(480, 168)
        Me.Selecttimer_gb.Name = "Selecttimer_gb"
        Me.Selecttimer_gb.Size = New System.Drawing.Size(128, 176)
        Me.Selecttimer_gb.TabIndex = 14
        Me.Selecttimer_gb.TabStop = False
        Me.Selecttimer_gb.Text = "Select Timer"
        '
        'sec20_rb
        '
        Me.sec20_rb.Location = New System.Drawing.Point(16, 58)
        Me.sec20_rb.Name = "sec20_rb"
        Me.sec20_rb.Size = New System.Drawing.Size(96, 24)
        Me.sec20_rb.TabIndex = 1
        Me.sec20_rb.Text = "20 Seconds"
        '
        'sec15_rb
        '
        Me.sec15_rb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sec15_rb.Location = New System.Drawing.Point(16, 95)
        Me.sec15_rb.Name = "sec15_rb"
        Me.sec15_rb.Size = New System.Drawing.Size(96, 24)
        Me.sec15_rb.TabIndex = 2
        Me.sec15_rb.Text = "15 Seconds"
        '
        'sec10_rb
        '
        Me.sec10_rb.Checked = True
        Me.sec10_rb.Location = New System.Drawing.Point(16, 132)
        Me.sec10_rb.Name = "sec10_rb"
        Me.sec10_rb.Size = New System.Drawing.Size(96, 24)
        Me.sec10_rb.TabIndex = 3
        Me.sec10_rb.TabStop = True
        Me.sec10_rb.Text = "10 Seconds"
        '
        'sec30_rb
        '
        Me.sec30_rb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sec30_rb.Location = New System.Drawing.Point(16, 21)
        Me.sec30_rb.Name = "sec30_rb"
        Me.sec30_rb.Size = New System.Drawing.Size(96, 24)
        Me.sec30_rb.TabIndex = 0
        Me.sec30_rb.Text = "30 Seconds"
        '
        'lbl1
        '
        Me.lbl1.Location = New System.Drawing.Point(16, 176)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(24, 16)
        Me.lbl1.TabIndex = 17
        Me.lbl1.Text = "1-"
        '
        'lbl2
        '
        Me.lbl2.Location = New System.Drawing.Point(128, 176)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(24, 16)
        Me.lbl2.TabIndex = 18
        Me.lbl2.Text = "2-"
        '
        'lbl3
        '
        Me.lbl3.Location = New System.Drawing.Point(240, 176)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(24, 16)
        Me.lbl3.TabIndex = 19
        Me.lbl3.Text = "3-"
        '
        'lbl4
        '
        Me.lbl4.Location = New System.Drawing.Point(16, 208)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(24, 16)
        Me.lbl4.TabIndex = 20
        Me.lbl4.Text = "4-"
        '
        'lbl12
        '
        Me.lbl12.Location = New System.Drawing.Point(240, 272)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(24, 16)
        Me.lbl12.TabIndex = 21
        Me.lbl12.Text = "12-"
        '
        'lbl5
        '
        Me.lbl5.Location = New System.Drawing.Point(128, 208)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(24, 16)
        Me.lbl5.TabIndex = 22
        Me.lbl5.Text = "5-"
        '
        'lbl6
        '
        Me.lbl6.Location = New System.Drawing.Point(240, 208)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(24, 16)
        Me.lbl6.TabIndex = 23
        Me.lbl6.Text = "6-"
        '
        'lbl7
        '
        Me.lbl7.Location = New System.Drawing.Point(16, 240)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(24, 16)
        Me.lbl7.TabIndex = 24
        Me.lbl7.Text = "7-"
        '
        'lbl8
        '
        Me.lbl8.Location = New System.Drawing.Point(128, 240)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(24, 16)
        Me.lbl8.TabIndex = 25
        Me.lbl8.Text = "8-"
        '
        'lbl9
        '
        Me.lbl9.Location = New System.Drawing.Point(240, 240)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(24, 16)
        Me.lbl9.TabIndex = 26
        Me.lbl9.Text = "9-"
        '
        'lbl10
        '
        Me.lbl10.Location = New System.Drawing.Point(16, 272)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(24, 16)
        Me.lbl10.TabIndex = 27
        Me.lbl10.Text = "10-"
        '
        'lbl11
        '
        Me.lbl11.Location = New System.Drawing.Point(128, 272)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(24, 16)
        Me.lbl11.TabIndex = 28
        Me.lbl11.Text = "11-"
        '
        'Letters_lbl
        '
        Me.Letters_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Letters_lbl.Location = New System.Drawing.Point(368, 32)
        Me.Letters_lbl.Name = "Letters_lbl"
        Me.Letters_lbl.Size = New System.Drawing.Size(264, 128)
        Me.Letters_lbl.TabIndex = 29
        Me.Letters_lbl.Tag = "Current Random Letters"
        Me.Letters_lbl.Text = "Letters"
        Me.Letters_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Letters_lbl.Visible = False
        '
        'SelectCases_gb
        '
        Me.SelectCases_gb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectCases_gb.Controls.AddRange(New System.Windows.Forms.Control() {Me.case12_rb, Me.case9_rb, Me.case6_rb, Me.case3_rb})
        Me.SelectCases_gb.Location = New System.Drawing.Point(616, 168)
        Me.SelectCases_gb.Name = "SelectCases_gb"
        Me.SelectCases_gb.Size = New System.Drawing.Size(128, 176)
        Me.SelectCases_gb.TabIndex = 15
        Me.SelectCases_gb.TabStop = False
        Me.SelectCases_gb.Text = "Number of Cases"
        '
        'case12_rb
        '
        Me.case12_rb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.case12_rb.Location = New System.Drawing.Point(16, 133)
        Me.case12_rb.Name = "case12_rb"
        Me.case12_rb.Size = New System.Drawing.Size(96, 24)
        Me.case12_rb.TabIndex = 3
        Me.case12_rb.Text = "12 Cases"
        '
        'case9_rb
        '
        Me.case9_rb.Location = New System.Drawing.Point(16, 95)
        Me.case9_rb.Name = "case9_rb"
        Me.case9_rb.Size = New System.Drawing.Size(96, 24)
        Me.case9_rb.TabIndex = 2
        Me.case9_rb.Text = "9 Cases"
        '
        'case6_rb
        '
        Me.case6_rb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.case6_rb.Checked = True
        Me.case6_rb.Location = New System.Drawing.Point(16, 57)
        Me.case6_rb.Name = "case6_rb"
        Me.case6_rb.Size = New System.Drawing.Size(96, 24)
        Me.case6_rb.TabIndex = 1
        Me.case6_rb.TabStop = True
        Me.case6_rb.Text = "6 Cases"
        '
        'case3_rb
        '
        Me.case3_rb.Location = New System.Drawing.Point(16, 19)
        Me.case3_rb.Name = "case3_rb"
        Me.case3_rb.Size = New System.Drawing.Size(96, 24)
        Me.case3_rb.TabIndex = 0
        Me.case3_rb.Text = "3 Cases"
        '
        'SelectLetters_gb
        '
        Me.SelectLetters_gb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectLetters_gb.Controls.AddRange(New System.Windows.Forms.Control() {Me.letters5_rb, Me.letters4_rb, Me.letters3_rb, Me.letters2_rb})
        Me.SelectLetters_gb.Location = New System.Drawing.Point(344, 168)
        Me.SelectLetters_gb.Name = "SelectLetters_gb"
        Me.SelectLetters_gb.Size = New System.Drawing.Size(128, 176)
        Me.SelectLetters_gb.TabIndex = 13
        Me.SelectLetters_gb.TabStop = False
        Me.SelectLetters_gb.Text = "Number of Letters"
        '
        'letters5_rb
        '
        Me.letters5_rb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.letters5_rb.Location = New System.Drawing.Point(16, 133)
        Me.letters5_rb.Name = "letters5_rb"
        Me.letters5_rb.Size = New System.Drawing.Size(96, 24)
        Me.letters5_rb.TabIndex = 3
        Me.letters5_rb.Text = "5 Letters"
        '
        'letters4_rb
        '
        Me.letters4_rb.Location = New System.Drawing.Point(16, 95)
        Me.letters4_rb.Name = "letters4_rb"
        Me.letters4_rb.Size = New System.Drawing.Size(96, 24)
        Me.letters4_rb.TabIndex = 2
        Me.letters4_rb.Text = "4 Letters"
        '
        'letters3_rb
        '
        Me.letters3_rb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.letters3_rb.Checked = True
        Me.letters3_rb.Location = New System.Drawing.Point(16, 57)
        Me.letters3_rb.Name = "letters3_rb"
        Me.letters3_rb.Size = New System.Drawing.Size(96, 24)
        Me.letters3_rb.TabIndex = 1
        Me.letters3_rb.TabStop = True
        Me.letters3_rb.Text = "3 Letters"
        '
        'letters2_rb
        '
        Me.letters2_rb.Location = New System.Drawing.Point(16, 19)
        Me.letters2_rb.Name = "letters2_rb"
        Me.letters2_rb.Size = New System.Drawing.Size(96, 24)
        Me.letters2_rb.TabIndex = 0
        Me.letters2_rb.Text = "2 Letters"
        '
        'Validate_btn
        '
        Me.Validate_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Validate_btn.Enabled = False
        Me.Validate_btn.Location = New System.Drawing.Point(480, 354)
        Me.Validate_btn.Name = "Validate_btn"
        Me.Validate_btn.Size = New System.Drawing.Size(72, 24)
        Me.Validate_btn.TabIndex = 17
        Me.Validate_btn.Text = "Validate"
        '
        'Timer2
        '
        Me.Timer2.SynchronizingObject = Me
        '
        'SelectPreset_gb
        '
        Me.SelectPreset_gb.Controls.AddRange(New System.Windows.Forms.Control() {Me.Hard_rb, Me.Normal_rb, Me.PieceOfCake_rb})
        Me.SelectPreset_gb.Location = New System.Drawing.Point(40, 304)
        Me.SelectPreset_gb.Name = "SelectPreset_gb"
        Me.SelectPreset_gb.Size = New System.Drawing.Size(296, 40)
        Me.SelectPreset_gb.TabIndex = 12
        Me.SelectPreset_gb.TabStop = False
        Me.SelectPreset_gb.Text = "Select Preset"
        '
        'Hard_rb
        '
        Me.Hard_rb.Location = New System.Drawing.Point(216, 16)
        Me.Hard_rb.Name = "Hard_rb"
        Me.Hard_rb.Size = New System.Drawing.Size(56, 16)
        Me.Hard_rb.TabIndex = 2
        Me.Hard_rb.Text = "Hard"
        '
        'Normal_rb
        '
        Me.Normal_rb.Checked = True
        Me.Normal_rb.Location = New System.Drawing.Point(132, 16)
        Me.Normal_rb.Name = "Normal_rb"
        Me.Normal_rb.Size = New System.Drawing.Size(64, 16)
        Me.Normal_rb.TabIndex = 1
        Me.Normal_rb.TabStop = True
        Me.Normal_rb.Text = "Normal"
        '
        'PieceOfCake_rb
        '
        Me.PieceOfCake_rb.Location = New System.Drawing.Point(16, 16)
        Me.PieceOfCake_rb.Name = "PieceOfCake_rb"
        Me.PieceOfCake_rb.Size = New System.Drawing.Size(96, 16)
        Me.PieceOfCake_rb.TabIndex = 0
        Me.PieceOfCake_rb.Text = "Piece of Cake"
        '
        'Reset_btn
        '
        Me.Reset_btn.Location = New System.Drawing.Point(392, 354)
        Me.Reset_btn.Name = "Reset_btn"
        Me.Reset_btn.Size = New System.Drawing.Size(72, 24)
        Me.Reset_btn.TabIndex = 16
        Me.Reset_btn.Text = "Reset"
        '
        'Counter_lbl
        '
        Me.Counter_lbl.AutoSize = True
        Me.Counter_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Counter_lbl.Location = New System.Drawing.Point(616, 136)
        Me.Counter_lbl.Name = "Counter_lbl"
        Me.Counter_lbl.Size = New System.Drawing.Size(76, 19)
        Me.Counter_lbl.TabIndex = 30
        Me.Counter_lbl.Text = "Counter :"
        Me.Counter_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LettersN_lbl
        '
        Me.LettersN_lbl.AutoSize = True
        Me.LettersN_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LettersN_lbl.Location = New System.Drawing.Point(712, 134)
        Me.LettersN_lbl.Name = "LettersN_lbl"
        Me.LettersN_lbl.Size = New System.Drawing.Size(18, 22)
        Me.LettersN_lbl.TabIndex = 33
        Me.LettersN_lbl.Text = "0"
        Me.LettersN_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Exercice2_frm
        '
        Me.AcceptButton = Me.Begin_btn
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.Cancel_btn
        Me.ClientSize = New System.Drawing.Size(754, 392)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LettersN_lbl, Me.Counter_lbl, Me.Reset_btn, Me.SelectPreset_gb, Me.Validate_btn, Me.SelectLetters_gb, Me.SelectCases_gb, Me.Letters_lbl, Me.lbl11, Me.lbl10, Me.lbl9, Me.lbl8, Me.lbl7, Me.lbl6, Me.lbl5, Me.lbl12, Me.lbl4, Me.lbl3, Me.lbl2, Me.lbl1, Me.Selecttimer_gb, Me.N12_tb, Me.N11_tb, Me.N10_tb, Me.N9_tb, Me.N8_tb, Me.N7_tb, Me.N6_tb, Me.N5_tb, Me.N4_tb, Me.N3_tb, Me.N2_tb, Me.N1_tb, Me.Begin_btn, Me.Cancel_btn, Me.timer_lbl, Me.Info_lbl})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Exercice2_frm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Exercice 2"
        CType(Me.Timer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Selecttimer_gb.ResumeLayout(False)
        Me.SelectCases_gb.ResumeLayout(False)
        Me.SelectLetters_gb.ResumeLayout(False)
        CType(Me.Timer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectPreset_gb.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
