Imports System.Data.OleDb

''' <summary>
''' The SMS panel's account: the first row of tbl_sms_panel (user, password, sender number), which
''' send_sms reads, and My.Settings.sms_panel, which of the two services to use ("1" or "2").
''' </summary>
Public Class sms_setting
    ''' <summary>
    ''' Each load or save sets this connection's string, opens it for one command and closes it
    ''' again.
    ''' </summary>
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub sms_setting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Call load_data()
    End Sub

    Private Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim sda As New OleDbDataAdapter
            connect()
            ds.Clear()
            cmd.CommandText = "SELECT id, p_user, p_pass, p_number From tbl_sms_panel"
            cmd.Parameters.Clear()
            cmd.Connection = con
            sda.SelectCommand = cmd
            sda.SelectCommand.Connection = con
            con.Open()
            ' If tbl_sms_panel has no rows, Rows(0) below throws; the Catch shows the error and
            ' the fields are left unchanged.
            sda.Fill(ds, "tbl_sms_panel")
            con.Close()
            ' send_sms shows the first row, so this form edits that one.
            lbl_id.Text = ds.Tables(0).Rows(0).Item(0).ToString
            txt_user.Text = ds.Tables(0).Rows(0).Item(1).ToString
            txt_pass.Text = ds.Tables(0).Rows(0).Item(2).ToString
            txt_number.Text = ds.Tables(0).Rows(0).Item(3).ToString
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            ' Closes con when Open or Fill failed; after a failure at Rows(0) it is already
            ' closed.
            con.Close()
        End Try

        ' This runs even when loading failed, and any setting other than "2" selects the first
        ' service, as sms_send does.
        If My.Settings.sms_panel = "2" Then
            RadioButton2.Checked = True
        Else
            RadioButton1.Checked = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Nothing is written unless all three fields have text.
        If txt_user.Text = "" Or txt_pass.Text = "" Or txt_number.Text = "" Then
            MessageBox.Show("لطفا اطلاعات  را بصورت کامل وارد نمایید", msg_str.title_msg_buzz)
            Exit Sub
        End If
        Try
            Dim cmd As New OleDbCommand
            ' OleDb binds parameters by position, so the Add calls follow the placeholders.
            cmd.CommandText = "update tbl_sms_panel set p_user=@p_user, p_pass=@p_pass, p_number=@p_number where id=@id"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@p_user", OleDbType.WChar).Value = txt_user.Text.Trim
            cmd.Parameters.Add("@p_pass", OleDbType.WChar).Value = txt_pass.Text.Trim
            cmd.Parameters.Add("@p_number", OleDbType.WChar).Value = txt_number.Text.Trim
            ' lbl_id holds the id read in load_data, so the update targets the row this form
            ' shows.
            cmd.Parameters.Add("@id", OleDbType.WChar).Value = lbl_id.Text
            connect()
            cmd.Connection = con
            con.Open()
            ' The count of changed rows is not checked, so the confirmation shows even when no row
            ' matched the id.
            cmd.ExecuteNonQuery()
            con.Close()

            ' The panel choice is saved only after the update succeeds; a failed update leaves
            ' My.Settings unchanged.
            If RadioButton2.Checked = True Then
                My.Settings.sms_panel = "2"
            Else
                My.Settings.sms_panel = "1"
            End If
            ' Save keeps the choice for later runs, and sms_send reads My.Settings.sms_panel on
            ' each send, so the next message uses it.
            My.Settings.Save()
            MessageBox.Show(msg_str.edit_msg, msg_str.title_msg_info)
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            ' Closes con if Open or the update failed, so a later save can open it again.
            con.Close()
        End Try
    End Sub
End Class
