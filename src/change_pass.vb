Imports System.Data.OleDb
''' <summary>
''' Lets the user set a new password by typing it twice, then closes this form and the login form.
''' </summary>
Public Class change_pass
    Dim ds As New DataSet
    ''' <summary>
    ''' The command is kept at class level and reused on every click, so its parameters are cleared
    ''' before each run.
    ''' </summary>
    Dim cmd As New OleDb.OleDbCommand
    Dim sda As New OleDb.OleDbDataAdapter()
    Dim con As New OleDbConnection
    Dim arr As New ArrayList()
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub
    ''' <summary>
    ''' Runs a non-query on the shared connection. The Finally closes the connection even when
    ''' ExecuteNonQuery throws, and the exception still reaches the caller.
    ''' </summary>
    Private Sub UID(ByVal cmd As OleDb.OleDbCommand)
        connect()
        cmd.Connection = con
        Try
            con.Open()
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
    End Sub
    Private Sub change_pass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If

            Dim bmp As Bitmap
            Dim img As Image

            PictureBox1.Image = Image.FromFile(OpenFileDialog1.FileName)
            img = PictureBox1.Image
            bmp = New Bitmap(img, 116, 140) 'change numbers as you please
            PictureBox1.Image = bmp
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Saves only when both boxes match and are non-empty. Otherwise it shows a mismatch
        ' message and leaves the form open.
        If txt_pass.Text = txt_re_pass.Text And txt_pass.Text <> "" Then
            Dim np As String
            np = txt_pass.Text
            ' There is no WHERE clause, so the new password is written to every row of tbl_users.
            cmd.CommandText = "UPDATE tbl_users set pass=@npass"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@npass", OleDbType.WChar).Value = np.ToString
            Try
                UID(cmd)
            Catch ex As Exception
                MsgBox(ex.Message)
                ' Leaving here stops the success message and the form closing from running after a
                ' failed update.
                Exit Sub
            End Try
            MessageBox.Show("رمز عبور تغییر یافت", msg_str.title_msg_info.ToString)
            Me.Close()
            ' The login form is closed only after a successful save.
            login.Close()
        Else
            MessageBox.Show("رمز عبور و تکرار رمز عبور یکسان نمی باشد،مجددا تلاش نمایید", "ذخیره اطلاعات")
        End If
    End Sub
End Class
