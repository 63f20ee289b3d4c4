Imports System.Data.OleDb

''' <summary>
''' Reports the total amount of tbl_hazine per heading over a date range. The range is saved to
''' My.Settings for the report header.
''' </summary>
Public Class rep_list_hazine
    Dim con As New OleDbConnection

    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub rep_list_hazine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        txt_date.Text = main.lbl_date.Text
        MaskedTextBox1.Text = main.lbl_date.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The report header reads the range from My.Settings.
        My.Settings.min_date = txt_date.Text
        My.Settings.max_date = MaskedTextBox1.Text
        ' Saved before the query, so the header range is kept even if loading fails.
        My.Settings.Save()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ds.Clear()
            ' Gives one row per sarfasl, with amounts summed and both end dates included. A
            ' heading with no expense in the range does not appear. The alias keeps the column
            ' name mablagh, so the report binds to it as it does to the plain table.
            cmd.CommandText = "SELECT sarfasl, Sum(mablagh) AS mablagh FROM tbl_hazine WHERE tarikh >= @date1 AND tarikh <= @date2 GROUP BY sarfasl ORDER BY sarfasl"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@date1", OleDbType.WChar).Value = txt_date.Text
            cmd.Parameters.Add("@date2", OleDbType.WChar).Value = MaskedTextBox1.Text
            cmd.Connection = con
            da.SelectCommand = cmd
            con.Open()
            ' Filled under the name tbl_hazine so that the BindingSource's DataMember below finds
            ' it.
            da.Fill(ds, "tbl_hazine")
            con.Close()

            Me.tbl_hazineBindingSource.DataSource = ds
            Me.tbl_hazineBindingSource.DataMember = "tbl_hazine"
            Me.MySettingsBindingSource.DataSource = My.Settings
            ' Reached only after a successful query. On failure the viewer keeps whatever it
            ' showed before.
            Me.WindowState = FormWindowState.Maximized
            Me.ReportViewer1.LocalReport.DisplayName = Me.Text
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub
End Class
