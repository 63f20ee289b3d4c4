' A WinForms dialog that moves money between two bank accounts kept as rows of Tbl_cardex, reached
' through OleDb. Every query shares the one con field: connect() sets its connection string from
' connectiondb.con_str, and each query opens and closes con around its own work. load_mande_bank
' computes the first account's balance into lbl_mande. Button3 checks the amount against that
' balance, writes one row for each account, and then reloads the balance. Text-changed handlers
' keep the amount and the balance displayed as grouped whole numbers.
Imports System.Data.OleDb

Public Class bank_transfer

    ''' <summary>
    ''' Shared by every query in the form, so only one command can use it at a time; each block
    ''' closes it in both the success path and the catch.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection

    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub bank_transfer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' the icon ******
        Me.Icon = main.Icon

        ' date
        txt_date.Text = main.lbl_date.Text
    End Sub

    ''' <summary>
    ''' The balance is the total of column 0 (variz) over all rows of account 1, minus the total of
    ''' column 1 (hazine) over its rows whose vahed_id is 999999. For example, variz rows of 500 and
    ''' 200 and hazine rows of 300 give 400. The accumulator names hold the other column.
    ''' </summary>
    Public Sub load_mande_bank()
        Dim varizi As Double = 0
        Dim hazine As Double = 0
        Dim sum As Double = 0

        Try
            Dim ds As New DataSet
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            connect()
            cmd.CommandText = "select variz,hazine,vahed_id from Tbl_cardex  WHERE vahed_id=@vahed_id and tbl_bank_name_id=@tbl_bank_name_id"
            cmd.Parameters.Clear()
            ' Same fixed vahed_id that Button3 writes, so this sum covers the rows the transfer
            ' creates.
            cmd.Parameters.Add("@vahed_id", OleDbType.VarChar).Value = "999999"
            cmd.Parameters.Add("@tbl_bank_name_id", OleDbType.VarChar).Value = lbl_hesab_id_1.Text.ToString
            cmd.Connection = con
            da.SelectCommand = cmd
            da.SelectCommand.Connection = con
            con.Open()
            da.Fill(ds, "Tbl_cardex")
            con.Close()

            ' Row cells are Object and are added to Double through late binding; a null cell
            ' throws, and the catch leaves the partial total in place.
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                varizi += ds.Tables(0).Rows(i)(1)
            Next

        Catch ex As Exception
            ' The numeric prefix tells this query's error apart from the second query's, which
            ' shows 14.
            MessageBox.Show("13" + ex.Message)
            con.Close()
        End Try

        ' ***

        Try
            Dim ds As New DataSet
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            connect()
            cmd.CommandText = "select variz,hazine from Tbl_cardex where tbl_bank_name_id=@tbl_bank_name_id"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@tbl_bank_name_id", OleDbType.VarChar).Value = lbl_hesab_id_1.Text.ToString
            cmd.Connection = con
            da.SelectCommand = cmd
            da.SelectCommand.Connection = con
            con.Open()
            da.Fill(ds, "Tbl_cardex")
            con.Close()

            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                hazine += ds.Tables(0).Rows(i)(0)
            Next

        Catch ex As Exception
            MessageBox.Show("14" + ex.Message)
            con.Close()
        End Try
        ' ***
        sum = hazine - varizi
        ' Assigning raises lbl_mande.TextChanged, which rewrites the value as a grouped whole
        ' number.
        lbl_mande.Text = sum

    End Sub

    ''' <summary>
    ''' Button3 is enabled only while the box is ticked, and the balance is reloaded on every toggle
    ''' in either direction.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Button3.Enabled = True
        End If
        If CheckBox1.Checked = False Then
            Button3.Enabled = False
        End If
        load_mande_bank()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Button1 and Button2 differ only in the 1 or 2 left in lbl_hesab_select before
        ' bank_search opens.
        lbl_hesab_select.Text = 1
        bank_search.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        lbl_hesab_select.Text = 2
        bank_search.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim mablag As Double
        ' Checks run in a fixed order: the amount must parse, then it must not exceed the balance,
        ' and only then are both accounts checked for selection. Any failure exits before anything
        ' is written.
        If Not Double.TryParse(txt_mablagh.Text, mablag) Then
            MessageBox.Show("لطفا اطلاعات  را بصورت کامل وارد نمایید", msg_str.title_msg_buzz)
            Exit Sub
        End If
        ' lbl_mande holds the formatted balance from load_mande_bank, so it reflects account 1
        ' only after that method has run. With a balance of 1,000, an amount of 1,500 is rejected
        ' by the next check.
        Dim mande As Double = lbl_mande.Text

        If (mablag > mande) Then
            MessageBox.Show("مبلغ درخواستی از موجودی حساب بیشتر می باشد", msg_str.title_msg_buzz)
            Exit Sub
        End If


        ' "---" is the text the account labels hold while no account has been picked.
        If (lbl_hesab_1.Text = "---" Or lbl_hesab_2.Text = "---") Then
            MessageBox.Show("لطفا اطلاعات  را بصورت کامل وارد نمایید", msg_str.title_msg_buzz)
            Exit Sub
        End If


        ' hesab 1
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            ' OleDb binds parameters by position, not by name, so the Add calls must follow the
            ' column order of this values list.
            cmd.CommandText = "insert into Tbl_cardex ( vahed_id, sarfasl, hazine, variz, tarikh, tozihat, sh_fish, tbl_bank_name_id ) values (@vahed_id,@sarfasl,@hazine,@variz,@tarikh,@tozihat,@sh_fish,@tbl_bank_name_id )"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@vahed_id", OleDbType.WChar).Value = "999999"
            cmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = "انتقال حساب بانکی"
            ' Both the Latin comma and the Arabic comma "،" are removed, undoing the grouping
            ' applied by the amount's TextChanged handler. The source account's row carries the
            ' amount in hazine.
            cmd.Parameters.Add("@hazine", OleDbType.WChar).Value = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "")
            cmd.Parameters.Add("@variz", OleDbType.WChar).Value = "0"
            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
            cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = Txt_tozihat.Text.ToString
            cmd.Parameters.Add("@sh_fish", OleDbType.WChar).Value = txt_sh_fish.Text.ToString()
            cmd.Parameters.Add("@tbl_bank_name_id", OleDbType.WChar).Value = lbl_hesab_id_1.Text.ToString
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            con.Close()
            ' Exiting here means a failed source row writes no destination row and shows no
            ' success message.
            Exit Sub
        End Try

        ' hesab 2
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            ' The destination row mirrors the source row, with the amount in variz. If the source
            ' insert fails the transfer stops before this row; if this one fails the success
            ' message still shows.
            cmd.CommandText = "insert into Tbl_cardex ( vahed_id, sarfasl, hazine, variz, tarikh, tozihat, sh_fish, tbl_bank_name_id ) values (@vahed_id,@sarfasl,@hazine,@variz,@tarikh,@tozihat,@sh_fish,@tbl_bank_name_id )"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@vahed_id", OleDbType.WChar).Value = "999999"
            cmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = "انتقال حساب بانکی"
            cmd.Parameters.Add("@hazine", OleDbType.WChar).Value = "0"
            cmd.Parameters.Add("@variz", OleDbType.WChar).Value = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "")
            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
            cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = Txt_tozihat.Text.ToString
            cmd.Parameters.Add("@sh_fish", OleDbType.WChar).Value = txt_sh_fish.Text.ToString()
            cmd.Parameters.Add("@tbl_bank_name_id", OleDbType.WChar).Value = lbl_hesab_id_2.Text.ToString
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            con.Close()
        End Try


        ' show message
        MessageBox.Show("عملیات انجام شد")

        ' Refreshes lbl_mande so the next transfer is checked against the balance after this one.
        load_mande_bank()

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles txt_mablagh.TextChanged
        Try
            If (txt_mablagh.Text <> "") Then
                ' FormatNumber with 0 digits rounds to a whole number and adds group separators,
                ' so typing 12345 shows 12,345. Text that is not numeric throws, and the empty
                ' catch leaves it as typed.
                txt_mablagh.Text = FormatNumber(txt_mablagh.Text, 0)
                ' Replacing Text moves the caret back to the start, so it is put back at the end
                ' to let typing continue.
                txt_mablagh.SelectionStart = txt_mablagh.TextLength
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Formats the balance the same way whenever load_mande_bank assigns it.
    ''' </summary>
    Private Sub lbl_mande_Click(sender As Object, e As EventArgs) Handles lbl_mande.TextChanged
        Try
            If (lbl_mande.Text <> "") Then
                lbl_mande.Text = FormatNumber(lbl_mande.Text, 0)
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
