Imports System.Data.OleDb

Public Class rep_vaziyat
    ''' <summary>
    ''' One connection serves every load_table call; each query opens and closes it, so it is closed
    ''' between queries.
    ''' </summary>
    Dim con As New OleDbConnection

    Private Sub connect()
        ' The string is set again before each query, and this OleDb connection refuses a new
        ' ConnectionString while it is open, which is why the error path closes con.
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub rep_vaziyat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        ' Both ends of the range start at the main window's date, so the first report covers that
        ' one day.
        txt_date.Text = main.lbl_date.Text
        MaskedTextBox1.Text = main.lbl_date.Text
    End Sub

    ' Runs one query whose parameters are @date1, @date2 and then the extra values, in that order.
    Private Function load_table(ByVal sql As String, ByVal ParamArray values() As String) As DataTable
        Dim dt As New DataTable
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        connect()
        cmd.CommandText = sql
        cmd.Parameters.Clear()
        cmd.Parameters.Add("@date1", OleDbType.WChar).Value = txt_date.Text
        cmd.Parameters.Add("@date2", OleDbType.WChar).Value = MaskedTextBox1.Text
        ' Extra values bind after the two dates by position, whatever their names, so each
        ' distinct placeholder after @date2 (such as @sarfasl) takes the next value.
        For Each v As String In values
            cmd.Parameters.Add("@p", OleDbType.WChar).Value = v
        Next
        cmd.Connection = con
        da.SelectCommand = cmd
        con.Open()
        ' Fill runs while con is open; if it throws, con stays open until the Catch in
        ' Button1_Click closes it.
        da.Fill(dt)
        con.Close()
        Return dt
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Expenses per heading.
            Dim dt1 As DataTable = load_table("SELECT sarfasl, Sum(mablagh) AS mablagh FROM tbl_hazine WHERE tarikh between @date1 and @date2 GROUP BY sarfasl ORDER BY sarfasl")
            ' The complex's incomes per heading, as rep_list_daramad counts them.
            Dim dt2 As DataTable = load_table("SELECT sarfasl, Sum(variz) AS variz FROM Tbl_cardex WHERE tarikh between @date1 and @date2 AND vahed_id=999999 AND hazine=0 AND sarfasl<>@sarfasl GROUP BY sarfasl ORDER BY sarfasl", "انتقال حساب بانکی")
            ' Residents' payments per unit, as rep_variz_kol lists them.
            Dim dt3 As DataTable = load_table("SELECT Tbl_cardex.vahed_id, tbl_vahed_ha.nam, tbl_vahed_ha.vahed_no, Sum(Tbl_cardex.variz) AS variz FROM Tbl_cardex INNER JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id WHERE Tbl_cardex.tarikh between @date1 and @date2 AND Tbl_cardex.variz<>0 GROUP BY tbl_vahed_ha.block, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, tbl_vahed_ha.nam ORDER BY tbl_vahed_ha.block, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no")

            ' Clearing first means running the report again replaces the rows instead of adding to
            ' them.
            rep_vaziyat_list.DataGridView1.Rows.Clear()
            rep_vaziyat_list.DataGridView2.Rows.Clear()
            rep_vaziyat_list.DataGridView3.Rows.Clear()
            For Each r As DataRow In dt1.Rows
                rep_vaziyat_list.DataGridView1.Rows.Add(r("sarfasl"), r("mablagh"))
            Next
            For Each r As DataRow In dt2.Rows
                rep_vaziyat_list.DataGridView2.Rows.Add(r("sarfasl"), r("variz"))
            Next
            For Each r As DataRow In dt3.Rows
                ' The first cell joins nam and vahed_no, so a row with vahed_no 12 reads as the
                ' name followed by " - 12".
                rep_vaziyat_list.DataGridView3.Rows.Add(r("nam") & " - " & r("vahed_no"), r("variz"))
            Next
            ' sums is called only after all three grids hold the new rows.
            rep_vaziyat_list.sums()
            rep_vaziyat_list.Show()
            rep_vaziyat_list.Focus()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            ' Closes con if a query failed while it was open, so the next click can set the
            ' connection string and open it again.
            con.Close()
        End Try
    End Sub
End Class
