' Builds a date-range report of ledger and expense rows. On load, each date box gets the first
' eight characters of main's date label, followed by 01 and 31 respectively. On click, the button
' saves that range to settings, runs two OleDb queries over it, binds each result to the report's
' binding sources and refreshes the viewer. Both queries share one connection, which connect()
' only points at the connection string before each block opens and closes it.
Imports System.Data.OleDb
Public Class rep_cardex_sakhteman
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_cardex_sakhteman_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        txt_date.Text = Mid(main.lbl_date.Text, 1, 8) + "01"
        MaskedTextBox1.Text = Mid(main.lbl_date.Text, 1, 8) + "31"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.min_date = txt_date.Text
        My.Settings.max_date = MaskedTextBox1.Text
        My.Settings.Save()

        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim adp As New OleDbDataAdapter
            connect()
            ds.Clear()

            ' The LEFT OUTER JOIN keeps ledger rows with no matching unit, whose unit columns come
            ' back null. The ledger's tozihat is aliased Expr1 to avoid clashing with the unit's
            ' column of the same name.
            cmd.CommandText = "SELECT tbl_vahed_ha.nam, tbl_vahed_ha.vahed_no, tbl_vahed_ha.tabaghe, tbl_vahed_ha.masahat, tbl_vahed_ha.tedad, tbl_vahed_ha.noe_tamlik, tbl_vahed_ha.vaziyat, tbl_vahed_ha.mobile, tbl_vahed_ha.tozihat, Tbl_cardex.sarfasl, Tbl_cardex.hazine, Tbl_cardex.variz, Tbl_cardex.tarikh, Tbl_cardex.tozihat AS Expr1 FROM  (Tbl_cardex LEFT OUTER JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id) where ( Tbl_cardex.tarikh between @date1 and @date2) order by Tbl_cardex.tarikh"
            cmd.Parameters.Clear()

            ' OleDb binds parameters by position and ignores their names, so this first value
            ' fills @date1 and the next fills @date2. Swapping these two lines would reverse the
            ' range.
            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = MaskedTextBox1.Text.ToString

            cmd.Connection = con
            adp.SelectCommand = cmd
            adp.SelectCommand.Connection = con
            con.Open()
            adp.Fill(ds, "qu_cardex")
            con.Close()

            Me.Tbl_cardexBindingSource.DataSource = ds
            Me.Tbl_cardexBindingSource.DataMember = "qu_cardex"

        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            ' Closes the connection in case the failure came after Open.
            con.Close()
        End Try


        ' Runs even if the first query failed, since the first block's Catch swallows its error.
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim adp As New OleDbDataAdapter
            connect()
            ds.Clear()
            cmd.CommandText = "SELECT * From tbl_hazine where tarikh between @date1 and @date2 order by tarikh"
            cmd.Parameters.Clear()

            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = MaskedTextBox1.Text.ToString

            cmd.Connection = con
            adp.SelectCommand = cmd
            adp.SelectCommand.Connection = con
            con.Open()
            adp.Fill(ds, "tbl_hazine")
            con.Close()

            Me.tbl_hazineBindingSource.DataSource = ds
            Me.tbl_hazineBindingSource.DataMember = "tbl_hazine"


            MySettingsBindingSource.DataSource = My.Settings
            Me.WindowState = FormWindowState.Maximized
            Me.ReportViewer1.LocalReport.DisplayName = Me.Text
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth

        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try

        ' Repeated outside the Try so that the viewer still refreshes when the expense query
        ' throws.
        Me.WindowState = FormWindowState.Maximized
        Me.ReportViewer1.LocalReport.DisplayName = Me.Text
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
    End Sub
End Class
