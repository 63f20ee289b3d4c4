Imports System.Data.OleDb

''' <summary>
''' The complex's bank accounts (tbl_bank_name). bank_search offers the rows listed here.
''' </summary>
Public Class banks
    ''' <summary>
    ''' A single connection shared by every handler on this form. Each use opens and closes it
    ''' within the same call.
    ''' </summary>
    Dim con As New OleDbConnection
    Private Sub connect()
        ' ConnectionString can only be set while the connection is closed, so every path closes
        ' con before the next connect().
        con.ConnectionString = connectiondb.con_str
    End Sub
    ''' <summary>
    ''' Reads all accounts into a new DataSet and rebinds the grid to it, so after a save, edit or
    ''' delete the grid shows the table as it now is.
    ''' </summary>
    Public Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim sda As New OleDbDataAdapter

            connect()
            ds.Clear()
            ' Column 0 is the id, 1 the bank name and 2 the account number: the click handler
            ' reads the cells by these indexes.
            cmd.CommandText = "SELECT id,bank_name,bank_hesab_no From tbl_bank_name"
            cmd.Parameters.Clear()
            cmd.Connection = con
            sda.SelectCommand = cmd
            sda.SelectCommand.Connection = con
            con.Open()
            sda.Fill(ds, "tbl_bank_name")
            con.Close()
            ' The grid's columns are generated from the result set, so the index-based settings
            ' below depend on the SELECT's column order.
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_bank_name"

            With DataGridView1
                ' The id column stays in the grid but is hidden, because the click handler copies
                ' it into lbl_id for edit and delete.
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "نام بانک"
                .Columns(2).HeaderText = "شماره حساب"
            End With
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            ' Closing a connection that is already closed does nothing, so this line works whether
            ' the failure came before or after Open.
            con.Close()
        End Try
    End Sub

    Private Sub banks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        load_data()
    End Sub

    ''' <summary>
    ''' Returns the form to add mode, with empty fields and only Save enabled. lbl_id keeps the last
    ''' id, but Edit and Delete are disabled, so that id is not used.
    ''' </summary>
    Private Sub clear_form()
        txt_bank_name.Text = ""
        txt_hesab_no.Text = ""
        btn_save.Enabled = True
        btn_edit.Enabled = False
        btn_del.Enabled = False
    End Sub

    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        ' Or evaluates both sides, and an empty field in either one stops the insert.
        If txt_bank_name.Text = "" Or txt_hesab_no.Text = "" Then
            MessageBox.Show("لطفا اطلاعات  را بصورت کامل وارد نمایید", msg_str.title_msg_buzz)
        Else
            Try
                Dim cmd As New OleDbCommand
                ' OleDb binds parameters by position, so the Add calls follow the column list.
                cmd.CommandText = "INSERT into tbl_bank_name (bank_name, bank_hesab_no) values (@bank_name, @bank_hesab_no)"
                cmd.Parameters.Clear()
                ' Both values are trimmed before they are stored. The id is not part of the
                ' insert.
                cmd.Parameters.Add("@bank_name", OleDbType.WChar).Value = txt_bank_name.Text.Trim
                cmd.Parameters.Add("@bank_hesab_no", OleDbType.WChar).Value = txt_hesab_no.Text.Trim
                connect()
                cmd.Connection = con
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                ' The form is reset and the grid reloaded before the confirmation message appears.
                clear_form()
                load_data()
                MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            Catch ex As Exception
                MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
                con.Close()
            End Try
        End If
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A click with no current row throws and is ignored.
        Try
            Dim irow As Integer = DataGridView1.CurrentRow.Index
            ' Cells are read by the SELECT's positions: 0 is the id, 1 the bank name and 2 the
            ' account number. A DBNull cell becomes an empty string.
            lbl_id.Text = DataGridView1.Item(0, irow).Value.ToString
            txt_bank_name.Text = DataGridView1.Item(1, irow).Value.ToString
            txt_hesab_no.Text = DataGridView1.Item(2, irow).Value.ToString

            ' While a row is selected, the loaded values can only be edited or deleted.
            btn_save.Enabled = False
            btn_edit.Enabled = True
            btn_del.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btn_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_edit.Click
        ' Uses the same completeness check as saving.
        If txt_bank_name.Text = "" Or txt_hesab_no.Text = "" Then
            MessageBox.Show("لطفا اطلاعات  را بصورت کامل وارد نمایید", msg_str.title_msg_buzz)
        Else
            Try
                Dim cmd As New OleDbCommand
                ' Parameters are added in placeholder order because OleDb binds them by position,
                ' so @id comes last to match the WHERE clause.
                cmd.CommandText = "update tbl_bank_name set bank_name=@bank_name, bank_hesab_no=@bank_hesab_no where id=@id"
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@bank_name", OleDbType.WChar).Value = txt_bank_name.Text.Trim
                cmd.Parameters.Add("@bank_hesab_no", OleDbType.WChar).Value = txt_hesab_no.Text.Trim
                ' lbl_id holds the id copied from the clicked row, and it is sent as text.
                cmd.Parameters.Add("@id", OleDbType.WChar).Value = lbl_id.Text
                connect()
                cmd.Connection = con
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                ' Here the message shows before the grid is reloaded and the form goes back to add
                ' mode.
                MessageBox.Show(msg_str.edit_msg, msg_str.title_msg_info)
                load_data()
                clear_form()
            Catch ex As Exception
                MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
                con.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Deletes the row whose id the last row click put in lbl_id. The button is enabled only by a
    ''' row click, and clear_form disables it again after the delete.
    ''' </summary>
    Private Sub btn_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_del.Click
        Try
            Dim result As Integer = MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz)
            ' MsgBox returns 1 for OK. Any other answer leaves the row in place.
            If result = 1 Then
                Dim cmd As New OleDbCommand
                cmd.CommandText = "DELETE from tbl_bank_name where id=@id"
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@id", OleDbType.WChar).Value = lbl_id.Text
                connect()
                cmd.Connection = con
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)
                load_data()
                clear_form()
            End If
        Catch ex As Exception
            ' Failures here and in edit use the warning caption, while save uses the info caption.
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub
End Class
