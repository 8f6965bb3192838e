''' <summary>
''' Main window of the application, acting as a launcher. Main starts the message loop on it. Each
''' menu item or button click opens a fresh, non-modal instance of an exercise, documentation or
''' about window, so repeated clicks open several copies at once.
''' </summary>
Public Class MainFrm

    ''' <summary>
    ''' InitializeComponent assigns the designer's WithEvents controls, which is what attaches the
    ''' Handles clauses below.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub



#Region "SHARED"

    '   Application's main point
    <STAThread()> _
    Public Shared Sub Main()
        ' Application.Run blocks until this form closes, and closing it ends the application even
        ' if child windows are still open.
        Application.Run(New MainFrm())
    End Sub

#End Region




#Region "Menu & buttons"

    ''' <summary>
    ''' End stops the process at once, so open windows get no normal closing events.
    ''' </summary>
    Private Sub Exit_mi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exit_mi.Click
        End
    End Sub
    Private Sub Exercice1_mi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exercice1_mi.Click
        Dim wnd As New Exercice1_frm
        wnd.Show()
    End Sub

    Private Sub Documentation_mi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Documentation_mi.Click
        Dim wnd As New Documentation_frm
        wnd.Show()
    End Sub

    ''' <summary>
    ''' Opens the same window as the Exercice1 menu item.
    ''' </summary>
    Private Sub Ex1_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ex1_btn.Click
        Dim wnd As New Exercice1_frm
        wnd.Show()
    End Sub

    Private Sub Exercice2_mi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exercice2_mi.Click
        Dim wnd As New Exercice2_frm
        wnd.Show()
    End Sub

    Private Sub Ex2_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ex2_btn.Click
        Dim wnd As New Exercice2_frm
        wnd.Show()
    End Sub

    Private Sub Ex3_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ex3_btn.Click
        Dim wnd As New Exercice3_frm
        wnd.Show()
    End Sub

    Private Sub Exercice3_mi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exercice3_mi.Click
        Dim wnd As New Exercice3_frm
        wnd.Show()
    End Sub

    Private Sub AboutUs_mi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutUs_mi.Click
        Dim wnd As New About_frm
        wnd.Show()
    End Sub
#End Region

End Class
