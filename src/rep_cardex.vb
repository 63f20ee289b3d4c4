' Shows a printable ledger report for one unit over a date range. The load handler fills both date
' boxes from the main form's date. Button1 refreshes the unit's balance through the pardakht form
' and stores the range and balance in My.Settings. It then queries that unit's ledger rows joined
' with its unit details and binds them and the settings to the report viewer. Button2 opens the
' unit search form.
Imports System.Data.OleDb
Public Class rep_cardex
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub rep_cardex_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        txt_date.Text = main.lbl_date.Text
        MaskedTextBox1.Text = main.lbl_date.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The unit id must be set before load_data runs, so that lbl_s_vaziyat holds this unit's
        ' balance when it is saved as mande.
        pardakht.lbl_vahed_id.Text = lbl_vahed_id.Text
        pardakht.load_data()
        My.Settings.min_date = txt_date.Text
        My.Settings.max_date = MaskedTextBox1.Text
        My.Settings.mande = pardakht.lbl_s_vaziyat.Text
        My.Settings.Save()
        Try
            Dim dst As New DataSet
            Dim cmd As New OleDbCommand
            Dim dap As New OleDbDataAdapter
            connect()
            dst.Clear()
            cmd.CommandText = "SELECT Tbl_cardex.id, Tbl_cardex.vahed_id, Tbl_cardex.sarfasl, Tbl_cardex.hazine, Tbl_cardex.variz, Tbl_cardex.tarikh, Tbl_cardex.tozihat, Tbl_cardex.sh_fish, tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, tbl_vahed_ha.tedad, tbl_vahed_ha.noe_tamlik, tbl_vahed_ha.vaziyat, tbl_vahed_ha.mobile, tbl_vahed_ha.block, [tbl_vahed_ha.tozihat] AS Expr1 FROM Tbl_cardex INNER JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id where vahed_id=@vahed_id and tarikh between @date1 and @date2 order by tarikh"
            ' OleDb binds parameters by position, not by name, so the Add order must follow the
            ' placeholders: unit id, then start date, then end date.
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@vahed_id", OleDbType.WChar).Value = lbl_vahed_id.Text.ToString
            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = MaskedTextBox1.Text.ToString
            cmd.Connection = con
            dap.SelectCommand = cmd
            dap.SelectCommand.Connection = con
            con.Open()
            dap.Fill(dst, "qu_cardex")
            con.Close()
            Tbl_cardexBindingSource.DataSource = dst
            Tbl_cardexBindingSource.DataMember = "qu_cardex"
            ' The report reads the date range and balance saved above through this binding.
            MySettingsBindingSource.DataSource = My.Settings
            Me.WindowState = FormWindowState.Maximized
            Me.ReportViewer1.LocalReport.DisplayName = Me.Text
            ReportViewer1.RefreshReport()
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            ' Closes the connection when the failure happened after it was opened.
            con.Close()
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        vahed_search.Show()
        vahed_search.Focus()
    End Sub
End Class
