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

End Class
