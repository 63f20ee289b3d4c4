' Maintains the rows of tbl_sarfasl_daramad through a form with a grid and a text box. load_data
' refills the grid from the table and is called after each insert, update and delete so the grid
' matches the database. Clicking a row puts its column 0 value into lbl_id and its text into
' TextBox1, then switches the buttons to edit/delete mode. Edit and delete act on the value in
' lbl_id, and both switch the buttons back afterward. Every operation shares the connection con:
' connect sets its string, and the caller opens and closes it around one command.
Imports System.Data.OleDb

Public Class daramad_sarfasl
    ''' <summary>
    ''' Shared by all handlers, and each one opens and closes it around a single command.
    ''' </summary>
    Dim con As New OleDbConnection
    Private Sub connect()
        ' Only assigns the string from con_str, so each caller must open the connection itself.
        con.ConnectionString = con_str
    End Sub
    ''' <summary>
    ''' Builds a fresh DataSet on each call, fills it sorted by sarfasl, and binds the grid to the
    ''' table of that name inside it. Any failure is swallowed after closing the connection, which
    ''' leaves the grid as it was.
    ''' </summary>
    Public Sub load_data()
        Try


            Dim table_record As New DataSet
            Dim table_com As New OleDbCommand
            Dim table_ad As New OleDb.OleDbDataAdapter

            connect()

            table_record.Clear()
            table_com.CommandText = "SELECT * From tbl_sarfasl_daramad order by sarfasl"

            table_com.Parameters.Clear()
            table_com.Connection = con
            table_ad.SelectCommand = table_com

            table_ad.SelectCommand.Connection = con
            con.Open()
            table_ad.Fill(table_record, "tbl_sarfasl_daramad")
            con.Close()

            DataGridView1.DataSource = table_record
            DataGridView1.DataMember = "tbl_sarfasl_daramad"
            With DataGridView1

                ' Column 0 is the value the cell click handler copies into lbl_id, which the
                ' update and delete then use as id. It can still be read while it is hidden.
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "عنوان سرفصل"
            End With
        Catch ex As Exception
            con.Close()
        End Try
    End Sub

    Private Sub grp_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Reloads the daramadha form whenever this form closes, so changes made here show there.
        daramadha.load_data()
    End Sub

    Private Sub grp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        load_data()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        ' Whitespace-only input counts as empty: for example, "   " shows the warning and nothing
        ' is inserted.
        If Trim(TextBox1.Text) = "" Then
            MessageBox.Show("لطفا اطلاعات  را بصورت کامل وارد نمایید", title_msg_buzz)
        Else

            Try
                ' Stores the trimmed text back into the box, so the insert and the visible field
                ' use the same value.
                Dim z_TextBox1 As String = LTrim(TextBox1.Text)
                TextBox1.Text = z_TextBox1
                z_TextBox1 = RTrim(TextBox1.Text)
                TextBox1.Text = z_TextBox1

                Dim save_record As New DataSet
                Dim save_com As New OleDbCommand
                Dim save_ad As New OleDb.OleDbDataAdapter

                save_com.CommandText = "INSERT into tbl_sarfasl_daramad (sarfasl) values (@sarfasl)"
                save_com.Parameters.Clear()
                ' OleDb binds parameters by position, not by name, so this one value fills the
                ' single placeholder.
                save_com.Parameters.Add("@sarfasl", OleDbType.WChar).Value = TextBox1.Text.ToString
                connect()
                save_com.Connection = con
                con.Open()
                save_com.ExecuteNonQuery()
                con.Close()
                TextBox1.Text = ""
                load_data()
                MessageBox.Show(save_msg, title_msg_info)

            Catch ex As Exception
                MessageBox.Show(error_msg & Environment.NewLine & ex.Message, title_msg_info)
                con.Close()
            End Try
        End If
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A RowIndex of -1 means the header row was clicked, so there is no record to load.
        If e.RowIndex < 0 Then Exit Sub
        Try
            Dim irow As Integer = DataGridView1.CurrentRow.Index
            lbl_id.Text = DataGridView1.Item(0, irow).Value
            TextBox1.Text = DataGridView1.Item(1, irow).Value

            ' Switches to edit mode. Insert stays disabled until an edit or a delete finishes and
            ' enables it again.
            btn_save.Enabled = False
            btn_edit.Enabled = True
            btn_del.Enabled = True

            ' A hidden save button marks picker mode. The selected text is passed to two other
            ' forms, and this form closes, which in turn reloads daramadha.
            If btn_save.Visible = False Then
                daramadha.lbl_sarfasl.Text = DataGridView1.Item(1, irow).Value
                rep_daramad.lbl_sarfasl.Text = DataGridView1.Item(1, irow).Value
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btn_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_edit.Click
        Try
            Dim z_TextBox1 As String = LTrim(TextBox1.Text)
            TextBox1.Text = z_TextBox1
            z_TextBox1 = RTrim(TextBox1.Text)
            TextBox1.Text = z_TextBox1

            Dim edit_record As New DataSet
            Dim edit_com As New OleDbCommand
            Dim edit_ad As New OleDb.OleDbDataAdapter

            Dim id As String = lbl_id.Text

            edit_com.CommandText = "update tbl_sarfasl_daramad set sarfasl=@sarfasl where id=@id"
            edit_com.Parameters.Clear()
            ' Parameters must be added in the same order as the placeholders, sarfasl then id,
            ' because OleDb matches them by position.
            edit_com.Parameters.Add("@sarfasl", OleDbType.WChar).Value = TextBox1.Text.ToString
            edit_com.Parameters.Add("@id", OleDbType.WChar).Value = id.ToString
            connect()
            edit_com.Connection = con
            con.Open()
            edit_com.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(edit_msg, title_msg_info)
            load_data()
            TextBox1.Text = ""
            btn_save.Enabled = True
            btn_edit.Enabled = False
            btn_del.Enabled = False

        Catch ex As Exception
            MessageBox.Show(error_msg & Environment.NewLine & ex.Message, title_msg_buzz)
            con.Close()
        End Try
    End Sub

    Private Sub btn_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_del.Click
        Try
            Try


                ' MsgBox returns 1 for OK. Cancel leaves the record and the buttons unchanged.
                Dim mymessage As Integer = MsgBox("آیا مایل به حذف  " & TextBox1.Text & "  می باشید؟  ", MsgBoxStyle.OkCancel, title_msg_buzz)

                If mymessage = 1 Then
                    Dim del_record As New DataSet
                    Dim del_com As New OleDbCommand
                    Dim del_ad As New OleDb.OleDbDataAdapter

                    ' Uses the id captured by the last row click, not the text in TextBox1.
                    Dim id As String = lbl_id.Text
                    del_com.CommandText = "DELETE from tbl_sarfasl_daramad where id=@id"
                    del_com.Parameters.Clear()
                    del_com.Parameters.Add("@id", OleDbType.WChar).Value = id.ToString
                    connect()
                    del_com.Connection = con
                    con.Open()
                    del_com.ExecuteNonQuery()
                    con.Close()
                    MessageBox.Show(del_ok, title_msg_info)
                    load_data()
                    TextBox1.Text = ""
                    btn_save.Enabled = True
                    btn_edit.Enabled = False
                    btn_del.Enabled = False
                End If

            Catch ex As Exception
                MessageBox.Show(error_msg & Environment.NewLine & ex.Message, title_msg_buzz)
                con.Close()
            End Try
        Catch ex As Exception
        End Try
    End Sub
End Class
