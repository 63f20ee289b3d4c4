' Records entries in the tbl_chk table for one parent record and keeps a grid of them in sync,
' through an OLE DB connection. The parent id comes from lbl_sanad_id, and any change to its text
' reloads the grid and the amount total through load_data. Save, edit and delete each run one
' command and then call load_data again. A grid click copies a row into the input boxes and
' switches the form from insert mode to edit/delete mode. The edit and delete commands then key on
' column 0 of the current row.
Imports System.Data.OleDb
Public Class check_sabt
    ''' <summary>
    ''' Shared connection for every method except btn_edit_Click, which builds its own. Each caller
    ''' opens and closes it around a single command.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection
    ''' <summary>
    ''' Sets only the connection string from connectiondb.con_str and does not open the connection,
    ''' so callers must call con.Open themselves.
    ''' </summary>
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    ''' <summary>
    ''' Fills the grid with the rows whose tbl_cardex_id matches lbl_sanad_id, newest tarikh first,
    ''' and then totals the amounts into lbl_sum.
    ''' </summary>
    Public Sub load_data()

        Try
            Dim ds As New DataSet
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter

            connect()
            ds.Clear()

            cmd.CommandText = "SELECT * From tbl_chk where tbl_cardex_id=@tbl_cardex_id order by tarikh desc"
            cmd.Parameters.Clear()
            ' OLE DB binds parameters by position, not by name, so each Add must follow the order
            ' of the placeholders in CommandText.
            cmd.Parameters.Add("@tbl_cardex_id", OleDb.OleDbType.WChar).Value = lbl_sanad_id.Text.ToString

            cmd.Connection = con

            da.SelectCommand = cmd
            da.SelectCommand.Connection = con
            con.Open()
            da.Fill(ds, "tbl_chk")
            con.Close()

            DataGridView1.DataSource = (ds)
            DataGridView1.DataMember = "tbl_chk"

            ' Column indexes follow the table's column order. Column 1 is the parent id, which is
            ' hidden because every shown row has the same value.
            With DataGridView1
                .Columns(1).Visible = False
                .Columns(0).HeaderText = "شناسه ثبت"
                .Columns(2).HeaderText = "تاریخ"
                .Columns(3).HeaderText = "بانک"
                .Columns(4).HeaderText = "مبلغ"
                .Columns(5).HeaderText = "صادر کننده"
                .Columns(6).HeaderText = "دریافت کننده"
                .Columns(7).HeaderText = "توضیحات"
            End With

        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & System.Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try

        'sum mablagh
        Try
            ' Adds column 4 of every grid row. For example, cells holding 1000000 and 250000 give
            ' lbl_sum = 1250000. A cell that cannot be turned into a Double throws and is reported
            ' by the handler below.
            Dim sum As Double = 0
            Dim r As Integer
            For r = 0 To (DataGridView1.RowCount - 1)
                sum = sum + DataGridView1.Rows(r).Cells(4).Value
            Next
            lbl_sum.Text = sum
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & System.Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub

    'load autocomplete
    Public Sub load_auto_complete()
        Try
            Dim cmd As New OleDb.OleDbCommand
            Dim ds As New DataSet
            Dim da As New OleDb.OleDbDataAdapter
            Dim n As Integer
            connect()
            ds.Clear()
            cmd.Parameters.Clear()

            ' GROUP BY on the single column returns each bank name once, so the suggestion list
            ' has no repeats.
            cmd.CommandText = "SELECT tbl_chk.bank FROM tbl_chk GROUP BY tbl_chk.bank"

            cmd.Parameters.Clear()
            cmd.Connection = con
            da.SelectCommand = cmd
            da.SelectCommand.Connection = con
            con.Open()
            da.Fill(ds, "tbl_chk")
            con.Close()

            Dim col_autocomplete As New AutoCompleteStringCollection()
            For n = 0 To ds.Tables(0).Rows.Count - 1
                col_autocomplete.Add(ds.Tables(0).Rows(n).Item(0).ToString)
            Next
            txt_bank.AutoCompleteSource = AutoCompleteSource.CustomSource
            txt_bank.AutoCompleteCustomSource = col_autocomplete
            ' Suggest mode shows a drop-down of matches and does not complete the text inline.
            txt_bank.AutoCompleteMode = AutoCompleteMode.Suggest


        Catch ex As Exception
            MessageBox.Show(ex.Message)
            con.Close()
        End Try


    End Sub
    'end of load auto complete

    Private Sub check_sabt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        load_auto_complete()
    End Sub

    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        Try

            Dim ds As New DataSet
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter

            ' Stores a new row under the current parent id. The id column is not listed, so the
            ' table supplies its value.
            cmd.CommandText = "insert into tbl_chk ( tbl_cardex_id, tarikh, bank, mablagh, sader, daryaft, tozih) values (@tbl_cardex_id,@tarikh,@bank,@mablagh,@sader,@daryaft,@tozih)"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@tbl_cardex_id", OleDb.OleDbType.WChar).Value = lbl_sanad_id.Text.ToString
            cmd.Parameters.Add("@tarikh", OleDb.OleDbType.WChar).Value = txt_date.Text.ToString
            cmd.Parameters.Add("@bank", OleDb.OleDbType.WChar).Value = txt_bank.Text.ToString
            ' Removes the thousands separators that txt_mablagh_TextChanged inserts, both the
            ' Latin comma and the Arabic comma. For example, 1,234,567 is stored as 1234567.
            cmd.Parameters.Add("@mablagh", OleDb.OleDbType.WChar).Value = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "").ToString
            cmd.Parameters.Add("@sader", OleDb.OleDbType.WChar).Value = txt_sader.Text.ToString
            cmd.Parameters.Add("@daryaft", OleDb.OleDbType.WChar).Value = txt_daryaft.Text.ToString
            cmd.Parameters.Add("@tozih", OleDb.OleDbType.WChar).Value = txt_tozih.Text.ToString

            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)

            load_data()
        Catch ex As Exception
            MessageBox.Show("2011" & msg_str.error_msg & System.Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the clicked row into the input boxes and enables editing and deletion of that row.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim selected As Integer = DataGridView1.CurrentRow.Index
        Try

            ' Assigning the hidden parent id raises lbl_sanad_id_TextChanged whenever the value
            ' differs, which reloads the grid.
            lbl_sanad_id.Text = Convert.ToString(DataGridView1.Item(1, selected).Value)
            txt_date.Text = Convert.ToString(DataGridView1.Item(2, selected).Value)
            txt_bank.Text = Convert.ToString(DataGridView1.Item(3, selected).Value)
            txt_mablagh.Text = Convert.ToString(DataGridView1.Item(4, selected).Value)
            txt_sader.Text = Convert.ToString(DataGridView1.Item(5, selected).Value)
            txt_daryaft.Text = Convert.ToString(DataGridView1.Item(6, selected).Value)
            txt_tozih.Text = Convert.ToString(DataGridView1.Item(7, selected).Value)

            btn_edit.Enabled = True
            btn_del.Enabled = True
            ' Disabling save keeps an insert from happening while a row is selected. Edit and
            ' delete turn it back on.
            btn_save.Enabled = False


        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites every field of the selected row except the parent id. The row is found by column
    ''' 0 of the grid's current row.
    ''' </summary>
    Private Sub btn_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_edit.Click
        Dim con As New OleDbConnection
        Try

            Dim constring As String = connectiondb.con_str
            Dim cmd As New OleDbCommand
            con.ConnectionString = constring
            con.Open()
            cmd.Connection = con
            cmd.CommandText = "update tbl_chk set tarikh=@tarikh, bank=@bank, mablagh=@mablagh, sader=@sader, daryaft=@daryaft, tozih=@tozih where id=@id"
            cmd.Parameters.Add("@tarikh", OleDb.OleDbType.WChar).Value = txt_date.Text.ToString
            cmd.Parameters.Add("@bank", OleDb.OleDbType.WChar).Value = txt_bank.Text.ToString
            cmd.Parameters.Add("@mablagh", OleDb.OleDbType.WChar).Value = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "").ToString
            cmd.Parameters.Add("@sader", OleDb.OleDbType.WChar).Value = txt_sader.Text.ToString
            cmd.Parameters.Add("@daryaft", OleDb.OleDbType.WChar).Value = txt_daryaft.Text.ToString
            cmd.Parameters.Add("@tozih", OleDb.OleDbType.WChar).Value = txt_tozih.Text.ToString
            ' This is the last Add, matching the id placeholder, which comes last in the WHERE
            ' clause.
            cmd.Parameters.Add("@id", OleDb.OleDbType.WChar).Value = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            cmd.ExecuteNonQuery()
            con.Close()

            btn_edit.Enabled = False
            btn_del.Enabled = False
            btn_save.Enabled = True

            MessageBox.Show(msg_str.edit_msg, msg_str.title_msg_info)

            load_data()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the current grid row after a Yes/No confirmation. Choosing No does nothing.
    ''' </summary>
    Private Sub btn_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_del.Click
        Dim msg As Integer = MessageBox.Show("آیا مایل به حذف این ردیف می باشید؟", "دقت نمایید", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If msg = vbYes Then
            Try

                Dim cmd As New OleDb.OleDbCommand
                Dim ds As New DataSet
                Dim da As New OleDb.OleDbDataAdapter

                cmd.CommandText = "delete from tbl_chk  where id=@id"

                cmd.Parameters.Clear()
                ' The row is identified by column 0 of the current row, the same key that
                ' btn_edit_Click uses.
                cmd.Parameters.Add("@id", OleDb.OleDbType.WChar).Value = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value

                connect()
                cmd.Connection = con
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                btn_edit.Enabled = False
                btn_del.Enabled = False
                btn_save.Enabled = True
                MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)
                load_data()
            Catch ex As Exception
                MessageBox.Show(msg_str.error_msg & System.Environment.NewLine & ex.Message, msg_str.title_msg_info)
                con.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Every change to the parent id, whether set by a caller or by a grid click, reloads the rows
    ''' and the total.
    ''' </summary>
    Private Sub lbl_sanad_id_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_sanad_id.TextChanged
        load_data()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        eslah_kol.Show()
        eslah_kol.Focus()
    End Sub

    ''' <summary>
    ''' Reformats the amount with grouping separators and no decimals as the user types. For
    ''' example, 1234567 becomes 1,234,567.
    ''' </summary>
    Private Sub txt_mablagh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_mablagh.TextChanged
        Try
            If txt_mablagh.Text <> "" Then
                ' Setting Text raises this handler again. The second pass formats an already
                ' formatted value to the same string, so the recursion stops there. Text that is
                ' not numeric makes FormatNumber throw, and the catch leaves the text as typed.
                txt_mablagh.Text = FormatNumber(txt_mablagh.Text, 0)
                ' Moves the caret to the end, because replacing Text would otherwise put it back
                ' at the start.
                txt_mablagh.SelectionStart = txt_mablagh.TextLength
            Else
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
