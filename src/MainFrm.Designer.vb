Partial Class MainFrm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Exercice3_mi As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex3_btn As System.Windows.Forms.Button
    Friend WithEvents Ex2_btn As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Ex1_btn As System.Windows.Forms.Button
    Friend WithEvents File_mi As System.Windows.Forms.MenuItem
    Friend WithEvents Exercice_mi As System.Windows.Forms.MenuItem
    Friend WithEvents Separator2_mi As System.Windows.Forms.MenuItem
    Friend WithEvents Exercice1_mi As System.Windows.Forms.MenuItem
    Friend WithEvents Exercice2_mi As System.Windows.Forms.MenuItem
    Friend WithEvents Separator1_mi As System.Windows.Forms.MenuItem
    Friend WithEvents Documentation_mi As System.Windows.Forms.MenuItem
    Friend WithEvents Exit_mi As System.Windows.Forms.MenuItem
    Friend WithEvents About_mi As System.Windows.Forms.MenuItem
    Friend WithEvents AboutUs_mi As System.Windows.Forms.MenuItem

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.File_mi = New System.Windows.Forms.MenuItem()
        Me.Separator2_mi = New System.Windows.Forms.MenuItem()
        Me.Exit_mi = New System.Windows.Forms.MenuItem()
        Me.Exercice_mi = New System.Windows.Forms.MenuItem()
        Me.Exercice1_mi = New System.Windows.Forms.MenuItem()
        Me.Exercice2_mi = New System.Windows.Forms.MenuItem()
        Me.Exercice3_mi = New System.Windows.Forms.MenuItem()
        Me.Separator1_mi = New System.Windows.Forms.MenuItem()
        Me.Documentation_mi = New System.Windows.Forms.MenuItem()
        Me.About_mi = New System.Windows.Forms.MenuItem()
        Me.AboutUs_mi = New System.Windows.Forms.MenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Ex1_btn = New System.Windows.Forms.Button()
        Me.Ex2_btn = New System.Windows.Forms.Button()
        Me.Ex3_btn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.File_mi, Me.Exercice_mi, Me.About_mi})
        '
        'File_mi
        '
        Me.File_mi.Index = 0
        Me.File_mi.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Separator2_mi, Me.Exit_mi})
        Me.File_mi.Text = "&File"
        '
        'Separator2_mi
        '
        Me.Separator2_mi.Index = 0
        Me.Separator2_mi.Text = "-"
        '
        'Exit_mi
        '
        Me.Exit_mi.Index = 1
        Me.Exit_mi.Text = "E&xit"
        '
        'Exercice_mi
        '
        Me.Exercice_mi.Index = 1
        Me.Exercice_mi.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Exercice1_mi, Me.Exercice2_mi, Me.Exercice3_mi, Me.Separator1_mi, Me.Documentation_mi})
        Me.Exercice_mi.Text = "&Exercice"
        '
        'Exercice1_mi
        '
        Me.Exercice1_mi.Index = 0
        Me.Exercice1_mi.Text = "Exercice 1"
        '
        'Exercice2_mi
        '
        Me.Exercice2_mi.Index = 1
        Me.Exercice2_mi.Text = "Exercice 2"
        '
        'Exercice3_mi
        '
        Me.Exercice3_mi.Index = 2
        Me.Exercice3_mi.Text = "Exercice 3"
        '
        'Separator1_mi
        '
        Me.Separator1_mi.Index = 3
        Me.Separator1_mi.Text = "-"
        '
        'Documentation_mi
        '
        Me.Documentation_mi.Index = 4
        Me.Documentation_mi.Text = "Documentation"
        '
        'About_mi
        '
        Me.About_mi.Index = 2
        Me.About_mi.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.AboutUs_mi})
        Me.About_mi.Text = "&About"
        '
        'AboutUs_mi
        '
        Me.AboutUs_mi.Index = 0
        Me.AboutUs_mi.Text = "About Us"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(16, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(176, 152)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Ex1_btn
        '
        Me.Ex1_btn.Location = New System.Drawing.Point(216, 24)
        Me.Ex1_btn.Name = "Ex1_btn"
        Me.Ex1_btn.Size = New System.Drawing.Size(120, 32)
        Me.Ex1_btn.TabIndex = 0
        Me.Ex1_btn.Text = "Exercice 1"
        '
        'Ex2_btn
        '
        Me.Ex2_btn.Location = New System.Drawing.Point(216, 72)
        Me.Ex2_btn.Name = "Ex2_btn"
        Me.Ex2_btn.Size = New System.Drawing.Size(120, 32)
        Me.Ex2_btn.TabIndex = 1
        Me.Ex2_btn.Text = "Exercice 2"
        '
        'Ex3_btn
        '
        Me.Ex3_btn.Location = New System.Drawing.Point(216, 120)
        Me.Ex3_btn.Name = "Ex3_btn"
        Me.Ex3_btn.Size = New System.Drawing.Size(120, 32)
        Me.Ex3_btn.TabIndex = 2
        Me.Ex3_btn.Text = "Exercice 3"
        '
        'MainFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(352, 184)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Ex3_btn, Me.Ex2_btn, Me.Ex1_btn, Me.PictureBox1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "MainFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Memory Perfection"
        Me.ResumeLayout(False)

    End Sub

End Class
