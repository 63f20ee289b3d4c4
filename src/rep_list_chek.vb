''' <summary>
''' A form that lists rows of tbl_chk in a grid and filters them as the user types into seven text
''' boxes. Form load and every filter box's TextChanged handler call load_data, which builds a
''' parameterised LIKE query, fills a new DataSet and rebinds and restyles the grid. The shared
''' connection gets its connection string from connectiondb.con_str before each open.
''' Double-clicking a row opens check_sabt with that row's second column, and Button1 opens
''' rep_list_check_chap.
''' </summary>
Public Class rep_list_chek
    ''' <summary>
    ''' Shared by connect and load_data, and opened and closed within each load.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection


    Private Sub connect()

        ' Only sets the connection string; load_data opens the connection itself.
        con.ConnectionString = connectiondb.con_str


    End Sub

    Private Sub rep_list_chek_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        load_data()
    End Sub


    Private Sub load_data()

        Try

            Dim ds As New DataSet
            Dim cmd As New OleDb.OleDbCommand
            Dim adp As New OleDb.OleDbDataAdapter


            connect()
            ds.Clear()

            ' Each value is wrapped in '%', so an empty box becomes '%%' and matches any non-null
            ' value in that column. A box holding "12" matches any value containing 12.
            cmd.CommandText = "SELECT * From tbl_chk where tbl_cardex_id like '%'+@tbl_cardex_id+'%' and tarikh like '%'+@tarikh+'%' and bank like '%'+@bank+'%' and mablagh like '%'+@mablagh+'%' and sader like '%'+@sader+'%' and daryaft like '%'+@daryaft+'%' and tozih like '%'+@tozih+'%' order by tarikh desc"

            ' OleDb binds parameters by position, not by name, so these Add calls must follow the
            ' order of the placeholders in the query.
            cmd.Parameters.Clear() 
            cmd.Parameters.Add("@tbl_cardex_id", OleDb.OleDbType.WChar).Value = lbl_sanad_id.Text.ToString
            cmd.Parameters.Add("@tarikh", OleDb.OleDbType.WChar).Value = txt_date.Text.ToString
            cmd.Parameters.Add("@bank", OleDb.OleDbType.WChar).Value = txt_bank.Text.ToString
            cmd.Parameters.Add("@mablagh", OleDb.OleDbType.WChar).Value = txt_mablagh.Text.ToString
            cmd.Parameters.Add("@sader", OleDb.OleDbType.WChar).Value = txt_sader.Text.ToString
            cmd.Parameters.Add("@daryaft", OleDb.OleDbType.WChar).Value = txt_daryaft.Text.ToString
            cmd.Parameters.Add("@tozih", OleDb.OleDbType.WChar).Value = txt_tozih.Text.ToString

            cmd.Connection = con
            adp.SelectCommand = cmd
            adp.SelectCommand.Connection = con
            con.Open()
            ' The table name given here must match the DataMember set on the grid below.
            adp.Fill(ds, "tbl_chk")
            con.Close()

            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_chk"

            With DataGridView1
                ' Columns are addressed by index and depend on the column order returned by SELECT
                ' *. Column 0 is hidden, and columns 1 to 7 get fixed widths and headers.
                .Columns(0).Visible = False 
                .Columns(1).Width = 90
                .Columns(2).Width = 120
                .Columns(3).Width = 141
                .Columns(4).Width = 145
                .Columns(5).Width = 145
                .Columns(6).Width = 145
                .Columns(7).Width = 145

                .Columns(1).HeaderText = "سند مرجع"
                .Columns(2).HeaderText = "تاریخ"
                .Columns(3).HeaderText = "بانک"
                .Columns(4).HeaderText = "مبلغ"
                .Columns(5).HeaderText = "صادر کننده"
                .Columns(6).HeaderText = "دریافت کننده"
                .Columns(7).HeaderText = "توضیحات"

                ' "N0" shows group separators and no decimals, for example 1500000 as 1,500,000,
                ' but only when the column holds numbers.
                .Columns(4).DefaultCellStyle.Format = "N0"

            End With

        Catch ex As Exception

            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            ' Closing here lets the next keystroke's load open the connection again.
            con.Close()

        End Try

    End Sub

    Private Sub lbl_sanad_id_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_sanad_id.TextChanged
        ' Each keystroke in any filter box reruns the whole query.
        load_data()
    End Sub

    Private Sub txt_daryaft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_daryaft.TextChanged
        load_data()
    End Sub

    Private Sub txt_sader_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_sader.TextChanged
        load_data()
    End Sub

    Private Sub txt_mablagh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_mablagh.TextChanged
        load_data()
    End Sub

    Private Sub txt_bank_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_bank.TextChanged
        load_data()

    End Sub


    Private Sub txt_tozih_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_tozih.TextChanged
        load_data()
    End Sub


    Private Sub txt_date_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_date.TextChanged
        load_data()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick

        ' Double-clicking when there is no current row does nothing.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        check_sabt.Show()
        check_sabt.Focus()
        ' Hands the row's column 1 value to check_sabt as text.
        check_sabt.lbl_sanad_id.Text = CStr(DataGridView1.Item(1, DataGridView1.CurrentRow.Index).Value)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        rep_list_check_chap.Show()
        rep_list_check_chap.Focus()

    End Sub
End Class
