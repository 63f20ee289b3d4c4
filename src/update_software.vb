''' <summary>
''' Shows the installed version (main.lbl_up) and where new versions are published: the channel
''' that main's ToolStripMenuItem24 opens. It downloads nothing.
''' </summary>
Public Class update_software
    Private Sub update_software_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        lbl_version.Text = main.lbl_up.Text
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Process.Start("http://t.me/sample_channel")
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
        End Try
    End Sub
End Class
