' Records money paid into or taken out of the complex's bank accounts as rows in Tbl_cardex, and
' lists those rows with a net total. Each entry is saved under the fixed unit id 999999. The first
' ComboBox1 item is saved straight away as a deposit. Any other item is a withdrawal, which is
' first checked against the balance that the mande_bank form computes. When CheckBox1 is ticked, a
' second row for the chosen unit repeats the amount in the opposite column. Every database step
' sets up and opens the one shared connection through connect(), and ends by calling load_data to
' refill the grid and the total.
Imports System.Data.OleDb
Public Class variz_bardasht

    ''' <summary>
    ''' The single connection that every method here uses. Each step opens and closes it itself, and
    ''' the Catch blocks close it too, so it is closed again before the next connect() call sets its
    ''' string.
    ''' </summary>
    Dim con As New OleDbConnection

    ''' <summary>
    ''' Assigns the shared con_str before each Open. It must run while the connection is closed,
    ''' which is why every error path closes con.
    ''' </summary>
    Private Sub connect()
        con.ConnectionString = con_str
    End Sub

    ''' <summary>
    ''' Refills DataGridView1 from Tbl_cardex, renames and sizes the columns by position, and then
    ''' totals the grid into lbl_s_hazine. Any failure is reported in a message box and the
    ''' connection is closed.
    ''' </summary>
    Public Sub load_data()
        Try

            Dim cmd As New OleDbCommand
            Dim ds As New DataSet
            Dim da As New OleDbDataAdapter

            connect()
            ds.Clear()

            ' Selects unit rows whose hazine is 0, plus complex rows (vahed_id 999999) with
            ' non-negative amounts, newest date first and then highest id. Because of the LEFT
            ' JOIN, rows with no matching unit are still listed.
            cmd.CommandText = "SELECT Tbl_cardex.id, (tbl_vahed_ha.nam & tbl_vahed_ha.vahed_no) as nam , Tbl_cardex.vahed_id, Tbl_cardex.sarfasl, Tbl_cardex.hazine, Tbl_cardex.variz, Tbl_cardex.tarikh, Tbl_cardex.tozihat, Tbl_cardex.sh_fish FROM Tbl_cardex LEFT JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id WHERE (((Tbl_cardex.vahed_id)>0) AND ((Tbl_cardex.hazine)=0)) OR (((Tbl_cardex.vahed_id)=999999) AND ((Tbl_cardex.hazine)>=0) AND ((Tbl_cardex.variz)>=0)) order by tarikh desc, Tbl_cardex.id desc"
            cmd.Parameters.Clear()

            cmd.Parameters.Add("@vahed_id", OleDbType.WChar).Value = "999999"

            cmd.Connection = con
            da.SelectCommand = cmd
            da.SelectCommand.Connection = con
            con.Open()
            da.Fill(ds, "Tbl_cardex")
            con.Close()
            ' The column indexes below follow the SELECT order: 0 id, 1 nam, 2 vahed_id, 3
            ' sarfasl, 4 hazine, 5 variz, 6 tarikh, 7 tozihat, 8 sh_fish. Changing the query's
            ' column order would mislabel the columns and break the sum that follows.
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "Tbl_cardex"

            ' Hides the unit id and sets the headers, widths and a digit-grouped format with no
            ' decimals for the two amount columns.
            With DataGridView1
                .Columns(2).Visible = False

                .Columns(0).HeaderText = "شماره سند"
                .Columns(1).HeaderText = "واحد"
                .Columns(3).HeaderText = "سرفصل"
                .Columns(4).HeaderText = "برداشت"
                .Columns(5).HeaderText = "واریز"
                .Columns(6).HeaderText = "تاریخ"
                .Columns(7).HeaderText = "توضیحات"
                .Columns(8).HeaderText = "ش فیش/چک"

                .Columns(1).FillWeight = 150
                .Columns(4).FillWeight = 150
                .Columns(5).FillWeight = 150
                .Columns(6).FillWeight = 150
                .Columns(7).FillWeight = 150
                .Columns(0).FillWeight = 60

                .Columns(4).DefaultCellStyle.Format = "N0"
                .Columns(5).DefaultCellStyle.Format = "N0"

            End With

            ' Sums column 4 (withdrawals) and column 5 (deposits) over every grid row. For
            ' example, rows with hazine 200 and 0 and variz 0 and 1000 give totals of 200 and
            ' 1000.
            Dim s_hazine As Double = 0
            Dim s_daramad As Double = 0
            For r As Integer = 0 To DataGridView1.RowCount - 1
                s_hazine += DataGridView1.Item(4, r).Value
                s_daramad += DataGridView1.Item(5, r).Value
            Next

            ' Shows deposits minus withdrawals. With the example above, 1000 - 200 = 800, which
            ' FormatNumber then shows with grouping and no decimals.
            lbl_s_hazine.Text = s_daramad - s_hazine
            lbl_s_hazine.Text = FormatNumber(lbl_s_hazine.Text, 0)

        Catch ex As Exception
            MessageBox.Show(error_msg & Environment.NewLine & ex.Message, title_msg_info)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Takes the icon and the current date text from the main form, then loads the ledger.
    ''' </summary>
    Private Sub daramad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        txt_date.Text = main.lbl_date.Text
        load_data()
    End Sub

    ''' <summary>
    ''' Saves the complex entry first. If CheckBox1 is ticked, it then saves the unit's matching
    ''' entry. Each saved row shows a confirmation and reloads the grid.
    ''' </summary>
    Private Sub btn_sabt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sabt.Click
        Try

            Dim daramad As Double
            ' Strips the ASCII and Arabic commas that txt_mablagh_TextChanged inserts before
            ' converting the text to Double. For example, "1,250,000" becomes 1250000. Empty or
            ' non-numeric text throws, and the Catch block below reports it.
            daramad = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "")

            ' Index 0 is treated as a deposit into the account. Every other index is a withdrawal.
            If ComboBox1.SelectedIndex = 0 Then


                Dim cmd3 As New OleDbCommand
                Dim ds3 As New DataSet
                Dim da3 As New OleDbDataAdapter

                ' Deposit row: the amount goes into variz with hazine "0", and the slip or cheque
                ' number from TextBox1 is stored too.
                cmd3.CommandText = "insert into Tbl_cardex ( vahed_id, sarfasl, hazine, variz, tarikh, tozihat, sh_fish, tbl_bank_name_id ) values (@vahed_id,@sarfasl,@hazine,@variz,@tarikh,@tozihat,@sh_fish,@tbl_bank_name_id )"
                cmd3.Parameters.Clear()

                cmd3.Parameters.Add("@vahed_id", OleDbType.WChar).Value = "999999"
                cmd3.Parameters.Add("@sarfasl", OleDbType.WChar).Value = ComboBox1.Text
                cmd3.Parameters.Add("@hazine", OleDbType.WChar).Value = "0"
                cmd3.Parameters.Add("@variz", OleDbType.WChar).Value = daramad
                cmd3.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
                cmd3.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozihat.Text.ToString
                cmd3.Parameters.Add("@sh_fish", OleDbType.WChar).Value = TextBox1.Text.ToString
                cmd3.Parameters.Add("@tbl_bank_name_id", OleDbType.WChar).Value = lbl_bank_id.Text.ToString
                connect()
                cmd3.Connection = con
                con.Open()
                cmd3.ExecuteNonQuery()
                con.Close()
                MessageBox.Show(save_msg, title_msg_info)

                load_data()
                txt_date.Focus()

            Else

                ' Showing and then hiding mande_bank makes sure that form is loaded before its
                ' bank labels are set and its balance is computed for this account.
                mande_bank.Show()
                mande_bank.Hide()
                mande_bank.lbl_bank_id.Text = lbl_bank_id.Text
                mande_bank.lbl_bank_name.Text = lbl_bank_name.Text
                mande_bank.load_mande_bank()

                ' Refuses the withdrawal when the balance is below the amount. For example, a
                ' balance of 500000 against 600000 shows the message and the balance form, and
                ' Exit Sub then also skips the unit entry.
                If mande_bank.lbl_mande_bank.Text < daramad Then
                    MessageBox.Show("مبلغ درخواستی شما از حساب " & lbl_bank_name.Text & " بیشتر می باشد " & Environment.NewLine & "لطفا از سایر حساب های مجتمع مبلغ مورد نظر را برداشت نمایید ویا مبلغی به این حساب منقل نمایید")
                    mande_bank.Show()
                    Exit Sub
                Else


                    Dim cmd3 As New OleDbCommand
                    Dim ds3 As New DataSet
                    Dim da3 As New OleDbDataAdapter

                    ' Withdrawal row: the amount goes into hazine with variz "0". No sh_fish value
                    ' is written here.
                    cmd3.CommandText = "insert into Tbl_cardex ( vahed_id, sarfasl, hazine, variz, tarikh, tozihat, tbl_bank_name_id ) values (@vahed_id,@sarfasl,@hazine,@variz,@tarikh,@tozihat,@tbl_bank_name_id )"
                    cmd3.Parameters.Clear()

                    cmd3.Parameters.Add("@vahed_id", OleDbType.WChar).Value = "999999"
                    cmd3.Parameters.Add("@sarfasl", OleDbType.WChar).Value = ComboBox1.Text
                    cmd3.Parameters.Add("@hazine", OleDbType.WChar).Value = daramad
                    cmd3.Parameters.Add("@variz", OleDbType.WChar).Value = "0"
                    cmd3.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
                    cmd3.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozihat.Text.ToString
                    cmd3.Parameters.Add("@tbl_bank_name_id", OleDbType.WChar).Value = lbl_bank_id.Text.ToString
                    connect()
                    cmd3.Connection = con
                    con.Open()
                    cmd3.ExecuteNonQuery()
                    con.Close()
                    MessageBox.Show(save_msg, title_msg_info)

                    load_data()
                    txt_date.Focus()
                End If

            End If

            ' Only runs after the complex entry has been saved, or after a deposit. It writes the
            ' unit's side of the same amount.
            If CheckBox1.Checked Then


                ' For a complex deposit, the unit row records the amount as hazine under a fixed
                ' sarfasl text. For a withdrawal, the unit row records it as variz.
                If ComboBox1.SelectedIndex = 0 Then

                    Dim cmd3 As New OleDbCommand
                    Dim ds3 As New DataSet
                    Dim da3 As New OleDbDataAdapter

                    cmd3.CommandText = "insert into Tbl_cardex ( vahed_id, sarfasl, hazine, variz, tarikh, tozihat, sh_fish, tbl_bank_name_id ) values (@vahed_id,@sarfasl,@hazine,@variz,@tarikh,@tozihat,@sh_fish,@tbl_bank_name_id )"
                    cmd3.Parameters.Clear()

                    ' lbl_vahed_id supplies the unit id. It is only enabled while CheckBox1 is
                    ' ticked, so Button2 can open vahed_search.
                    cmd3.Parameters.Add("@vahed_id", OleDbType.WChar).Value = lbl_vahed_id.Text
                    cmd3.Parameters.Add("@sarfasl", OleDbType.WChar).Value = "بابت هزینه مجتمع"
                    cmd3.Parameters.Add("@hazine", OleDbType.WChar).Value = daramad
                    cmd3.Parameters.Add("@variz", OleDbType.WChar).Value = "0"
                    cmd3.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
                    cmd3.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozihat.Text.ToString
                    cmd3.Parameters.Add("@sh_fish", OleDbType.WChar).Value = TextBox1.Text.ToString
                    cmd3.Parameters.Add("@tbl_bank_name_id", OleDbType.WChar).Value = lbl_bank_id.Text.ToString
                    connect()
                    cmd3.Connection = con
                    con.Open()
                    cmd3.ExecuteNonQuery()
                    con.Close()
                    MessageBox.Show(save_msg, title_msg_info)

                    load_data()
                    txt_date.Focus()

                Else

                    ' Reloads the balance so that it reflects the withdrawal row just inserted.
                    mande_bank.Show()
                    mande_bank.Hide()
                    mande_bank.lbl_bank_id.Text = lbl_bank_id.Text
                    mande_bank.lbl_bank_name.Text = lbl_bank_name.Text
                    mande_bank.load_mande_bank()

                    ' This check runs again. The complex withdrawal above is already in this
                    ' balance, so only a balance below zero refuses the unit entry.
                    If mande_bank.lbl_mande_bank.Text < 0 Then
                        MessageBox.Show("مبلغ درخواستی شما از حساب " & lbl_bank_name.Text & " بیشتر می باشد " & Environment.NewLine & "لطفا از سایر حساب های مجتمع مبلغ مورد نظر را برداشت نمایید ویا مبلغی به این حساب منقل نمایید")
                        mande_bank.Show()
                    Else

                        Dim cmd3 As New OleDbCommand
                        Dim ds3 As New DataSet
                        Dim da3 As New OleDbDataAdapter

                        cmd3.CommandText = "insert into Tbl_cardex ( vahed_id, sarfasl, hazine, variz, tarikh, tozihat, tbl_bank_name_id ) values (@vahed_id,@sarfasl,@hazine,@variz,@tarikh,@tozihat,@tbl_bank_name_id )"
                        cmd3.Parameters.Clear()

                        ' Unit deposit row that mirrors the complex withdrawal, on the same date
                        ' and bank id.
                        cmd3.Parameters.Add("@vahed_id", OleDbType.WChar).Value = lbl_vahed_id.Text
                        cmd3.Parameters.Add("@sarfasl", OleDbType.WChar).Value = "بابت درآمد مجتمع"
                        cmd3.Parameters.Add("@hazine", OleDbType.WChar).Value = "0"
                        cmd3.Parameters.Add("@variz", OleDbType.WChar).Value = daramad
                        cmd3.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
                        cmd3.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozihat.Text.ToString
                        cmd3.Parameters.Add("@tbl_bank_name_id", OleDbType.WChar).Value = lbl_bank_id.Text.ToString
                        connect()
                        cmd3.Connection = con
                        con.Open()
                        cmd3.ExecuteNonQuery()
                        con.Close()
                        MessageBox.Show(save_msg, title_msg_info)

                        load_data()
                        txt_date.Focus()
                    End If

                End If

            End If


        Catch ex As Exception
            ' This handler's error text is prefixed with a fixed code, which tells its errors
            ' apart from the other handlers' errors.
            MessageBox.Show("4591" & error_msg & Environment.NewLine & ex.Message, title_msg_info)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Regroups the amount as the user types. Moving the caret to the end lets typing continue
    ''' after the last digit. Text that FormatNumber cannot convert throws, the exception is
    ''' ignored, and the text is left as typed.
    ''' </summary>
    Private Sub txt_mablagh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_mablagh.TextChanged

        Try
            If Not txt_mablagh.Text = "" Then
                txt_mablagh.Text = FormatNumber(txt_mablagh.Text, 0)
                txt_mablagh.SelectionStart = txt_mablagh.TextLength
            Else
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Double-clicking any cell offers to delete that row's entry, then reloads the ledger.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Try
            ' Takes the current row index before the prompt opens, so the id read below comes from
            ' the row that was clicked.
            Dim id_radif As Integer = DataGridView1.CurrentRow.Index
            Dim result As Integer = MsgBox(del_msg, MsgBoxStyle.OkCancel, title_msg_buzz)
            ' 1 is the OK result of an OkCancel box. Any failure in the delete is reported.
            If result = 1 Then

                Dim cmd As New OleDbCommand
                Dim ds As New DataSet
                Dim da As New OleDbDataAdapter

                cmd.CommandText = "Delete from Tbl_cardex where id=@id"
                cmd.Parameters.Clear()

                ' Column 0 holds Tbl_cardex.id. It is passed as text, and the database converts it
                ' for the comparison.
                cmd.Parameters.Add("@id", OleDbType.WChar).Value = DataGridView1.Item(0, id_radif).Value
                connect()
                cmd.Connection = con
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                MessageBox.Show(del_ok, title_msg_info)
                load_data()
                txt_date.Focus()

            End If
        Catch ex As Exception
            MessageBox.Show(error_msg & Environment.NewLine & ex.Message, title_msg_info)
            con.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Opens the report form and brings it to the front.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        rep_variz_bardasht_mojtame.Show()
        rep_variz_bardasht_mojtame.Focus()
    End Sub

    ''' <summary>
    ''' Opens bank_search and brings it to the front.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        bank_search.Show()
        bank_search.Focus()
    End Sub

    ''' <summary>
    ''' Opens vahed_search. This button is only enabled while CheckBox1 is ticked.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        vahed_search.Show()
        vahed_search.Focus()
    End Sub

    ''' <summary>
    ''' Enables the unit picker and its labels only while the mirrored unit entry is requested.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            Button2.Enabled = True
            lbl_vahed_id.Enabled = True
            lbl_vahed.Enabled = True
        Else
            Button2.Enabled = False
            lbl_vahed_id.Enabled = False
            lbl_vahed.Enabled = False
        End If
    End Sub
End Class
