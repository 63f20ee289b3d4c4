' Records a transfer of an amount between two units as rows in Tbl_cardex, using one OleDb
' connection field shared by every insert. Two unit-pick buttons and a bank button open search
' forms, and the form load fills in the date from the main form. The save button writes three rows
' in order: a withdrawal for the first unit, a bank row, and a deposit for the second unit. It
' then clears most entry fields, and every value is bound as a WChar string parameter.
Imports System.Data.OleDb

Public Class aza_transfer
    Dim con As New OleDbConnection
    Private Sub connect()
        ' Only sets the connection string. Callers open and close con themselves around each
        ' command.
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Stores 1 in lbl_select before showing the shared vahed_search form. Button2 stores 2, so
        ' this label is the only thing that tells the two picks apart.
        lbl_select.Text = 1
        vahed_search.Show()
        vahed_search.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        lbl_select.Text = 2
        vahed_search.Show()
        vahed_search.Focus()
    End Sub

    ''' <summary>
    ''' Each of the three inserts opens the shared connection itself and sits in its own Try, so
    ''' they are not one transaction. A failure in one leaves earlier rows saved; a failed withdrawal
    ''' stops the later inserts, while a failed bank entry still lets the deposit run.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            'برداشت
            Dim ds As New DataSet
            Dim cmd = New OleDbCommand
            Dim da As New OleDbDataAdapter
            ' OleDb binds parameters by position, not by name, so the Add calls below must stay in
            ' the same order as the placeholders in this statement.
            cmd.CommandText = "insert into Tbl_cardex ( vahed_id, sarfasl, hazine, variz, tarikh, tozihat, sh_fish ) values (@vahed_id,@sarfasl,@hazine,@variz,@tarikh,@tozihat,@sh_fish )"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@vahed_id", OleDbType.WChar).Value = lbl_vahed_id.Text
            ' Mid keeps at most the first 250 characters of the description.
            cmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = Mid("انتقال به حساب " & lbl_name2.Text, 1, 250)
            ' Strips both the ASCII comma and the Arabic comma used as thousands separators, so
            ' "1,250،000" becomes "1250000". The same cleaned amount goes into hazine here and
            ' into variz in the deposit.
            cmd.Parameters.Add("@hazine", OleDbType.WChar).Value = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "").ToString
            cmd.Parameters.Add("@variz", OleDbType.WChar).Value = "0"
            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
            cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozihat.Text.ToString
            cmd.Parameters.Add("@sh_fish", OleDbType.WChar).Value = "-"
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            txt_date.Focus()
        Catch ex As Exception
            MessageBox.Show("711" & msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
            ' Exit Sub here is what keeps a failed withdrawal from going on to write the bank and
            ' deposit rows.
            Exit Sub
        End Try

        Try
            'ثبت اسم بانک در کارتکس
            Dim ds As New DataSet
            Dim cmd = New OleDbCommand
            Dim da As New OleDbDataAdapter
            cmd.CommandText = "insert into Tbl_cardex ( vahed_id, sarfasl, hazine, variz, tarikh, tozihat, tbl_bank_name_id ) values (@vahed_id,@sarfasl,@hazine,@variz,@tarikh,@tozihat,@tbl_bank_name_id )"
            cmd.Parameters.Clear()
            ' Uses a fixed vahed_id instead of a selected unit and adds tbl_bank_name_id, so this
            ' row is tied to the chosen bank rather than to either unit.
            cmd.Parameters.Add("@vahed_id", OleDbType.WChar).Value = "999999"

            cmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = Mid("انتقال به حساب " & lbl_name2.Text, 1, 250)
            cmd.Parameters.Add("@hazine", OleDbType.WChar).Value = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "").ToString
            cmd.Parameters.Add("@variz", OleDbType.WChar).Value = "0"
            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
            cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozihat.Text.ToString
            cmd.Parameters.Add("@tbl_bank_name_id", OleDbType.WChar).Value = lbl_bank_id.Text.ToString
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            ' Unlike the other two handlers, this message has no numeric prefix and no Exit Sub,
            ' so execution continues to the deposit.
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try

        Try
            'واریز
            Dim ds As New DataSet
            Dim cmd = New OleDbCommand
            Dim da As New OleDbDataAdapter
            cmd.CommandText = "insert into Tbl_cardex ( vahed_id, sarfasl, hazine, variz, tarikh, tozihat, sh_fish, tbl_bank_name_id ) values (@vahed_id,@sarfasl,@hazine,@variz,@tarikh,@tozihat,@sh_fish,@tbl_bank_name_id )"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@vahed_id", OleDbType.WChar).Value = lbl_vahed_id2.Text
            cmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = Mid("انتقال از حساب " & lbl_name.Text, 1, 250)
            ' Mirrors the withdrawal: hazine is zero and the amount goes in variz, with the
            ' description naming the first unit through lbl_name.
            cmd.Parameters.Add("@hazine", OleDbType.WChar).Value = "0"
            cmd.Parameters.Add("@variz", OleDbType.WChar).Value = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "").ToString
            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
            cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozihat.Text.ToString
            cmd.Parameters.Add("@sh_fish", OleDbType.WChar).Value = "-"
            cmd.Parameters.Add("@tbl_bank_name_id", OleDbType.WChar).Value = lbl_bank_id.Text.ToString
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' The success message and the field reset happen only when the deposit insert
            ' succeeds.
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            txt_date.Focus()
            ' lbl_bank_id and txt_date are not cleared, so the bank and date carry over to the
            ' next transfer.
            txt_mablagh.Text = 0
            txt_tozihat.Text = ""
            lbl_name.Text = ""
            lbl_vahed_id.Text = ""
            lbl_name2.Text = ""
            lbl_vahed_id2.Text = ""
        Catch ex As Exception
            MessageBox.Show("712" & msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        bank_search.Show()
        bank_search.Focus()
    End Sub


    Private Sub aza_transfer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        ' Defaults the date to the text in main's lbl_date label, and the user may edit it before
        ' saving.
        txt_date.Text = main.lbl_date.Text
    End Sub
End Class
