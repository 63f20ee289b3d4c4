Imports System.Data.OleDb
Public Class pardakht
    Dim con As New OleDbConnection
    ''' <summary>
    ''' Sets the connection string on the shared connection from connectiondb.con_str. Every handler
    ''' calls it before opening the connection.
    ''' </summary>
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub
    ''' <summary>
    ''' Reloads every ledger row for the unit in lbl_vahed_id, newest tarikh first, and binds them
    ''' to the grid. It then colours each row and fills the expense, payment and balance labels.
    ''' Every insert, delete and update handler calls it afterwards.
    ''' </summary>
    Public Sub load_data()
        Try
            Dim Ds As New DataSet
            Dim Cmd As New OleDbCommand
            Dim Da As New OleDbDataAdapter
            connect()
            Ds.Clear()
            Cmd.CommandText = "SELECT id,vahed_id,tarikh,hazine,variz,sarfasl,tozihat,sh_fish from Tbl_cardex where vahed_id=@vahed_id order by tarikh desc"
            Cmd.Parameters.Clear()
            ' OleDb binds parameters by position, not by name, so this single value fills
            ' @vahed_id in the query even though it is added under another name.
            Cmd.Parameters.Add("@nam", OleDbType.WChar).Value = lbl_vahed_id.Text.ToString
            Cmd.Connection = con
            Da.SelectCommand = Cmd
            Da.SelectCommand.Connection = con
            con.Open()
            Da.Fill(Ds, "Tbl_cardex")
            con.Close()
            ' The grid's column indexes follow the SELECT order: 0 id, 1 vahed_id, 2 tarikh, 3
            ' hazine, 4 variz, 5 sarfasl, 6 tozihat, 7 sh_fish. The other handlers read cells by
            ' these indexes.
            DataGridView1.DataSource = Ds
            DataGridView1.DataMember = "Tbl_cardex"
            With DataGridView1
                .Columns(1).Visible = False
                .Columns(0).HeaderText = "شماره سند"
                .Columns(2).HeaderText = "تاریخ"
                .Columns(3).HeaderText = "هزینه"
                .Columns(4).HeaderText = "واریزی"
                .Columns(5).HeaderText = "سرفصل"
                .Columns(6).HeaderText = "توضیحات"
                .Columns(7).HeaderText = "ش فیش/چک"
                .Columns(0).FillWeight = 70
                .Columns(6).FillWeight = 160

                .Columns(3).DefaultCellStyle.Format = "N0"
                .Columns(4).DefaultCellStyle.Format = "N0"
            End With
            ' Cell values are converted implicitly to Integer as they are summed. For example,
            ' rows with hazine 500 and 0 and variz 0 and 300 give s_hazine 500, s_pardakht 300 and
            ' a balance of -200.
            Dim s_hazine As Integer = 0
            Dim s_pardakht As Integer = 0
            For i As Integer = 0 To DataGridView1.RowCount - 1
                s_hazine += DataGridView1.Item(3, i).Value
                s_pardakht += DataGridView1.Item(4, i).Value
                ' A row with a positive hazine takes the expense label's colour, and any other row
                ' takes the payment label's colour. The designer colours of those two labels
                ' therefore drive the row colours.
                If DataGridView1.Item(3, i).Value > 0 Then   ''  هزینه یا پرداخت
                    DataGridView1.Rows(i).DefaultCellStyle.ForeColor = lbl_s_hazine.ForeColor
                Else
                    DataGridView1.Rows(i).DefaultCellStyle.ForeColor = lbl_s_pardakht.ForeColor
                End If
            Next
            lbl_s_hazine.Text = s_hazine
            lbl_s_pardakht.Text = s_pardakht
            lbl_s_vaziyat.Text = s_pardakht - s_hazine
            ' The label text is compared to zero while it is still an unformatted number.
            ' FormatNumber adds group separators only afterwards. A negative balance is shown in
            ' the expense colour.
            If lbl_s_vaziyat.Text < 0 Then
                lbl_s_vaziyat.ForeColor = lbl_s_hazine.ForeColor
            Else
                lbl_s_vaziyat.ForeColor = lbl_s_pardakht.ForeColor
            End If
            ' Label3 takes the same colour as the balance, so the caption and its value match.
            Label3.ForeColor = lbl_s_vaziyat.ForeColor
            lbl_s_hazine.Text = FormatNumber(lbl_s_hazine.Text, 0)
            lbl_s_pardakht.Text = FormatNumber(lbl_s_pardakht.Text, 0)
            lbl_s_vaziyat.Text = FormatNumber(lbl_s_vaziyat.Text, 0)
        Catch ex As Exception
            ' A failure in any step lands here. The connection is closed again because the fill
            ' may have left it open.
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub
    Private Sub pardakht_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The icon and the current date come from the main form. txt_date supplies the tarikh of
        ' new entries.
        Me.Icon = main.Icon
        txt_date.Text = main.lbl_date.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Opens vahed_search as a non-modal window. This handler neither changes lbl_vahed_id nor
        ' reloads the grid itself.
        vahed_search.Show()
        vahed_search.Focus()
    End Sub

    Private Sub txt_mablagh_TextChanged(sender As Object, e As EventArgs) Handles txt_mablagh.TextChanged
        Try
            If txt_mablagh.Text <> "" Then
                ' Regroups the amount on every edit, for example 12345 becomes 12,345 with a comma
                ' separator. The insert handlers strip both "," and "،" before saving for this
                ' reason.
                txt_mablagh.Text = FormatNumber(txt_mablagh.Text, 0)
                ' Assigning Text puts the caret at the start, so it is moved back to the end for
                ' further typing.
                txt_mablagh.SelectionStart = txt_mablagh.TextLength
            Else
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles double-clicks. A row with variz 0 whose sarfasl differs from the one written by
    ''' Button2_Click opens in eslah_kol by its id. Payments and debt entries are instead offered
    ''' for deletion.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Dim index As Integer = DataGridView1.CurrentRow.Index
        If DataGridView1.Item(4, index).Value = 0 And DataGridView1.Item(5, index).Value <> "ثبت بصورت بدهکاری" Then  ' اگر مبلغ پرداختی صفر بود و بدهکاری هم نبود
            eslah_kol.TextBox1.Text = DataGridView1.Item(0, index).Value
            eslah_kol.Show()
            eslah_kol.Focus()
        Else
            Dim b As Integer = MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz)
            ' With OkCancel, MsgBox returns 1 when the user chooses OK.
            If b = 1 Then
                Dim Ds As New DataSet
                Dim Cmd As New OleDbCommand
                Dim Da As New OleDbDataAdapter
                Cmd.CommandText = "DELETE from Tbl_cardex  where id=@id"
                Cmd.Parameters.Clear()
                Cmd.Parameters.Add("@id", OleDbType.WChar).Value = DataGridView1.Item(0, index).Value.ToString
                connect()
                Cmd.Connection = con
                Try
                    con.Open()
                    Cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
                    con.Close()
                    ' When the delete fails, the success message and the reload are skipped.
                    Exit Sub
                End Try
                MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)
                load_data()

            End If
        End If
    End Sub
    ''' <summary>
    ''' Records a debt entry: the cleaned amount goes into hazine, variz is "0", and sarfasl is
    ''' fixed. For example, "12,345" is stored as "12345".
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Dim Ds As New DataSet
            Dim Cmd As New OleDbCommand
            Dim Da As New OleDbDataAdapter
            Cmd.CommandText = "insert into Tbl_cardex ( vahed_id, sarfasl, hazine, variz, tarikh, tozihat, sh_fish ) values (@vahed_id,@sarfasl,@hazine,@variz,@tarikh,@tozihat,@sh_fish )"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@vahed_id", OleDbType.WChar).Value = lbl_vahed_id.Text
            Cmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = "ثبت بصورت بدهکاری"
            Cmd.Parameters.Add("@hazine", OleDbType.WChar).Value = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "").ToString
            Cmd.Parameters.Add("@variz", OleDbType.WChar).Value = "0"
            Cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
            Cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozihat.Text.ToString
            Cmd.Parameters.Add("@sh_fish", OleDbType.WChar).Value = txt_sh_fish.Text.ToString
            connect()
            Cmd.Connection = con
            con.Open()
            Cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            load_data()
            txt_date.Focus()
        Catch ex As Exception
            ' The numeric prefix lets this handler's error be told apart from the other handlers'
            ' errors.
            MessageBox.Show("4511" & msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Only one of the two insert buttons is enabled at a time. Checked allows a debt entry,
        ' unchecked allows a payment.
        If CheckBox1.Checked = True Then
            Button2.Enabled = True
            btn_sabt.Enabled = False
        Else
            Button2.Enabled = False
            btn_sabt.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Records a payment: the amount goes into variz, hazine is "0", and the bank id comes from
    ''' lbl_bank_id. It then fetches the new id, reloads the grid, selects the new row and
    ''' optionally prints it.
    ''' </summary>
    Private Sub btn_sabt_Click(sender As Object, e As EventArgs) Handles btn_sabt.Click
        Try
            Dim Ds As New DataSet
            Dim Cmd As New OleDbCommand
            Dim Da As New OleDbDataAdapter
            Cmd.CommandText = "insert into Tbl_cardex ( vahed_id, sarfasl, hazine, variz, tarikh, tozihat, sh_fish, tbl_bank_name_id ) values (@vahed_id,@sarfasl,@hazine,@variz,@tarikh,@tozihat,@sh_fish,@tbl_bank_name_id )"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@vahed_id", OleDbType.WChar).Value = lbl_vahed_id.Text
            Cmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = "پرداخت"
            Cmd.Parameters.Add("@hazine", OleDbType.WChar).Value = "0"
            Cmd.Parameters.Add("@variz", OleDbType.WChar).Value = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "").ToString
            Cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
            Cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozihat.Text.ToString
            Cmd.Parameters.Add("@sh_fish", OleDbType.WChar).Value = txt_sh_fish.Text.ToString
            Cmd.Parameters.Add("@tbl_bank_name_id", OleDbType.WChar).Value = lbl_bank_id.Text.ToString
            connect()
            Cmd.Connection = con
            con.Open()
            Cmd.ExecuteNonQuery()
            ' @@IDENTITY is scoped to the connection, so it is read on the same open connection
            ' straight after the insert. The parameters are cleared because this query takes none.
            Cmd.CommandText = "SELECT @@IDENTITY"
            Cmd.Parameters.Clear()
            Dim new_id As String = Convert.ToString(Cmd.ExecuteScalar())
            con.Close()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            ' The grid is reloaded before printing, and the saved row is made current so the
            ' receipt uses it.
            load_data()
            For i As Integer = 0 To DataGridView1.RowCount - 1
                ' Ids are compared as strings on both sides. If no row matches, the current row
                ' stays wherever the rebind left it.
                If Convert.ToString(DataGridView1.Item(0, i).Value) = new_id Then DataGridView1.CurrentCell = DataGridView1.Item(0, i)
            Next
            txt_date.Focus()

            Dim index As Integer = DataGridView1.CurrentRow.Index
            Dim a As Integer = MsgBox("آیا مایل به چاپ این رسید می باشید؟", MsgBoxStyle.OkCancel, msg_str.title_msg_info)
            If a = 1 Then
                ' btn_print reads the current row's id, which the loop above set to the new entry.
                btn_print.PerformClick()

            End If

        Catch ex As Exception
            MessageBox.Show("4511" & msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Handles single clicks. It shows the edit panel with the clicked row's document number,
    ''' tozihat and sh_fish. Errors, such as having no current row, are ignored.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            TextBox1.Visible = True
            TextBox2.Visible = True
            Label9.Visible = True
            Label8.Visible = True
            Label7.Visible = False
            Button3.Visible = True
            Label8.Text = "سند شماره: " & DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            TextBox1.Text = Convert.ToString(DataGridView1.Item(6, DataGridView1.CurrentRow.Index).Value)  ''  توضیحات
            TextBox2.Text = Convert.ToString(DataGridView1.Item(7, DataGridView1.CurrentRow.Index).Value)   ''  ش فیش
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            Dim Ds As New DataSet
            Dim Cmd As New OleDbCommand
            Dim Da As New OleDbDataAdapter
            ' The parameters below are added in the same order as the placeholders, because OleDb
            ' matches them by position.
            Cmd.CommandText = "update Tbl_cardex set tozihat =@tozihat ,sh_fish=@sh_fish where id=@id"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = TextBox1.Text.ToString
            Cmd.Parameters.Add("@sh_fish", OleDbType.WChar).Value = TextBox2.Text.ToString
            ' The id is taken before load_data rebinds the grid, so the update targets the row
            ' that was selected.
            Cmd.Parameters.Add("@id", OleDbType.WChar).Value = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            connect()
            Cmd.Connection = con
            con.Open()
            Cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            load_data()
            txt_date.Focus()
            ' After saving, the edit panel is cleared and hidden until the next cell click.
            TextBox1.Text = ""
            TextBox1.Visible = False
            TextBox2.Visible = False
            Label9.Visible = False
            Label8.Visible = False
            Label7.Visible = False
            Button3.Visible = False
        Catch ex As Exception
            MessageBox.Show("4531" & msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        ' The complex name from the main form is saved to settings before the receipt form is
        ' opened.
        My.Settings.name = main.lbl_name_mojtame.Text
        My.Settings.Save()
        ' TextBox1 receives the current row's id before the report's Button1 is clicked, so that
        ' click sees the id.
        rep_resid_pardakht.TextBox1.Text = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
        rep_resid_pardakht.Show()
        rep_resid_pardakht.Focus()
        rep_resid_pardakht.Button1.PerformClick()
    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        ' Opens bank_search as a non-modal window. This handler does not set lbl_bank_id itself.
        bank_search.Show()
        bank_search.Focus()
    End Sub
End Class
