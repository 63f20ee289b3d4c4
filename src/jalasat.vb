' A form that lists meeting records from tbl_jalasat in a grid and lets the user add, update or
' delete them with parameterized OLE DB commands. Each handler builds its own command, points the
' shared connection at connectiondb.con_str through connect(), opens it, runs the command and
' closes it, then calls load_data() to refill the grid. Double-clicking a row copies its date and
' description into the text boxes, keeps its id in edit_id, and reads the whole row to fill the
' rich text box. It then enables edit and delete and disables save, and a finished edit or delete
' turns these back.
Imports System.Data.OleDb

Public Class jalasat
    ''' <summary>
    ''' Shared by every handler; each one opens it just before its command runs and closes it on
    ''' both the normal and the Catch path.
    ''' </summary>
    Dim con As New OleDbConnection
    Private edit_id As Object

#Region "connect"
    '-----------------------------------------------
    Private Sub connect()
        ' Only sets the string; callers still open and close the connection themselves.
        Me.con.ConnectionString = connectiondb.con_str
    End Sub
    '----------------------------------------------
#End Region

#Region "load_data()"
    '----------------------------------------------
    Private Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ds.Clear()

            ' The grid code below relies on this column order: id at 0, tarikh at 1, tozih at 2.
            ' soratjalse is left out, so the body text is read separately on double-click.
            cmd.CommandText = "SELECT id,tarikh,tozih From tbl_jalasat"
            cmd.Parameters.Clear()
            cmd.Connection = con
            da.SelectCommand = cmd
            da.SelectCommand.Connection = con

            con.Open()
            ' The table name given here must match the DataMember set below, or the grid shows
            ' nothing.
            da.Fill(ds, "tbl_jalasat")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_jalasat"

            With Me.DataGridView1
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "تاریخ جلسه"
                .Columns(2).HeaderText = "توضیح"
                ' FillWeight matters only when the grid sizes columns in Fill mode; then the
                ' description gets two thirds of the width, e.g. 300 pixels split as 100 and 200.
                .Columns(1).FillWeight = 100
                .Columns(2).FillWeight = 200
            End With


        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub
    '-----------------------------------------------
    Private Sub jalasat_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' New records default to the date shown on the main form.
        Me.Icon = main.Icon
        txt_date.Text = main.lbl_date.Text

        load_data()
    End Sub
#End Region

#Region "btn_save"
    '-----------------------------------------------
    Private Sub btn_save_Click(sender As System.Object, e As System.EventArgs) Handles btn_save.Click
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter

            ' OLE DB binds parameters by position, not name, so the Add calls below must follow
            ' the placeholder order.
            cmd.CommandText = "insert into tbl_jalasat ( tarikh, tozih, soratjalse) values (@tarikh,@tozih,@soratjalse)"
            cmd.Parameters.Clear()

            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = Me.txt_date.Text.ToString
            cmd.Parameters.Add("@tozih", OleDbType.WChar).Value = Me.txt_tozihat.Text.ToString
            cmd.Parameters.Add("@soratjalse", OleDbType.WChar).Value = Me.RichTextBox1.Text.ToString

            connect()
            cmd.Connection = con
            con.Open()

            cmd.ExecuteNonQuery()
            con.Close()

            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)

            ' Reached only if the insert did not throw, so the inputs are kept for a retry on
            ' failure.
            RichTextBox1.Text = ""
            txt_tozihat.Text = ""
            txt_date.Text = main.lbl_date.Text
            load_data()

        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub
    '----------------------------------------------
#End Region

#Region "del"
    '----------------------------------------------
    Private Sub btn_del_Click(sender As System.Object, e As System.EventArgs) Handles btn_del.Click
        Try
            ' Read before the confirmation; with no current row this throws and the Catch shows
            ' the error.
            Dim rows_index = Me.DataGridView1.CurrentRow.Index
            Dim result = MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz)

            ' MsgBox returns OK as 1, so Cancel skips the delete.
            If (result = 1) Then

                Dim ds As New DataSet
                Dim cmd As New OleDbCommand
                Dim da As New OleDbDataAdapter

                cmd.CommandText = "DELETE from tbl_jalasat where id=@id"
                cmd.Parameters.Clear()
                ' The id comes from the row captured before the dialog, in the hidden column 0.
                cmd.Parameters.Add("@id", OleDbType.WChar).Value = DataGridView1.Item(0, rows_index).Value
                connect()
                cmd.Connection = con
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)
                load_data()

                RichTextBox1.Text = ""
                txt_tozihat.Text = ""
                txt_date.Text = main.lbl_date.Text

                ' Back to insert mode until another row is double-clicked.
                btn_edit.Enabled = False
                btn_del.Enabled = False
                btn_save.Enabled = True

            End If
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try


    End Sub
    '----------------------------------------------
#End Region

#Region "edit"
    '----------------------------------------------
    Private Sub btn_edit_Click(sender As System.Object, e As System.EventArgs) Handles btn_edit.Click
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter

            ' @id is added last because its placeholder comes last in the statement.
            cmd.CommandText = "update tbl_jalasat set tarikh=@tarikh,tozih=@tozih, soratjalse=@soratjalse  where id=@id"
            cmd.Parameters.Clear()

            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = Me.txt_date.Text.ToString
            cmd.Parameters.Add("@tozih", OleDbType.WChar).Value = Me.txt_tozihat.Text.ToString
            cmd.Parameters.Add("@soratjalse", OleDbType.WChar).Value = Me.RichTextBox1.Text.ToString

            ' Holds the id from the most recent row double-click.
            cmd.Parameters.Add("@id", OleDbType.WChar).Value = edit_id
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            load_data()

            RichTextBox1.Text = ""
            txt_tozihat.Text = ""
            txt_date.Text = main.lbl_date.Text

            btn_edit.Enabled = False
            btn_del.Enabled = False
            btn_save.Enabled = True
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub
    '----------------------------------------------
#End Region

#Region "griview click"

    ''' <summary>
    ''' Despite its name it handles CellDoubleClick, and it reads CurrentRow rather than the event's
    ''' row index.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Try
            Dim rows_index = Me.DataGridView1.CurrentRow.Index

            ' A DBNull cell fails to convert to text; the outer Catch then swallows it silently
            ' and the buttons stay as they were.
            txt_date.Text = Me.DataGridView1.Item(1, rows_index).Value
            txt_tozihat.Text = Me.DataGridView1.Item(2, rows_index).Value
            edit_id = Me.DataGridView1.Item(0, rows_index).Value

            '----------------------------------------------
            Try

                ' This inner Try keeps a failed body lookup from skipping the button changes
                ' below; those still run and show the error.
                Dim ds As New DataSet
                Dim cmd As New OleDbCommand
                Dim da As New OleDbDataAdapter

                connect()
                ds.Clear()

                ' SELECT * is read by position below, so the body is taken from the table's fourth
                ' column.
                cmd.CommandText = "SELECT * From tbl_jalasat where id=@id"
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@id", OleDbType.WChar).Value = Me.DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value.ToString
                cmd.Connection = con
                da.SelectCommand = cmd
                da.SelectCommand.Connection = con

                con.Open()
                da.Fill(ds, "tbl_jalasat")
                con.Close()

                ' Rows(0) throws if the id no longer exists, which the inner Catch reports.
                RichTextBox1.Text = ds.Tables(0).Rows(0).Item(3)

            Catch ex As Exception
                MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_info)
                con.Close()
            End Try
            '-----------------------------------------------

            btn_edit.Enabled = True
            btn_del.Enabled = True
            btn_save.Enabled = False

        Catch ex As Exception

        End Try
    End Sub
#End Region


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            ' Writes the text as RTF to one fixed file in the program folder, replacing it each
            ' time, then opens it with the program Windows associates with that file type; any
            ' error is ignored.
            RichTextBox1.SaveFile(My.Application.Info.DirectoryPath & "\11.rtf")
            Process.Start(My.Application.Info.DirectoryPath & "\11.rtf")
        Catch ex As Exception

        End Try
    End Sub
End Class
