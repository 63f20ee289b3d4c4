' Shows the rows of one OleDb table in a grid on a form and lets the user insert, edit and delete
' them. The insert, edit and delete handlers each build a parameterized command, open the shared
' connection, run the command and close it. Each then calls load_data to query the table again and
' rebind the grid, and clears the input controls. Clicking a grid cell copies that row into the
' inputs and puts the buttons in edit mode. A successful edit or delete puts them back in insert
' mode.
Imports System.Data.OleDb

Public Class heyat_modire
    ''' <summary>
    ''' One connection shared by every handler. Each handler opens and closes it itself, and each
    ''' catch block closes it so that a failed operation does not leave it open for the next Open
    ''' call.
    ''' </summary>
    Dim con As New OleDbConnection

    'ارتباط با پایگاه اطلاعاتی
    Private Sub connect()
        ' Assigned before every Open, while the connection is closed, because an open connection
        ' rejects a new ConnectionString.
        con.ConnectionString = connectiondb.con_str
    End Sub

    'بارگزاری اطلاعات از پایگاه داده ها
    Private Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter

            connect()
            ds.Clear()
            cmd.CommandText = "SELECT * From tbl_heyat_modire"
            cmd.Parameters.Clear()
            cmd.Connection = con
            da.SelectCommand = cmd
            da.SelectCommand.Connection = con
            con.Open()
            ' The table name given to Fill must match the DataMember set below, or the grid binds
            ' to nothing.
            da.Fill(ds, "tbl_heyat_modire")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_heyat_modire"
            With DataGridView1
                ' Indexes follow the column order returned by SELECT *. Column 0 is the id: it is
                ' hidden but read by delete and edit. Columns 1 to 5 line up with the five input
                ' controls, so reordering the table shifts headers, widths and the click copy
                ' together.
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "نام و نام خانوادگی"
                .Columns(2).HeaderText = "تحصیلات"
                .Columns(3).HeaderText = "سن"
                .Columns(4).HeaderText = "تلفن تماس"
                .Columns(5).HeaderText = "توضیحات"
                .Columns(1).Width = 170
                .Columns(2).Width = 135
                .Columns(3).Width = 57
                .Columns(4).Width = 145
                .Columns(5).Width = 200
            End With
        Catch ex As Exception
            ' The connection is closed after the message so that a later load can open it again.
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub

    Private Sub heyat_modire_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Call load_data()
    End Sub

    'دکمه ثبت اطلاعات
    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter

            ' OleDb binds parameters by position, not by name, so the Add calls below must follow
            ' the placeholder order in this SQL.
            cmd.CommandText = "insert into tbl_heyat_modire ( nam, tahsilat, sen, phone, tozihat) values (@nam,@tahsilat,@sen,@phone,@tozihat)"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@nam", OleDbType.WChar).Value = txt_name.Text.ToString
            cmd.Parameters.Add("@tahsilat", OleDbType.WChar).Value = Combo_tahsilat.Text.ToString
            ' The age is sent as text like the other fields, and any conversion is left to the
            ' database.
            cmd.Parameters.Add("@sen", OleDbType.WChar).Value = txt_sen.Text.ToString
            cmd.Parameters.Add("@phone", OleDbType.WChar).Value = txt_phone.Text.ToString
            cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozih.Text.ToString
            Call connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            ' The grid is reloaded before the inputs are cleared so that the new row appears right
            ' away.
            Call load_data()
            txt_name.Text = ""
            ' The combo box is reset to "-" rather than to an empty string.
            Combo_tahsilat.Text = "-"
            txt_sen.Text = ""
            txt_phone.Text = ""
            txt_tozih.Text = ""
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub

    'نمایش اطلاعات با کلیک روی دیتاگرید ویو
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            Dim row As Integer
            ' Uses the grid's current row rather than the event's row index. Any exception here is
            ' ignored and the inputs stay as they were.
            row = DataGridView1.CurrentRow.Index
            txt_name.Text = Convert.ToString(DataGridView1.Item(1, row).Value)
            Combo_tahsilat.Text = Convert.ToString(DataGridView1.Item(2, row).Value)
            txt_sen.Text = Convert.ToString(DataGridView1.Item(3, row).Value)
            txt_phone.Text = Convert.ToString(DataGridView1.Item(4, row).Value)
            txt_tozih.Text = Convert.ToString(DataGridView1.Item(5, row).Value)
            ' Edit mode: save is off so that the loaded values are not inserted again as a new
            ' row, while delete and edit are on.
            btn_del.Enabled = True
            btn_save.Enabled = False
            Button1.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    'دکمه حذف
    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click
        Try
            Dim deleterec As Integer
            Dim row As Integer
            row = DataGridView1.CurrentRow.Index
            ' MsgBox returns MsgBoxResult.Ok, value 1, for OK and 2 for Cancel, so only OK runs
            ' the delete.
            deleterec = MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz)
            If deleterec = 1 Then
                Dim ds As New DataSet
                Dim cmd As New OleDbCommand
                Dim da As New OleDbDataAdapter
                Dim id As String
                ' The key comes from hidden column 0 of the selected row.
                id = DataGridView1.Item(0, row).Value
                cmd.CommandText = "DELETE from tbl_heyat_modire where id=@id"
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@id", OleDbType.WChar).Value = id.ToString
                Call connect()
                cmd.Connection = con
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)
                Call load_data()
                txt_name.Text = ""
                Combo_tahsilat.Text = "-"
                txt_sen.Text = ""
                txt_phone.Text = ""
                txt_tozih.Text = ""
                ' After a delete the form returns to insert mode.
                btn_del.Enabled = False
                btn_save.Enabled = True
                Button1.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub

    'دکمه ویرایش
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim row As Integer
            Dim id As String
            row = DataGridView1.CurrentRow.Index
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            id = DataGridView1.Item(0, row).Value
            ' @id comes last in this SQL, so it must also be added last because parameters bind by
            ' position.
            cmd.CommandText = "update tbl_heyat_modire set nam=@nam, tahsilat=@tahsilat, sen=@sen, phone=@phone, tozihat=@tozihat  where id=@id"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@nam", OleDbType.WChar).Value = txt_name.Text.ToString
            cmd.Parameters.Add("@tahsilat", OleDbType.WChar).Value = Combo_tahsilat.Text.ToString
            cmd.Parameters.Add("@sen", OleDbType.WChar).Value = txt_sen.Text.ToString
            cmd.Parameters.Add("@phone", OleDbType.WChar).Value = txt_phone.Text.ToString
            cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozih.Text.ToString
            cmd.Parameters.Add("@id", OleDbType.WChar).Value = id.ToString
            Call connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.edit_msg, msg_str.title_msg_info)
            Call load_data()
            txt_name.Text = ""
            Combo_tahsilat.Text = "-"
            txt_sen.Text = ""
            txt_phone.Text = ""
            txt_tozih.Text = ""
            ' After an edit the form returns to insert mode, just as after a delete.
            btn_del.Enabled = False
            btn_save.Enabled = True
            Button1.Enabled = False
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub
End Class
