<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About_frm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Me.Picture_pb = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Ok_btn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Picture_pb
        '
        Me.Picture_pb.Location = New System.Drawing.Point(16, 16)
        Me.Picture_pb.Name = "Picture_pb"
        Me.Picture_pb.Size = New System.Drawing.Size(64, 64)
        Me.Picture_pb.TabIndex = 0
        Me.Picture_pb.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(96, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Memory Perfection"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(96, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 48)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Trains your memory with timed exercises on numbers, letters and colors."
        '
        'Ok_btn
        '
        Me.Ok_btn.Location = New System.Drawing.Point(248, 104)
        Me.Ok_btn.Name = "Ok_btn"
        Me.Ok_btn.Size = New System.Drawing.Size(72, 24)
        Me.Ok_btn.TabIndex = 3
        Me.Ok_btn.Text = "OK"
        '
        'About_frm
        '
        Me.AcceptButton = Me.Ok_btn
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(336, 144)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Ok_btn, Me.Label2, Me.Label1, Me.Picture_pb})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About_frm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About Us"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Picture_pb As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Ok_btn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
