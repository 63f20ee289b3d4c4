' Lists up to 5000 Tbl_cardex rows whose id contains the text in TextBox1, and lets the user edit
' one row's date, amounts and description, or delete rows one at a time or as a checked group.
' Every database step calls connect to set the string on the shared connection, opens it, runs one
' command and closes it again. Edits and deletions also change the tbl_hazine rows linked through
' TIM, then call load_data to rebind the grid. A row click either hands the row to check_sabt when
' that form is visible, or fills the edit boxes and looks up the unit labels that Button4 passes
' to pardakht. The Load handler refers to columns by position, so it depends on the column order
' of the SELECT in load_data.
Imports System.Data.OleDb
Public Class eslah_kol
    ''' <summary>
    ''' One connection is shared by every method. Each method closes it after its command and again
    ''' in its Catch, because opening a connection that is already open throws.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' Holds the table the grid is bound to. The other methods declare a local newConn that hides
    ''' this field, so their lookups leave the grid's data alone.
    ''' </summary>
    Dim newConn As New DataSet
    Private Sub connect()
        ' Only sets the connection string. Each caller opens the connection itself after this.
        con.ConnectionString = connectiondb.con_str
    End Sub
    Sub load_data()
        Try
            Dim newCmd As New OleDbCommand
            Dim adapter = New OleDbDataAdapter
            connect()
            ' Empties the existing table so that Fill replaces the rows instead of adding them
            ' again under the same table name.
            newConn.Clear()
            ' The id filter has wildcards on both sides, so an empty TextBox1 matches every id,
            ' and "12" matches 12, 112 and 1203. Rows come newest date first, with ties broken by
            ' the higher id.
            newCmd.CommandText = "SELECT top 5000 id,vahed_id,tarikh,hazine,variz,sarfasl,tozihat,TIM from Tbl_cardex where id like '%'+@id+'%' order by tarikh desc,id desc"
            newCmd.Parameters.Clear()
            ' OleDb binds parameters by position, not by name, so the order of the Add calls must
            ' match the order of the placeholders.
            newCmd.Parameters.Add("@id", OleDbType.WChar).Value = TextBox1.Text
            newCmd.Connection = con
            adapter.SelectCommand = newCmd
            adapter.SelectCommand.Connection = con
            con.Open()
            adapter.Fill(newConn, "Tbl_cardex")
            con.Close()
            DataGridView1.DataSource = newConn
            DataGridView1.DataMember = "Tbl_cardex"
            ' Runs after binding so that every row exists. Rows whose vahed_id is 999999 take
            ' Panel2's colour and all other rows take Panel1's.
            For i As Integer = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Item("vahed_id", i).Value = 999999 Then
                    DataGridView1.Rows.Item(i).DefaultCellStyle.BackColor = Panel2.BackColor
                Else
                    DataGridView1.Rows.Item(i).DefaultCellStyle.BackColor = Panel1.BackColor
                End If
            Next i
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub

    Private Sub eslah_kol_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        load_data()
        With Me.DataGridView1
            ' The indexes follow the SELECT order: 0 id, 1 vahed_id, 2 tarikh, 3 hazine, 4 variz,
            ' 5 sarfasl, 6 tozihat, 7 TIM. "N0" shows 1234567 with group separators and no
            ' decimals.
            .Columns(7).Visible = False
            .Columns(1).Visible = False
            .Columns(0).HeaderText = "شناسه"
            .Columns(2).HeaderText = "تاریخ"
            .Columns(3).HeaderText = "بدهکار"
            .Columns(4).HeaderText = "بستانکار"
            .Columns(5).HeaderText = "سرفصل"
            .Columns(6).HeaderText = "توضیحات"
            .Columns(6).Width = 140
            .Columns(3).DefaultCellStyle.Format = "N0"
            .Columns(4).DefaultCellStyle.Format = "N0"
        End With

        ' Added after load_data has bound the data, so this unbound column comes after all eight
        ' data columns. Button3 finds it by its name "chk".
        Dim checkColumn As New DataGridViewCheckBoxColumn
        DataGridView1.Columns.Add(checkColumn)
        checkColumn.HeaderText = "انتخاب"
        checkColumn.Name = "chk"
        checkColumn.Width = 60
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to CellClick. It works in one of two modes,
    ''' depending on whether check_sabt is visible.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim index As Integer
        index = DataGridView1.CurrentRow.Index
        ' In picker mode it sends the id and "sarfasl-tozihat" (columns 5 and 6) to check_sabt,
        ' hides this form and leaves the edit boxes untouched.
        If check_sabt.Visible Then
            check_sabt.lbl_sanad_id.Text = DataGridView1.Item("id", DataGridView1.CurrentRow.Index).Value
            check_sabt.lbl_sanad_moshakhasat.Text = DataGridView1.Item(5, index).Value & "-" & DataGridView1.Item(6, index).Value
            Me.Hide()
            Exit Sub
        End If
        ' Button1 reads these boxes back. TextBox5 shows sarfasl, but neither update writes it.
        TextBox2.Text = DataGridView1.Item("tarikh", index).Value
        TextBox3.Text = DataGridView1.Item("hazine", index).Value
        TextBox4.Text = DataGridView1.Item("variz", index).Value
        TextBox5.Text = DataGridView1.Item("sarfasl", index).Value
        TextBox6.Text = DataGridView1.Item("tozihat", index).Value
        ' For this vahed_id no unit lookup runs, so lbl_vahed_name and lbl_vahed_id keep the
        ' values from the previous click.
        If DataGridView1.Item("vahed_id", index).Value = 999999 Then
            Exit Sub
        End If
        DataGridView1.Rows.Item(index).DefaultCellStyle.BackColor = Panel1.BackColor
        Try
            Dim newConn As New DataSet
            Dim newCmd As New OleDbCommand
            Dim adapter = New OleDbDataAdapter
            connect()
            newConn.Clear()
            newCmd.CommandText = "SELECT id,vahed_no,nam,block,tabaghe from Tbl_vahed_ha where id=@id"
            newCmd.Parameters.Clear()
            newCmd.Parameters.Add("@id", OleDbType.WChar).Value = DataGridView1.Item("vahed_id", index).Value
            newCmd.Connection = con
            adapter.SelectCommand = newCmd
            adapter.SelectCommand.Connection = con
            con.Open()
            adapter.Fill(newConn, "Tbl_vahed_ha")
            con.Close()
            ' The label is built from nam, block, tabaghe and vahed_no (items 2, 3, 4, 1). If no
            ' unit matches, Rows(0) throws and the Catch shows the message.
            lbl_vahed_name.Text = newConn.Tables(0).Rows(0).Item(2) & " بلوک " & newConn.Tables(0).Rows(0).Item(3) & " طبقه " & newConn.Tables(0).Rows(0).Item(4) & " واحد " & newConn.Tables(0).Rows(0).Item(1)
            lbl_vahed_id.Text = newConn.Tables(0).Rows(0).Item(0)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            con.Close()
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim newConn As New DataSet
            Dim newCmd As New OleDbCommand
            Dim adapter = New OleDbDataAdapter
            ' The entry is updated by id here. The matching expense row below is updated through
            ' TIM. A failure in this block is shown, and the expense update does not run.
            newCmd.CommandText = "update Tbl_cardex set  tarikh=@tarikh, hazine=@hazine ,variz=@variz ,tozihat=@tozihat where id=@id"
            newCmd.Parameters.Clear()
            newCmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = TextBox2.Text
            newCmd.Parameters.Add("@hazine", OleDbType.WChar).Value = TextBox3.Text
            newCmd.Parameters.Add("@variz", OleDbType.WChar).Value = TextBox4.Text
            ' Any existing prefix is removed before the prefix is added, so a row edited many
            ' times still carries it only once.
            newCmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = "اصلاح شده " & Replace(TextBox6.Text, "اصلاح شده ", "")
            ' The id is read from the grid's current row at the moment of the click.
            newCmd.Parameters.Add("@id", OleDbType.WChar).Value = DataGridView1.Item("id", DataGridView1.CurrentRow.Index).Value
            connect()
            newCmd.Connection = con
            con.Open()
            newCmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            con.Close()
            Exit Sub
        End Try
        Try
            Dim newConn As New DataSet
            Dim newCmd As New OleDbCommand
            Dim adapter = New OleDbDataAdapter
            ' mablagh takes the hazine box (TextBox3). The variz value is not copied to
            ' tbl_hazine.
            newCmd.CommandText = "update tbl_hazine set  tarikh=@tarikh, mablagh=@mablagh ,tozihat=@tozihat where TIM=@TIM"
            newCmd.Parameters.Clear()
            newCmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = TextBox2.Text
            newCmd.Parameters.Add("@mablagh", OleDbType.WChar).Value = TextBox3.Text
            newCmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = "اصلاح شده " & Replace(TextBox6.Text, "اصلاح شده ", "")
            newCmd.Parameters.Add("@TIM", OleDbType.WChar).Value = DataGridView1.Item("TIM", DataGridView1.CurrentRow.Index).Value
            connect()
            newCmd.Connection = con
            con.Open()
            newCmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            ' Reloads before the boxes are cleared. Clearing TextBox1 when it held text fires
            ' TextChanged, which runs load_data again with no filter.
            load_data()
            TextBox1.Text = ""
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox4.Text = ""
            TextBox5.Text = ""
            TextBox6.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            con.Close()
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim msg_del As Integer = MessageBox.Show("آیا مایل به حذف این ردیف می باشید؟", "دقت نمایید", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If msg_del = DialogResult.No Then Exit Sub
        Try
            Dim newConn As New DataSet
            Dim newCmd As New OleDbCommand
            Dim adapter = New OleDbDataAdapter
            ' The Tbl_cardex row is deleted first. The grid still shows that row until load_data,
            ' so its sarfasl and TIM can still be read for the second delete.
            newCmd.CommandText = "delete from Tbl_cardex  where id=@id"
            newCmd.Parameters.Clear()
            newCmd.Parameters.Add("@id", OleDbType.WChar).Value = DataGridView1.Item("id", DataGridView1.CurrentRow.Index).Value
            connect()
            newCmd.Connection = con
            con.Open()
            newCmd.ExecuteNonQuery()
            con.Close()
            ' The same command object is reused, and Parameters.Clear stops @id from being bound
            ' to the new placeholders.
            newCmd.CommandText = "delete from tbl_hazine  where sarfasl=@sarfasl and TIM=@TIM"
            newCmd.Parameters.Clear()
            newCmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = DataGridView1.Item("sarfasl", DataGridView1.CurrentRow.Index).Value
            newCmd.Parameters.Add("@TIM", OleDbType.WChar).Value = DataGridView1.Item("TIM", DataGridView1.CurrentRow.Index).Value
            connect()
            newCmd.Connection = con
            con.Open()
            newCmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)
            load_data()
            TextBox1.Text = ""
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox4.Text = ""
            TextBox5.Text = ""
            TextBox6.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            con.Close()
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim msg_del As Integer = MessageBox.Show("آیا مایل به حذف ردیفهای انتخاب شده می باشید؟", "دقت نمایید", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If msg_del = DialogResult.No Then Exit Sub

        ' Every checked row gets its own Try, so a failure is reported and the loop moves on. The
        ' grid is not reloaded inside the loop, so the indexes stay valid. An unchecked cell holds
        ' Nothing, which compares as False.
        For i As Integer = 0 To DataGridView1.RowCount - 1
            If DataGridView1.Item("chk", i).Value = True Then
                Try
                    Dim newConn As New DataSet
                    Dim newCmd As New OleDbCommand
                    Dim adapter = New OleDbDataAdapter
                    newCmd.CommandText = "delete from Tbl_cardex  where id=@id"
                    newCmd.Parameters.Clear()
                    newCmd.Parameters.Add("@id", OleDbType.WChar).Value = DataGridView1.Item("id", i).Value
                    connect()
                    newCmd.Connection = con
                    con.Open()
                    newCmd.ExecuteNonQuery()
                    con.Close()
                    ' The group delete finds expense records by sarfasl plus TIM, like the single
                    ' delete.
                    newCmd.CommandText = "delete from tbl_hazine  where sarfasl=@sarfasl and TIM=@TIM"
                    newCmd.Parameters.Clear()
                    newCmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = DataGridView1.Item("sarfasl", i).Value
                    newCmd.Parameters.Add("@TIM", OleDbType.WChar).Value = DataGridView1.Item("TIM", i).Value
                    connect()
                    newCmd.Connection = con
                    con.Open()
                    newCmd.ExecuteNonQuery()
                    con.Close()


                    TextBox2.Text = ""
                    TextBox3.Text = ""
                    TextBox4.Text = ""
                    TextBox5.Text = ""
                    TextBox6.Text = ""
                Catch ex As Exception
                    con.Close()
                    MessageBox.Show(ex.Message)
                End Try
            End If
        Next
        TextBox1.Text = ""
        ' This message and the reload run after the loop, even when some rows failed.
        MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)
        load_data()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        pardakht.Show()
        pardakht.Focus()
        ' These labels come from the last unit lookup in the row-click handler. They are set
        ' before pardakht.load_data runs, so that call sees them.
        pardakht.lbl_vahed_id.Text = lbl_vahed_id.Text
        pardakht.lbl_name.Text = lbl_vahed_name.Text
        pardakht.load_data()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Runs on every keystroke, so each character triggers a new query and a new grid binding.
        load_data()
    End Sub
End Class
