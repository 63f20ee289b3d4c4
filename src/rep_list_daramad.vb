Imports System.Data.OleDb
Public Class rep_list_daramad
    Dim con As New OleDbConnection

    Private Sub connect()
        ' Only sets the connection string and does not open it; the button handler opens and
        ' closes the connection itself.
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub rep_list_daramad_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        ' Both range boxes start at the main form's date, so the default report covers a single
        ' day.
        txt_date.Text = main.lbl_date.Text
        MaskedTextBox1.Text = main.lbl_date.Text
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The range is saved to settings before querying, because the report reads the dates
        ' through MySettingsBindingSource.
        My.Settings.min_date = txt_date.Text
        My.Settings.max_date = MaskedTextBox1.Text
        My.Settings.Save()
        Try

            Dim ds5 As New DataSet
            Dim cmd5 As New OleDbCommand
            Dim da5 As New OleDbDataAdapter
            connect()
            ds5.Clear()
            ' Sums variz per sarfasl over the date range, keeping only rows with vahed_id 999999
            ' and hazine 0, and leaving out one sarfasl value.
            cmd5.CommandText = "SELECT Tbl_cardex.vahed_id, Tbl_cardex.sarfasl, Sum(Tbl_cardex.variz) AS variz, Tbl_cardex.hazine FROM Tbl_cardex WHERE (((Tbl_cardex.tarikh)>= @date1 ) AND ((Tbl_cardex.tarikh)<= @date2 )) GROUP BY Tbl_cardex.vahed_id, Tbl_cardex.sarfasl, Tbl_cardex.hazine HAVING (((Tbl_cardex.vahed_id)=999999) AND ((Tbl_cardex.hazine)=0) and ((Tbl_cardex.sarfasl)<>@sarfasl))"
            cmd5.Parameters.Clear()
            ' OleDb binds parameters by position, so the Add order must match the placeholder
            ' order in the query.
            cmd5.Parameters.Add("@date1", OleDbType.WChar).Value = txt_date.Text
            cmd5.Parameters.Add("@date2", OleDbType.WChar).Value = MaskedTextBox1.Text
            cmd5.Parameters.Add("@sarfasl", OleDbType.WChar).Value = "انتقال حساب بانکی"
            cmd5.Connection = con
            da5.SelectCommand = cmd5
            da5.SelectCommand.Connection = con
            con.Open()
            da5.Fill(ds5, "Tbl_cardex")
            con.Close()

            ' The report is bound to the dataset only after Fill, so RefreshReport shows the new
            ' rows.
            Me.Tbl_cardexBindingSource.DataSource = ds5
            Me.Tbl_cardexBindingSource.DataMember = "Tbl_cardex"
            Me.MySettingsBindingSource.DataSource = My.Settings
            Me.WindowState = FormWindowState.Maximized
            Me.ReportViewer1.LocalReport.DisplayName = Me.Text
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth


        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_info)
            ' If Fill throws after Open, the connection is closed here instead.
            con.Close()
        End Try
    End Sub
End Class
