' Shows one bank's ledger rows for a date range in a grid, and computes that bank's balance up to
' the end date. btn_sabt calls load_mande_bank, which runs the same query twice over the shared
' connection con. The first run is bounded by both date boxes and fills DataGridView1. The second
' runs from the earliest date and sums amounts into lbl_mande_bank. Form load sets the default
' dates, and the print button uses the balance label's text as the printout caption.
Imports System.Data.OleDb
Public Class mande_bank
    ''' <summary>
    ''' Both queries share this connection. connect only sets its connection string, so each query
    ''' opens and closes it itself.
    ''' </summary>
    Dim con As New OleDbConnection

    Private Sub connect()
        con.ConnectionString = con_str
    End Sub


    Private Sub btn_bank_Click(sender As Object, e As EventArgs) Handles btn_bank.Click
        Try
            ' Any exception raised while showing the search form is swallowed without a message.
            bank_search.Show()
        Catch ex As Exception

        End Try
    End Sub



    Sub load_mande_bank()
        Try
            Dim DT As New DataSet
            Dim CMD As New OleDbCommand
            Dim ADP As New OleDbDataAdapter

            connect()
            DT.Clear()
            ' A row qualifies through either branch of the OR. One branch takes a positive
            ' vahed_id with zero hazine, the other takes vahed_id 999999 with non-negative hazine
            ' and variz. Both branches apply the same date and bank filters, and the LEFT JOIN
            ' keeps ledger rows that have no matching unit.
            CMD.CommandText = "SELECT Tbl_cardex.id, (tbl_vahed_ha.nam & tbl_vahed_ha.vahed_no) AS nam, Tbl_cardex.vahed_id, Tbl_cardex.sarfasl, Tbl_cardex.hazine, Tbl_cardex.variz, Tbl_cardex.tarikh, Tbl_cardex.tozihat, Tbl_cardex.sh_fish, Tbl_cardex.tbl_bank_name_id FROM Tbl_cardex LEFT JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id WHERE (((Tbl_cardex.vahed_id)>0) AND ((Tbl_cardex.hazine)=0) AND ((Tbl_cardex.tarikh)<=@tarikh) AND ((Tbl_cardex.tarikh)>=@tarikh2) AND ((Tbl_cardex.tbl_bank_name_id)=@bank_id)) OR (((Tbl_cardex.vahed_id)=999999) AND ((Tbl_cardex.hazine)>=0) AND ((Tbl_cardex.variz)>=0) AND ((Tbl_cardex.tarikh)<=@tarikh) AND ((Tbl_cardex.tarikh)>=@tarikh2) AND ((Tbl_cardex.tbl_bank_name_id)=@bank_id)) ORDER BY Tbl_cardex.tarikh DESC"
            CMD.Parameters.Clear()
            CMD.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text
            CMD.Parameters.Add("@tarikh2", OleDbType.WChar).Value = MaskedTextBox1.Text
            CMD.Parameters.Add("@bank_id", OleDbType.WChar).Value = lbl_bank_id.Text
            CMD.Connection = con
            ADP.SelectCommand = CMD
            ADP.SelectCommand.Connection = con
            con.Open()
            ADP.Fill(DT, "Tbl_cardex")
            con.Close()
            DataGridView1.DataSource = DT
            DataGridView1.DataMember = "Tbl_cardex"
            ' Re-sorts the grid by id descending, which overrides the query's date order. The
            ' column indices used below follow the SELECT column order, so reordering the SELECT
            ' shifts them.
            DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Descending)
            With DataGridView1
                .Columns(2).Visible = False
                .Columns(9).Visible = False
                .Columns(0).HeaderText = "شماره سند"
                .Columns(1).HeaderText = "واحد"
                .Columns(3).HeaderText = "سرفصل"
                .Columns(4).HeaderText = "برداشت"
                .Columns(5).HeaderText = "واریز"
                .Columns(6).HeaderText = "تاریخ"
                .Columns(7).HeaderText = "توضیحات"
                .Columns(8).HeaderText = "ش فیش/چک"

                .Columns(1).FillWeight = 150
                .Columns(7).FillWeight = 150
                .Columns(0).FillWeight = 70

                .Columns(4).DefaultCellStyle.Format = "N0"
                .Columns(5).DefaultCellStyle.Format = "N0"
            End With
        Catch ex As Exception
            MessageBox.Show(error_msg & Environment.NewLine & ex.Message, title_msg_info)
            ' Closes the connection after a failed fill or grid setup, so the second query can
            ' open it again.
            con.Close()
        End Try

        ' Runs even when the load above failed, in which case it counts whatever rows the grid
        ' already held.
        Label3.Text = DataGridView1.RowCount

        Try
            Dim DT2 As New DataSet
            Dim CMD2 As New OleDbCommand
            Dim ADP2 As New OleDbDataAdapter
            connect()
            DT2.Clear()
            CMD2.CommandText = "SELECT Tbl_cardex.id, (tbl_vahed_ha.nam & tbl_vahed_ha.vahed_no) AS nam, Tbl_cardex.vahed_id, Tbl_cardex.sarfasl, Tbl_cardex.hazine, Tbl_cardex.variz, Tbl_cardex.tarikh, Tbl_cardex.tozihat, Tbl_cardex.sh_fish, Tbl_cardex.tbl_bank_name_id FROM Tbl_cardex LEFT JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id WHERE (((Tbl_cardex.vahed_id)>0) AND ((Tbl_cardex.hazine)=0) AND ((Tbl_cardex.tarikh)<=@tarikh) AND ((Tbl_cardex.tarikh)>=@tarikh2) AND ((Tbl_cardex.tbl_bank_name_id)=@bank_id)) OR (((Tbl_cardex.vahed_id)=999999) AND ((Tbl_cardex.hazine)>=0) AND ((Tbl_cardex.variz)>=0) AND ((Tbl_cardex.tarikh)<=@tarikh) AND ((Tbl_cardex.tarikh)>=@tarikh2) AND ((Tbl_cardex.tbl_bank_name_id)=@bank_id)) ORDER BY Tbl_cardex.tarikh DESC"
            CMD2.Parameters.Clear()
            CMD2.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text
            ' This fixed lower bound replaces MaskedTextBox1, so the balance covers every date up
            ' to txt_date whatever range the grid shows.
            CMD2.Parameters.Add("@tarikh2", OleDbType.WChar).Value = "0000/00/00"
            CMD2.Parameters.Add("@bank_id", OleDbType.WChar).Value = lbl_bank_id.Text
            CMD2.Connection = con
            ADP2.SelectCommand = CMD2
            ADP2.SelectCommand.Connection = con
            con.Open()
            ADP2.Fill(DT2, "Tbl_cardex")
            con.Close()

            Dim ch_bardasht As Double = 0
            Dim ch_variz As Double = 0

            ' The balance is deposits minus withdrawals. For example, rows (hazine 300, variz 0)
            ' and (hazine 0, variz 1000) give 1000 - 300 = 700. A DBNull in either column makes
            ' the addition throw, which leads to the catch below.
            For i As Integer = 0 To DT2.Tables(0).Rows.Count - 1
                ch_bardasht += DT2.Tables(0).Rows(i)(4)
                ch_variz += DT2.Tables(0).Rows(i)(5)

            Next

            lbl_mande_bank.Text = ch_variz - ch_bardasht
            lbl_mande_bank.Text = FormatNumber(lbl_mande_bank.Text, 0)

        Catch ex As Exception
            MessageBox.Show(error_msg & Environment.NewLine & ex.Message, title_msg_info)
            con.Close()
        End Try
    End Sub


    Private Sub mande_bank_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        txt_date.Text = main.lbl_date.Text
        ' Default lower bound for the grid's date range.
        MaskedTextBox1.Text = "0001/01/01"
    End Sub

    Private Sub lbl_mande_bank_Click(sender As Object, e As EventArgs) Handles lbl_mande_bank.TextChanged
        ' Runs on every text change, so any value written to the label is shown with digit
        ' grouping and no decimals.
        lbl_mande_bank.Text = FormatNumber(lbl_mande_bank.Text, 0)
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        ' The caption combines the bank name with the balance label's current text, so it shows
        ' the figure from the last load.
        PrintOptions.txt = "مانده " & lbl_bank_name.Text & ":" & lbl_mande_bank.Text
        Print_DataGridView(DataGridView1)
    End Sub

    Private Sub btn_sabt_Click(sender As Object, e As EventArgs) Handles btn_sabt.Click
        load_mande_bank()
    End Sub
End Class
