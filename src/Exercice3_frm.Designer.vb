Partial Class Exercice3_frm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Exercice3_frm))
        Me.Timer = New System.Timers.Timer()
        Me.Info_lbl = New System.Windows.Forms.Label()
        Me.timer_lbl = New System.Windows.Forms.Label()
        Me.Cancel_btn = New System.Windows.Forms.Button()
        Me.Begin_btn = New System.Windows.Forms.Button()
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
        Me.Color_lbl = New System.Windows.Forms.Label()
        Me.SelectCases_gb = New System.Windows.Forms.GroupBox()
        Me.case12_rb = New System.Windows.Forms.RadioButton()
        Me.case9_rb = New System.Windows.Forms.RadioButton()
        Me.case6_rb = New System.Windows.Forms.RadioButton()
        Me.case3_rb = New System.Windows.Forms.RadioButton()
        Me.SelectColors_gb = New System.Windows.Forms.GroupBox()
        Me.Colors5_rb = New System.Windows.Forms.RadioButton()
        Me.Colors4_rb = New System.Windows.Forms.RadioButton()
        Me.Colors3_rb = New System.Windows.Forms.RadioButton()
        Me.Colors2_rb = New System.Windows.Forms.RadioButton()
        Me.Validate_btn = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Timers.Timer()
        Me.SelectPreset_gb = New System.Windows.Forms.GroupBox()
        Me.Hard_rb = New System.Windows.Forms.RadioButton()
        Me.Normal_rb = New System.Windows.Forms.RadioButton()
        Me.PieceOfCake_rb = New System.Windows.Forms.RadioButton()
        Me.Reset_btn = New System.Windows.Forms.Button()
        Me.N1_cb = New System.Windows.Forms.ComboBox()
        Me.N2_cb = New System.Windows.Forms.ComboBox()
        Me.N3_cb = New System.Windows.Forms.ComboBox()
        Me.N4_cb = New System.Windows.Forms.ComboBox()
        Me.N5_cb = New System.Windows.Forms.ComboBox()
        Me.N6_cb = New System.Windows.Forms.ComboBox()
        Me.N7_cb = New System.Windows.Forms.ComboBox()
        Me.N8_cb = New System.Windows.Forms.ComboBox()
        Me.N9_cb = New System.Windows.Forms.ComboBox()
        Me.N10_cb = New System.Windows.Forms.ComboBox()
        Me.N11_cb = New System.Windows.Forms.ComboBox()
        Me.N12_cb = New System.Windows.Forms.ComboBox()
        Me.ColorN_lbl = New System.Windows.Forms.Label()
        Me.ColorNumberInfo_lbl = New System.Windows.Forms.Label()
        CType(Me.Timer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Selecttimer_gb.SuspendLayout()
        Me.SelectCases_gb.SuspendLayout()
        Me.SelectColors_gb.SuspendLayout()
        CType(Me.Timer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelectPreset_gb.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer
        '
        Me.Timer.Interval = 1000.0R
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
        Me.Info_lbl.Text = "In this exercice the system will show you randomly a certain number of colors, as you have specified. Then, when the time elapses, you'll have to input the colors in the comboboxes in the same order.                                                        Click begin when you're ready."
        Me.Info_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lbl1.AutoSize = True
        Me.lbl1.Location = New System.Drawing.Point(8, 180)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(14, 13)
        Me.lbl1.TabIndex = 17
        Me.lbl1.Text = "1-"
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Location = New System.Drawing.Point(120, 180)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(14, 13)
        Me.lbl2.TabIndex = 18
        Me.lbl2.Text = "2-"
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.Location = New System.Drawing.Point(232, 180)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(14, 13)
        Me.lbl3.TabIndex = 19
        Me.lbl3.Text = "3-"
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.Location = New System.Drawing.Point(8, 212)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(14, 13)
        Me.lbl4.TabIndex = 20
        Me.lbl4.Text = "4-"
        '
        'lbl12
        '
        Me.lbl12.AutoSize = True
        Me.lbl12.Location = New System.Drawing.Point(232, 276)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(21, 13)
        Me.lbl12.TabIndex = 21
        Me.lbl12.Text = "12-"
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.Location = New System.Drawing.Point(120, 212)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(14, 13)
        Me.lbl5.TabIndex = 22
        Me.lbl5.Text = "5-"
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.Location = New System.Drawing.Point(232, 212)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(14, 13)
        Me.lbl6.TabIndex = 23
        Me.lbl6.Text = "6-"
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.lbl7.Location = New System.Drawing.Point(8, 244)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(14, 13)
        Me.lbl7.TabIndex = 24
        Me.lbl7.Text = "7-"
        '
        'lbl8
        '
        Me.lbl8.AutoSize = True
        Me.lbl8.Location = New System.Drawing.Point(120, 244)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(14, 13)
        Me.lbl8.TabIndex = 25
        Me.lbl8.Text = "8-"
        '
        'lbl9
        '
        Me.lbl9.AutoSize = True
        Me.lbl9.Location = New System.Drawing.Point(232, 244)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(14, 13)
        Me.lbl9.TabIndex = 26
        Me.lbl9.Text = "9-"
        '
        'lbl10
        '
        Me.lbl10.AutoSize = True
        Me.lbl10.Location = New System.Drawing.Point(8, 276)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(21, 13)
        Me.lbl10.TabIndex = 27
        Me.lbl10.Text = "10-"
        '
        'lbl11
        '
        Me.lbl11.AutoSize = True
        Me.lbl11.Location = New System.Drawing.Point(120, 276)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(21, 13)
        Me.lbl11.TabIndex = 28
        Me.lbl11.Text = "11-"
        '
        'Color_lbl
        '
        Me.Color_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color_lbl.Location = New System.Drawing.Point(400, 32)
        Me.Color_lbl.Name = "Color_lbl"
        Me.Color_lbl.Size = New System.Drawing.Size(216, 128)
        Me.Color_lbl.TabIndex = 29
        Me.Color_lbl.Tag = "Current Random Color"
        Me.Color_lbl.Text = "Color"
        Me.Color_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Color_lbl.Visible = False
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
        'SelectColors_gb
        '
        Me.SelectColors_gb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectColors_gb.Controls.AddRange(New System.Windows.Forms.Control() {Me.Colors5_rb, Me.Colors4_rb, Me.Colors3_rb, Me.Colors2_rb})
        Me.SelectColors_gb.Location = New System.Drawing.Point(344, 168)
        Me.SelectColors_gb.Name = "SelectColors_gb"
        Me.SelectColors_gb.Size = New System.Drawing.Size(128, 176)
        Me.SelectColors_gb.TabIndex = 13
        Me.SelectColors_gb.TabStop = False
        Me.SelectColors_gb.Text = "Number of Colors"
        '
        'Colors5_rb
        '
        Me.Colors5_rb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Colors5_rb.Location = New System.Drawing.Point(16, 133)
        Me.Colors5_rb.Name = "Colors5_rb"
        Me.Colors5_rb.Size = New System.Drawing.Size(96, 24)
        Me.Colors5_rb.TabIndex = 3
        Me.Colors5_rb.Text = "5 Colors"
        '
        'Colors4_rb
        '
        Me.Colors4_rb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Colors4_rb.Location = New System.Drawing.Point(16, 95)
        Me.Colors4_rb.Name = "Colors4_rb"
        Me.Colors4_rb.Size = New System.Drawing.Size(96, 24)
        Me.Colors4_rb.TabIndex = 2
        Me.Colors4_rb.Text = "4 Colors"
        '
        'Colors3_rb
        '
        Me.Colors3_rb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Colors3_rb.Checked = True
        Me.Colors3_rb.Location = New System.Drawing.Point(16, 57)
        Me.Colors3_rb.Name = "Colors3_rb"
        Me.Colors3_rb.Size = New System.Drawing.Size(96, 24)
        Me.Colors3_rb.TabIndex = 1
        Me.Colors3_rb.TabStop = True
        Me.Colors3_rb.Text = "3 Colors"
        '
        'Colors2_rb
        '
        Me.Colors2_rb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Colors2_rb.Location = New System.Drawing.Point(16, 19)
        Me.Colors2_rb.Name = "Colors2_rb"
        Me.Colors2_rb.Size = New System.Drawing.Size(96, 24)
        Me.Colors2_rb.TabIndex = 0
        Me.Colors2_rb.Text = "2 Colors"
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
        Me.SelectPreset_gb.Location = New System.Drawing.Point(32, 304)
        Me.SelectPreset_gb.Name = "SelectPreset_gb"
        Me.SelectPreset_gb.Size = New System.Drawing.Size(304, 40)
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
        'N1_cb
        '
        Me.N1_cb.Items.AddRange(New Object() {"Red", "Blue", "Yellow", "White", "Green"})
        Me.N1_cb.Location = New System.Drawing.Point(32, 176)
        Me.N1_cb.Name = "N1_cb"
        Me.N1_cb.Size = New System.Drawing.Size(80, 21)
        Me.N1_cb.TabIndex = 30
        '
        'N2_cb
        '
        Me.N2_cb.Items.AddRange(New Object() {"Red", "Blue", "Yellow", "White", "Green"})
        Me.N2_cb.Location = New System.Drawing.Point(144, 176)
        Me.N2_cb.Name = "N2_cb"
        Me.N2_cb.Size = New System.Drawing.Size(80, 21)
        Me.N2_cb.TabIndex = 31
        '
        'N3_cb
        '
        Me.N3_cb.Items.AddRange(New Object() {"Red", "Blue", "Yellow", "White", "Green"})
        Me.N3_cb.Location = New System.Drawing.Point(256, 176)
        Me.N3_cb.Name = "N3_cb"
        Me.N3_cb.Size = New System.Drawing.Size(80, 21)
        Me.N3_cb.TabIndex = 32
        '
        'N4_cb
        '
        Me.N4_cb.Items.AddRange(New Object() {"Red", "Blue", "Yellow", "White", "Green"})
        Me.N4_cb.Location = New System.Drawing.Point(32, 208)
        Me.N4_cb.Name = "N4_cb"
        Me.N4_cb.Size = New System.Drawing.Size(80, 21)
        Me.N4_cb.TabIndex = 33
        '
        'N5_cb
        '
        Me.N5_cb.Items.AddRange(New Object() {"Red", "Blue", "Yellow", "White", "Green"})
        Me.N5_cb.Location = New System.Drawing.Point(144, 208)
        Me.N5_cb.Name = "N5_cb"
        Me.N5_cb.Size = New System.Drawing.Size(80, 21)
        Me.N5_cb.TabIndex = 34
        '
        'N6_cb
        '
        Me.N6_cb.Items.AddRange(New Object() {"Red", "Blue", "Yellow", "White", "Green"})
        Me.N6_cb.Location = New System.Drawing.Point(256, 208)
        Me.N6_cb.Name = "N6_cb"
        Me.N6_cb.Size = New System.Drawing.Size(80, 21)
        Me.N6_cb.TabIndex = 35
        '
        'N7_cb
        '
        Me.N7_cb.Items.AddRange(New Object() {"Red", "Blue", "Yellow", "White", "Green"})
        Me.N7_cb.Location = New System.Drawing.Point(32, 240)
        Me.N7_cb.Name = "N7_cb"
        Me.N7_cb.Size = New System.Drawing.Size(80, 21)
        Me.N7_cb.TabIndex = 36
        '
        'N8_cb
        '
        Me.N8_cb.Items.AddRange(New Object() {"Red", "Blue", "Yellow", "White", "Green"})
        Me.N8_cb.Location = New System.Drawing.Point(144, 240)
        Me.N8_cb.Name = "N8_cb"
        Me.N8_cb.Size = New System.Drawing.Size(80, 21)
        Me.N8_cb.TabIndex = 37
        '
        'N9_cb
        '
        Me.N9_cb.Items.AddRange(New Object() {"Red", "Blue", "Yellow", "White", "Green"})
        Me.N9_cb.Location = New System.Drawing.Point(256, 240)
        Me.N9_cb.Name = "N9_cb"
        Me.N9_cb.Size = New System.Drawing.Size(80, 21)
        Me.N9_cb.TabIndex = 38
        '
        'N10_cb
        '
        Me.N10_cb.Items.AddRange(New Object() {"Red", "Blue", "Yellow", "White", "Green"})
        Me.N10_cb.Location = New System.Drawing.Point(32, 272)
        Me.N10_cb.Name = "N10_cb"
        Me.N10_cb.Size = New System.Drawing.Size(80, 21)
        Me.N10_cb.TabIndex = 39
        '
        'N11_cb
        '
        Me.N11_cb.Items.AddRange(New Object() {"Red", "Blue", "Yellow", "White", "Green"})
        Me.N11_cb.Location = New System.Drawing.Point(144, 272)
        Me.N11_cb.Name = "N11_cb"
        Me.N11_cb.Size = New System.Drawing.Size(80, 21)
        Me.N11_cb.TabIndex = 40
        '
        'N12_cb
        '
        Me.N12_cb.Items.AddRange(New Object() {"Red", "Blue", "Yellow", "White", "Green"})
        Me.N12_cb.Location = New System.Drawing.Point(256, 272)
        Me.N12_cb.Name = "N12_cb"
        Me.N12_cb.Size = New System.Drawing.Size(80, 21)
        Me.N12_cb.TabIndex = 41
        '
        'ColorN_lbl
        '
        Me.ColorN_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColorN_lbl.Location = New System.Drawing.Point(696, 112)
        Me.ColorN_lbl.Name = "ColorN_lbl"
        Me.ColorN_lbl.Size = New System.Drawing.Size(48, 40)
        Me.ColorN_lbl.TabIndex = 42
        Me.ColorN_lbl.Text = "0"
        Me.ColorN_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ColorNumberInfo_lbl
        '
        Me.ColorNumberInfo_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColorNumberInfo_lbl.Location = New System.Drawing.Point(616, 112)
        Me.ColorNumberInfo_lbl.Name = "ColorNumberInfo_lbl"
        Me.ColorNumberInfo_lbl.Size = New System.Drawing.Size(72, 40)
        Me.ColorNumberInfo_lbl.TabIndex = 43
        Me.ColorNumberInfo_lbl.Text = "Color Number :"
        Me.ColorNumberInfo_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Exercice3_frm
        '
        Me.AcceptButton = Me.Begin_btn
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.Cancel_btn
        Me.ClientSize = New System.Drawing.Size(754, 392)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ColorNumberInfo_lbl, Me.ColorN_lbl, Me.N12_cb, Me.N11_cb, Me.N10_cb, Me.N9_cb, Me.N8_cb, Me.N7_cb, Me.N6_cb, Me.N5_cb, Me.N4_cb, Me.N3_cb, Me.N2_cb, Me.N1_cb, Me.Reset_btn, Me.SelectPreset_gb, Me.Validate_btn, Me.SelectColors_gb, Me.SelectCases_gb, Me.Color_lbl, Me.lbl11, Me.lbl10, Me.lbl9, Me.lbl8, Me.lbl7, Me.lbl6, Me.lbl5, Me.lbl12, Me.lbl4, Me.lbl3, Me.lbl2, Me.lbl1, Me.Selecttimer_gb, Me.Begin_btn, Me.Cancel_btn, Me.timer_lbl, Me.Info_lbl})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Exercice3_frm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Exercice 3"
        CType(Me.Timer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Selecttimer_gb.ResumeLayout(False)
        Me.SelectCases_gb.ResumeLayout(False)
        Me.SelectColors_gb.ResumeLayout(False)
        CType(Me.Timer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectPreset_gb.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Selecttimer_gb As System.Windows.Forms.GroupBox
    Friend WithEvents sec10_rb As System.Windows.Forms.RadioButton
    Friend WithEvents sec15_rb As System.Windows.Forms.RadioButton
    Friend WithEvents sec20_rb As System.Windows.Forms.RadioButton
    Friend WithEvents sec30_rb As System.Windows.Forms.RadioButton
    Friend WithEvents timer_lbl As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents Info_lbl As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents SelectCases_gb As System.Windows.Forms.GroupBox
    Friend WithEvents case12_rb As System.Windows.Forms.RadioButton
    Friend WithEvents case9_rb As System.Windows.Forms.RadioButton
    Friend WithEvents case6_rb As System.Windows.Forms.RadioButton
    Friend WithEvents case3_rb As System.Windows.Forms.RadioButton
    Friend WithEvents Cancel_btn As System.Windows.Forms.Button
    Friend WithEvents ColorNumberInfo_lbl As System.Windows.Forms.Label
    Friend WithEvents Begin_btn As System.Windows.Forms.Button
    Friend WithEvents Validate_btn As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Timers.Timer
    Friend WithEvents ColorN_lbl As System.Windows.Forms.Label
    Friend WithEvents SelectPreset_gb As System.Windows.Forms.GroupBox
    Friend WithEvents PieceOfCake_rb As System.Windows.Forms.RadioButton
    Friend WithEvents Normal_rb As System.Windows.Forms.RadioButton
    Friend WithEvents Color_lbl As System.Windows.Forms.Label
    Friend WithEvents Hard_rb As System.Windows.Forms.RadioButton
    Friend WithEvents Reset_btn As System.Windows.Forms.Button
    Friend WithEvents N12_cb As System.Windows.Forms.ComboBox
    Friend WithEvents Timer As System.Timers.Timer
    Friend WithEvents N11_cb As System.Windows.Forms.ComboBox
    Friend WithEvents N10_cb As System.Windows.Forms.ComboBox
    Friend WithEvents N9_cb As System.Windows.Forms.ComboBox
    Friend WithEvents N8_cb As System.Windows.Forms.ComboBox
    Friend WithEvents N7_cb As System.Windows.Forms.ComboBox
    Friend WithEvents N6_cb As System.Windows.Forms.ComboBox
    Friend WithEvents N5_cb As System.Windows.Forms.ComboBox
    Friend WithEvents N4_cb As System.Windows.Forms.ComboBox
    Friend WithEvents N3_cb As System.Windows.Forms.ComboBox
    Friend WithEvents N2_cb As System.Windows.Forms.ComboBox
    Friend WithEvents N1_cb As System.Windows.Forms.ComboBox
    Friend WithEvents SelectColors_gb As System.Windows.Forms.GroupBox
    Friend WithEvents Colors5_rb As System.Windows.Forms.RadioButton
    Friend WithEvents Colors2_rb As System.Windows.Forms.RadioButton
    Friend WithEvents Colors4_rb As System.Windows.Forms.RadioButton
    Friend WithEvents Colors3_rb As System.Windows.Forms.RadioButton
End Class
