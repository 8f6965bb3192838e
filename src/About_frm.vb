' Form that initializes its components when constructed and closes itself when the OK button is
' clicked.
Partial Public Class About_frm

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Ok_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok_btn.Click

        Me.Close()

    End Sub

End Class
