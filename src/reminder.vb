' A reminder form that lists rows of tbl_reminder, adds new ones, deletes the selected one and
' colours each row by whether its end date is before main.lbl_date.Text. Loading the form, saving
' and deleting all end by calling load_data, so the grid is rebuilt from the table after every
' change. Clicking a row copies its values into the text boxes and its id into lbl_id, which is
' what delete later reads. All three database actions share the one con object: each calls connect
' to set its connection string, opens it, runs and closes it.
Imports System.Data.OleDb
Public Class reminder
    Dim hesab_number As String
    Dim con As New OleDbConnection
    Private Sub connect()
        ' The connection string is set on every call. Doing so on an open connection throws, so
        ' every path must close con before connect runs again.
        con.ConnectionString = connectiondb.con_str
    End Sub
    Public Sub load_data()
        Try
        Dim ds As New DataSet
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        ds.Clear()
        cmd.CommandText = "SELECT * From tbl_reminder order by date_end desc"
        cmd.Parameters.Clear()
        cmd.Connection = con
        da.SelectCommand = cmd
        da.SelectCommand.Connection = con
        con.Open()
        da.Fill(ds, "tbl_reminder")
        con.Close()
        DataGridView1.DataSource = ds
        DataGridView1.DataMember = "tbl_reminder"
        With DataGridView1
            ' Indexes follow the table's column order from SELECT *: 0 is the id, then mozoo,
            ' date_start and date_end.
            .Columns(0).Visible = False
            .Columns(1).Width = 455
            .Columns(2).Width = 107
            .Columns(3).Width = 160
            .Columns(1).HeaderText = "موضوع"
            .Columns(2).HeaderText = "تاریخ شروع"
            .Columns(3).HeaderText = "تاریخ پایان"

        End With
        Dim cnt As Integer
        For cnt = 0 To DataGridView1.Rows.Count - 1
            ' This compares text, not dates. For example, "1402/09/01" sorts before "1402/10/01",
            ' which gives date order only when both sides use the same fixed-width year/month/day
            ' layout.
            If DataGridView1.Rows(cnt).Cells(3).Value < main.lbl_date.Text Then
                DataGridView1.Rows(cnt).DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DataGridView1.Rows(cnt).DefaultCellStyle.BackColor = Color.GreenYellow

            End If
        Next
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_info)
            ' Closing here keeps a failed load from leaving con open, since the next connect or
            ' Open on an open connection would throw.
            con.Close()
        End Try
    End Sub
    Private Sub reminder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        load_data()

    End Sub

    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        ' An empty masked date reads "    /  /" (the mask's literals), so the slashes are removed first.
        If txt_mozoo.Text = "" Or Replace(txt_date_start.Text, "/", "").Trim = "" Or Replace(txt_date_end.Text, "/", "").Trim = "" Then
            MessageBox.Show("لطفا اطلاعات را بصورت کامل وارد نمایید", msg_str.title_msg_buzz)
            Exit Sub
        End If
        Try

            Dim mozoo, date_end, date_start As String
            mozoo = txt_mozoo.Text
            date_start = txt_date_start.Text
            date_end = txt_date_end.Text
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            cmd.CommandText = "INSERT into tbl_reminder (mozoo,date_start,date_end) values (@mozoo,@date_start,@date_end)"
            cmd.Parameters.Clear()
            ' OleDb binds parameters by position and not by name, so these Add calls must stay in
            ' the order of the placeholders in the INSERT.
            cmd.Parameters.Add("@mozoo", OleDb.OleDbType.WChar).Value = mozoo.ToString()
            cmd.Parameters.Add("@date_start", OleDb.OleDbType.WChar).Value = date_start.ToString()
            cmd.Parameters.Add("@date_end", OleDb.OleDbType.WChar).Value = date_end.ToString()
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            txt_mozoo.Text = ""
            txt_date_start.Text = ""
            txt_date_end.Text = ""

            ' The boxes are cleared and the grid reloaded so the new row appears with its colour.
            load_data()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try


    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            Dim row As Integer
            ' The row comes from CurrentRow, not from e. Any exception below is ignored, so the
            ' boxes may keep values from an earlier click.
            row = DataGridView1.CurrentRow.Index

            ' lbl_id is the only link to the record that btn_del_Click removes.
            lbl_id.Text = DataGridView1.Item(0, row).Value
            txt_mozoo.Text = DataGridView1.Item(1, row).Value
            txt_date_start.Text = DataGridView1.Item(2, row).Value
            txt_date_end.Text = DataGridView1.Item(3, row).Value


        Catch ex As Exception

        End Try
    End Sub

    Private Sub btn_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_del.Click
        Try
            Dim mymsg As Integer
            mymsg = MsgBox(msg_str.del_msg, vbOKCancel, msg_str.title_msg_buzz)
            ' Cancel skips the delete, but the clearing and reload after the Try still run.
            If mymsg = vbOK Then
                Dim id As String
                id = lbl_id.Text
                Dim ds As New DataSet
                Dim cmd As New OleDbCommand
                Dim da As New OleDbDataAdapter

                cmd.CommandText = "DELETE from tbl_reminder where id=@id"
                cmd.Parameters.Clear()
                ' The id is sent as text, so it depends on the database converting it to match the
                ' id column.
                cmd.Parameters.Add("@id", OleDb.OleDbType.WChar).Value = id.ToString()
                connect()
                cmd.Connection = con
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)
            End If

        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try

        txt_mozoo.Text = ""
        txt_date_start.Text = ""
        txt_date_end.Text = ""
        load_data()
    End Sub

    Private Sub txt_date_end_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_date_end.Leave
        ' This is a text comparison with the same fixed-layout rule as load_data. It only warns
        ' and refocuses; it does not stop btn_save_Click from saving.
        If txt_date_end.Text < txt_date_start.Text Then
            MessageBox.Show("تاریخ پایان یادآوری کوچکتر از تاریخ شروع است", msg_str.title_msg_buzz, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txt_date_end.Focus()
        End If
    End Sub
End Class
