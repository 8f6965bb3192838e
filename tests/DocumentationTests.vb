Public Class DocumentationTests

    ''' <summary>
    ''' Started from another folder, as from a shortcut: the articles are still found beside the program.
    ''' </summary>
    <Fact>
    Public Sub OpensOnIntroductionAndTopicsReplaceTheArticle()
        Dim Folder As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        Try
            Dim frm As New Documentation_frm
            frm.Show()
            Application.DoEvents()
            Assert.StartsWith("Introduction" & vbLf, frm.Text_rtb.Text)

            frm.MenuItem19.PerformClick()
            Assert.StartsWith(frm.MenuItem19.Text & vbLf, frm.Text_rtb.Text)
            Assert.DoesNotContain("Introduction", frm.Text_rtb.Text)
            frm.Close()
        Finally
            Environment.CurrentDirectory = Folder
        End Try
    End Sub

    <Fact>
    Public Sub CopyFollowsTheSelection()
        Dim frm As New Documentation_frm
        frm.Show()
        Application.DoEvents()
        Popup(frm.ContextMenu1)
        Assert.False(frm.Copy_mi.Enabled)

        frm.SelectAll_mi.PerformClick()
        Popup(frm.ContextMenu1)
        Assert.True(frm.Copy_mi.Enabled)
        frm.Copy_mi.PerformClick()
        Assert.Equal(frm.Text_rtb.Text, Clipboard.GetText())
        frm.Close()
    End Sub

    ''' <summary>
    ''' Raises Popup as opening the menu does; Show itself waits for the user to close the menu.
    ''' </summary>
    Private Sub Popup(ByVal Menu As ContextMenu)
        GetType(ContextMenu).GetMethod("OnPopup", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Menu, New Object() {EventArgs.Empty})
    End Sub

End Class
