Imports System.Data.OleDb

''' <summary>
''' Records each checked unit's monthly charge (tbl_vahed_ha.charge, as saheban saves it) as a debt
''' row in Tbl_cardex on the chosen date, the way pardakht_grp records a group debt.
''' </summary>
Public Class charge
    Dim con As New System.Data.OleDb.OleDbConnection

    ''' <summary>
    ''' ConnectionString can only be set while con is closed, so every path closes it after use.
    ''' </summary>
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub load_data()
        Dim ds As New DataSet
        Dim cmd As New OleDbCommand
        Dim adp As New System.Data.OleDb.OleDbDataAdapter

        Try
            connect()
            ds.Clear()
            cmd.CommandText = "SELECT id, nam, block, tabaghe, vahed_no, noe_tamlik, charge From tbl_vahed_ha order by block, tabaghe, vahed_no"

            cmd.Parameters.Clear()
            cmd.Connection = con
            adp.SelectCommand = cmd
            adp.SelectCommand.Connection = con
            con.Open()
            adp.Fill(ds, "tbl_vahed_ha")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_vahed_ha"

            With DataGridView1
                ' Grid indexes run one past the SELECT order because the unbound check-box column
                ' is index 0. Column 1 holds id, which stays hidden but is read when saving, and
                ' column 7 the charge.
                .Columns(1).Visible = False
                .Columns(2).HeaderText = "نام صاحبخانه"
                .Columns(3).HeaderText = "بلوک"
                .Columns(4).HeaderText = "طبقه"
                .Columns(5).HeaderText = "شماره واحد"
                .Columns(6).HeaderText = "نوع مالکیت"
                .Columns(7).HeaderText = "مبلغ شارژ"
                .Columns(0).FillWeight = 20
            End With
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & System.Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try

        ' Every unit is checked at first.
        select_all(True)
    End Sub

    Private Sub select_all(ByVal chk As Boolean)
        For i = 0 To DataGridView1.RowCount - 1
            DataGridView1(0, i).Value = chk
        Next
    End Sub

    Private Sub charge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        load_data()
        txt_date.Text = main.lbl_date.Text
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        select_all(True)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        select_all(False)
    End Sub

    Private Sub sabt(ByVal vahed_id As Integer, ByVal mablagh As String)

        Try
            Dim cmd As New OleDbCommand
            ' OLE DB binds parameters by position, not by name, so the Add calls below must stay
            ' in the same order as the column list.
            cmd.CommandText = "insert into Tbl_cardex ( vahed_id, sarfasl, hazine, variz, tarikh, tozihat, sh_fish, tbl_bank_name_id ) values (@vahed_id,@sarfasl,@hazine,@variz,@tarikh,@tozihat,@sh_fish,@tbl_bank_name_id )"

            cmd.Parameters.Clear()
            cmd.Parameters.Add("@vahed_id", OleDbType.WChar).Value = vahed_id.ToString
            cmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = "شارژ ماهیانه"
            ' The charge is a debt: it goes in hazine and variz is stored as zero.
            cmd.Parameters.Add("@hazine", OleDbType.WChar).Value = mablagh
            cmd.Parameters.Add("@variz", OleDbType.WChar).Value = "0"
            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
            cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozihat.Text.ToString
            cmd.Parameters.Add("@sh_fish", OleDbType.WChar).Value = "-"
            cmd.Parameters.Add("@tbl_bank_name_id", OleDbType.WChar).Value = "1"

            connect()
            cmd.Connection = con
            con.Open()
            ' Each unit is inserted on its own open and close. A failure shows a message and the
            ' loop goes on with the next unit, so earlier rows stay saved.
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & System.Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try

    End Sub

    Private Sub btn_sabt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sabt.Click
        DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
        For i = 0 To DataGridView1.RowCount - 1
            If DataGridView1(0, i).Value = True Then
                ' A unit without a charge gets no row.
                Dim mablagh As String = DataGridView1(7, i).Value.ToString
                If mablagh <> "" And mablagh <> "0" Then
                    ' Column 1 is the hidden unit id.
                    sabt(DataGridView1(1, i).Value, mablagh)
                End If
            End If
        Next
        ' Rebinding to a fresh DataSet checks every unit again.
        load_data()
        txt_date.Focus()
        MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
    End Sub
End Class
