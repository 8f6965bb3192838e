''' <summary>
''' Checks that the main window's menu and buttons each open exactly one window. The window is found
''' as the newest entry of Application.OpenForms and checked by its caption. Each exercise's button
''' and menu item open the same window. The About window is then closed with its OK button, and
''' every window still open is closed.
''' </summary>
Public Class MainFrmTests

    <Fact>
    Public Sub EveryMenuItemAndButtonOpensItsWindow()
        Dim Main As New MainFrm
        Dim Opened As New List(Of String)
        Main.Show()
        Assert.Same(Main.MainMenu1, Main.Menu)
        Assert.Equal(New String() {"&File", "&Exercice", "&About"}, Main.Menu.MenuItems.Cast(Of MenuItem)().Select(Function(m) m.Text).ToArray())

        Dim Clicks As New List(Of Action) From {
            AddressOf Main.Ex1_btn.PerformClick, AddressOf Main.Exercice1_mi.PerformClick,
            AddressOf Main.Ex2_btn.PerformClick, AddressOf Main.Exercice2_mi.PerformClick,
            AddressOf Main.Ex3_btn.PerformClick, AddressOf Main.Exercice3_mi.PerformClick,
            AddressOf Main.Documentation_mi.PerformClick, AddressOf Main.AboutUs_mi.PerformClick}
        Dim Click As Action
        For Each Click In Clicks
            Dim Before As Integer = Application.OpenForms.Count
            Click()
            ' Lets the new window finish showing before the forms are counted.
            Application.DoEvents()
            Assert.Equal(Before + 1, Application.OpenForms.Count)
            ' The form at index Before is taken as the one this click opened.
            Opened.Add(Application.OpenForms(Before).Text)
        Next
        Assert.Equal(New String() {"Exercice 1", "Exercice 1", "Exercice 2", "Exercice 2", "Exercice 3", "Exercice 3", "Documentation", "About Us"}, Opened.ToArray())

        Dim About As About_frm = Application.OpenForms.OfType(Of About_frm)().Single()
        About.Ok_btn.PerformClick()
        Application.DoEvents()
        Assert.True(About.IsDisposed)
        ' ToArray takes a copy first, because closing forms changes OpenForms during the loop.
        For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            frm.Close()
        Next
    End Sub

End Class
