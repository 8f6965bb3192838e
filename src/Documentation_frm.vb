' Shows a read-only style documentation viewer whose text box is filled from rich-text files in a
' Doc folder next to the executable. The form shows int.rtf as soon as it loads, and each numbered
' menu item swaps in a different file. Every handler replaces the whole contents of Text_rtb, so
' no state is carried between clicks and they can be used in any order. A context menu on the text
' box offers Select All and Copy, and Copy is switched on or off each time the menu opens.
Option Strict On
Option Explicit On 
Public Class Documentation_frm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' InitializeComponent has to run here before anything else, because the Load and menu handlers
    ''' all use Text_rtb and the menu items it creates.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

#Region "Load Documentation's text in Text_rtb"

    ''' <summary>
    ''' Loads the same file as the Load handler, so this item takes the reader back to the opening
    ''' page after other topics have been viewed.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Doc is looked up beside the exe, not in the process's current directory, so the app
        ' finds it wherever it is started from. One-argument LoadFile expects
        ' rich text, so a plain file fails to load.
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\int.rtf"))
    End Sub

    ''' <summary>
    ''' Fills the box before the form is first shown, so it never opens empty. If the file is
    ''' missing or is not rich text, LoadFile throws, and nothing in this handler catches it.
    ''' </summary>
    Private Sub Documentation_frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\int.rtf"))
    End Sub

    ''' <summary>
    ''' This handler and the ones after it all follow the same pattern: build the full path from the
    ''' exe folder plus a fixed "Doc\" name, then load it. Adding a topic needs a menu item and one
    ''' such handler. The file must be dropped in the Doc folder under exactly that name.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\senmem.rtf"))
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\stown.rtf"))
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\epism.rtf"))
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\semm.rtf"))
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\promem.rtf"))
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\ioltms.rtf"))
    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\eandr.rtf"))
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\expmem.rtf"))
    End Sub

    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\impmem.rtf"))
    End Sub

    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\retcues.rtf"))
    End Sub

    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\dvajv.rtf"))
    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\flamem.rtf"))
    End Sub

    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\totts.rtf"))
    End Sub

    Private Sub MenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem22.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\memrec.rtf"))
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\eyetest.rtf"))
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\recmem.rtf"))
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\ratof.rtf"))
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\dtof.rtf"))
    End Sub

    Private Sub MenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem28.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\itof.rtf"))
    End Sub

    Private Sub MenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem29.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\rep.rtf"))
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\bsiim.rtf"))
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\bioomem.rtf"))
    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        Text_rtb.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Doc\exmem.rtf"))
    End Sub

#End Region

#Region "Text_rtb's context menu"

    'this selects all text in text_rtb
    Private Sub SelectAll_mi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAll_mi.Click
        ' Selecting everything first is what lets Copy take the whole document, because Copy only
        ' reads SelectedText.
        Text_rtb.SelectAll()
    End Sub
    'this copies selected text
    Private Sub Copy_mi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy_mi.Click
        ' Only the plain string from SelectedText goes to the clipboard, so fonts and other
        ' formatting are not copied. The one-argument SetDataObject does not ask for the data to
        ' be kept after the application exits.
        Clipboard.SetDataObject(Text_rtb.SelectedText)
    End Sub


    'disables "copy" item when nothing is selected
    Private Sub ContextMenu1_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMenu1.Popup
        ' Popup fires every time the menu opens, so the Enabled state always matches the selection
        ' at that moment. For example, with no selection SelectedText is "" and Copy is greyed
        ' out; with a selected word it is enabled.
        If Text_rtb.SelectedText = "" Then
            Copy_mi.Enabled = False
        ElseIf Text_rtb.SelectedText <> "" Then
            Copy_mi.Enabled = True
        End If
    End Sub

#End Region

End Class
