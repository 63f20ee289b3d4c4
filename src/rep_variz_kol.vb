''' <summary>
''' Shows a report of ledger rows with a nonzero variz amount for a chosen date range. On load, both
''' date boxes take main's current date. Button1 saves the range to My.Settings, runs one joined
''' query against the shared connection, and binds the result to the report viewer. Any failure
''' shows a message and closes the connection.
''' </summary>
Public Class rep_variz_kol
    ''' <summary>
    ''' One connection object is reused on every click, so each run must close it before the next
    ''' Open.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection
    Private Sub connect()
        ' Only sets the connection string; opening is left to the caller.
        con.ConnectionString = con_str
    End Sub

    Private Sub rep_variz_kol_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Me.txt_date.Text = main.lbl_date.Text
        Me.txt_date2.Text = main.lbl_date.Text
    End Sub
   

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The range is saved because MySettingsBindingSource exposes My.Settings to the report as
        ' well.
        My.Settings.min_date = Me.txt_date.Text
        My.Settings.max_date = Me.txt_date2.Text
        My.Settings.Save()

        Try
            Dim ds As New DataSet
            Dim com As New OleDb.OleDbCommand
            Dim adp As New OleDb.OleDbDataAdapter
            connect()
            ds.Clear()
            com.CommandText = "SELECT Tbl_cardex.vahed_id, tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, tbl_vahed_ha.masahat, tbl_vahed_ha.tedad, tbl_vahed_ha.noe_tamlik, tbl_vahed_ha.vaziyat, tbl_vahed_ha.mobile, tbl_vahed_ha.tozihat, tbl_vahed_ha.block ,Tbl_cardex.sarfasl, Tbl_cardex.hazine, Tbl_cardex.variz, Tbl_cardex.tarikh, Tbl_cardex.tozihat AS Expr1 , Tbl_cardex.sh_fish FROM (Tbl_cardex INNER JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id) WHERE Tbl_cardex.tarikh BETWEEN @DATE1 AND @DATE2 and Tbl_cardex.variz <> 0 order by  tbl_vahed_ha.block, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no,  tbl_vahed_ha.nam"
            com.Parameters.Clear()

            ' OleDb binds parameters by position, so these two must stay in the order of @DATE1
            ' and @DATE2 in the query.
            com.Parameters.Add(New OleDb.OleDbParameter("@DATE1", OleDb.OleDbType.WChar)).Value = Me.txt_date.Text.ToString
            com.Parameters.Add(New OleDb.OleDbParameter("@DATE2", OleDb.OleDbType.WChar)).Value = Me.txt_date2.Text.ToString
            com.Connection = con
            adp.SelectCommand = com
            adp.SelectCommand.Connection = con
            con.Open()
            ' The table name "Tbl_cardex" must match the DataMember set below.
            adp.Fill(ds, "Tbl_cardex")
            con.Close()
            Me.variz_kolBindingSource.DataSource = ds
            Me.variz_kolBindingSource.DataMember = "Tbl_cardex"
            Me.MySettingsBindingSource.DataSource = My.Settings
            Me.WindowState = FormWindowState.Maximized
            Me.ReportViewer1.LocalReport.DisplayName = Me.Text
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth

        Catch ex As Exception
            MessageBox.Show(error_msg & System.Environment.NewLine & ex.Message, title_msg_info)
            ' Closing here covers a failure after Open, when the earlier Close was skipped.
            con.Close()
        End Try
    End Sub
End Class
