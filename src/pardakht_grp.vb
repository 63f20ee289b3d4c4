' Lists every unit from tbl_vahed_ha in a grid whose column 0 holds a tick per row, lets the user
' tick rows by hand, all, none, by ownership type or by block, and keeps Label7 as the count of
' ticked rows. An amount typed into txt_mablagh or TextBox2 gets thousands separators, zeroes the
' other box, and sets Label9 to count times amount. btn_sabt writes one Tbl_cardex row per ticked
' unit through sabt, then reloads the grid. The shared connection con gets its connection string
' from connect before each open.
Imports System.Data.OleDb

Public Class pardakht_grp
    Dim con As New System.Data.OleDb.OleDbConnection


    ''' <summary>
    ''' Runs before every Open, so con always picks up the current connectiondb.con_str.
    ''' </summary>
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    ''' <summary>
    ''' Binds the grid to a fresh DataSet, then sets captions and widths. The query's fields start
    ''' at grid column 1, so column 0 is the tick column and id sits hidden at column 1.
    ''' </summary>
    Private Sub load_data()
        Dim ds As New DataSet
        Dim cmd As New OleDbCommand
        Dim adp As New System.Data.OleDb.OleDbDataAdapter

        Try
            connect()
            ds.Clear()
            cmd.CommandText = "SELECT id, nam, block, tabaghe, vahed_no, masahat, tedad, op1, op2, noe_tamlik, vaziyat From tbl_vahed_ha order by block, tabaghe, vahed_no"

            cmd.Parameters.Clear()
            cmd.Connection = con
            adp.SelectCommand = cmd
            adp.SelectCommand.Connection = con
            con.Open()
            ' Fill creates the table named "tbl_vahed_ha", which DataMember then selects for
            ' binding.
            adp.Fill(ds, "tbl_vahed_ha")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_vahed_ha"
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & System.Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
            ' Leaving here skips the column setup, which would otherwise index columns that a
            ' failed load never created.
            Exit Sub
        End Try

        With DataGridView1
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "نام صاحبخانه"
            .Columns(3).HeaderText = "بلوک"
            .Columns(4).HeaderText = "طبقه"
            .Columns(5).HeaderText = "شماره واحد"
            .Columns(6).HeaderText = "مساحت"
            .Columns(7).HeaderText = "تعداد ساکنین"
            .Columns(8).HeaderText = "دلخواه1"
            .Columns(9).HeaderText = "دلخواه2"
            .Columns(10).HeaderText = "نوع مالکیت"
            .Columns(11).HeaderText = "وضعیت سکونت"

            ' FillWeight values are relative shares, so the owner name at 90 gets nearly twice the
            ' width of a column at 48 when the grid sizes columns by weight.
            .Columns(0).FillWeight = 20
            .Columns(2).FillWeight = 90
            .Columns(3).FillWeight = 48
            .Columns(4).FillWeight = 48
            .Columns(5).FillWeight = 48
            .Columns(6).FillWeight = 48
            .Columns(7).FillWeight = 48
            .Columns(8).FillWeight = 48
            .Columns(9).FillWeight = 60
            .Columns(10).FillWeight = 60
            .Columns(11).FillWeight = 60
        End With
    End Sub

    Private Sub pardakht_grp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        load_data()
        ' The date is copied from the main form and becomes the default tarikh for every insert.
        txt_date.Text = main.lbl_date.Text
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Label7 is a string, so each "+ 1" relies on VB converting it to a number and back.
        Label7.Text = 0
        For i = 0 To DataGridView1.RowCount - 1
            DataGridView1(0, i).Value = True
            Label7.Text = Label7.Text + 1
        Next
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Label7.Text = 0
        For i = 0 To DataGridView1.RowCount - 1
            DataGridView1(0, i).Value = False
            ' Every row is cleared, so the count stays 0.
            Label7.Text = 0
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Label7.Text = 0
        For i = 0 To DataGridView1.RowCount - 1
            ' Column 10 is noe_tamlik. Rows matching the fixed ownership value are unticked and
            ' all others are ticked and counted. Button2 does the reverse.
            If DataGridView1(10, i).Value = "مالک" Then
                DataGridView1(0, i).Value = False
            Else
                DataGridView1(0, i).Value = True
                Label7.Text = Label7.Text + 1
            End If
        Next
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Label7.Text = 0
        For i = 0 To DataGridView1.RowCount - 1
            If DataGridView1(10, i).Value = "مالک" Then
                DataGridView1(0, i).Value = True
                Label7.Text = Label7.Text + 1
            Else
                DataGridView1(0, i).Value = False
            End If
        Next

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Label7.Text = 0
        For i = 0 To DataGridView1.RowCount - 1
            ' Column 3 is block, compared as text with TextBox1, so ticking a block needs the
            ' typed value to match the stored value exactly.
            If DataGridView1(3, i).Value = TextBox1.Text Then
                DataGridView1(0, i).Value = True
                Label7.Text = Label7.Text + 1
            Else
                DataGridView1(0, i).Value = False
            End If
        Next

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        bank_search.Show()
        bank_search.Focus()
    End Sub

    ''' <summary>
    ''' Inserts one cardex row for one unit using the form's current inputs. OleDb binds parameters
    ''' by position, not by name, so the Add calls must stay in the same order as the placeholders.
    ''' Both Latin and Arabic commas are stripped from the amounts, so "1,500" is stored as "1500".
    ''' On failure, the error is shown with the prefix "4511", the connection is closed, and the
    ''' caller moves on to the next row.
    ''' </summary>
    Private Sub sabt(ByVal vahed_id As Integer)

        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim adp As New System.Data.OleDb.OleDbDataAdapter
            cmd.CommandText = "insert into Tbl_cardex ( vahed_id, sarfasl, hazine, variz, tarikh, tozihat, sh_fish, tbl_bank_name_id ) values (@vahed_id,@sarfasl,@hazine,@variz,@tarikh,@tozihat,@sh_fish,@tbl_bank_name_id )"

            cmd.Parameters.Clear()
            cmd.Parameters.Add("@vahed_id", OleDbType.WChar).Value = vahed_id.ToString
            cmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = "ثبت گروهی"
            cmd.Parameters.Add("@hazine", OleDbType.WChar).Value = Replace(Replace(TextBox2.Text, ",", ""), "،", "").ToString
            cmd.Parameters.Add("@variz", OleDbType.WChar).Value = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "").ToString
            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
            cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozihat.Text.ToString
            cmd.Parameters.Add("@sh_fish", OleDbType.WChar).Value = txt_sh_fish.Text.ToString
            cmd.Parameters.Add("@tbl_bank_name_id", OleDbType.WChar).Value = lbl_bank_id.Text.ToString

            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MessageBox.Show("4511" & msg_str.error_msg & System.Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try

    End Sub
    Private Sub btn_sabt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sabt.Click
        For i = 0 To DataGridView1.RowCount - 1
            ' Column 1 is the hidden id, converted to Integer for sabt. Each ticked row costs one
            ' open, insert and close.
            If DataGridView1(0, i).Value = True Then

                sabt(DataGridView1(1, i).Value)

            Else

            End If
        Next
        ' Reloading rebuilds the grid, so every tick is cleared. The counters are then reset to
        ' match. The save message appears even if some inserts reported errors.
        load_data()
        Label7.Text = 0
        Label9.Text = 0
        txt_date.Focus()
        MessageBox.Show(msg_str.save_msg)
        MessageBox.Show("عملیات به پایان رسید")
    End Sub

    Private Sub txt_mablagh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_mablagh.TextChanged
        Try
            ' Skipping "" and "0" keeps the two amount handlers from zeroing each other without
            ' end. Writing 0 into TextBox2 fires its handler, which then does nothing. Reassigning
            ' Text here re-enters this handler once with the already formatted value.
            If txt_mablagh.Text <> "" And txt_mablagh.Text <> "0" Then
                txt_mablagh.Text = FormatNumber(CStr(txt_mablagh.Text), 0)
                ' Moves the caret to the end, because replacing Text would otherwise put it back
                ' at the start.
                txt_mablagh.SelectionStart = txt_mablagh.TextLength
                TextBox2.Text = 0
                ' With 3 ticked rows and 150000 typed, Label9 becomes 450000. If the formatted
                ' text fails to convert, the empty Catch leaves Label9 unchanged.
                Label9.Text = Label7.Text * txt_mablagh.Text

            Else

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            ' Mirrors the txt_mablagh handler, with the roles of the two boxes swapped.
            If TextBox2.Text <> "" And TextBox2.Text <> "0" Then
                TextBox2.Text = FormatNumber(CStr(TextBox2.Text), 0)
                TextBox2.SelectionStart = TextBox2.TextLength
                txt_mablagh.Text = 0
                Label9.Text = Label7.Text * TextBox2.Text

            Else

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Commits the tick first. Without this, the clicked checkbox would still hold its old
        ' value when the rows are recounted below.
        DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
        Label7.Text = 0
        For i = 0 To DataGridView1.RowCount - 1
            If DataGridView1(0, i).Value = True Then
                Label7.Text = Label7.Text + 1
            Else

            End If
        Next
    End Sub
End Class
