''' <summary>
''' The program's name, its version (main.lbl_up) and the maker's contact as login gives it.
''' </summary>
Public Class about
    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        lbl_version.Text = "نسخه " & main.lbl_up.Text
    End Sub
End Class
