' Builds a dated ledger report: each button click saves a balance from pardakht into My.Settings,
' then loads ledger rows joined to their unit records between the two dates on the form. Those
' rows and the settings are bound to the report viewer, which is then refreshed. The shared
' connection is configured by connect before each open.
Imports System.Data.OleDb
Public Class rep_cardex_kol
    Dim con As New OleDbConnection
    ''' <summary>
    ''' This only sets the connection string, so it must run before con.Open.
    ''' </summary>
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub rep_cardex_kol_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Me.txt_date.Text = main.lbl_date.Text
        Me.MaskedTextBox1.Text = main.lbl_date.Text
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' load_data runs first so lbl_s_vaziyat holds a fresh value before it is saved as mande
        ' for the report.
        pardakht.load_data()
        My.Settings.mande = pardakht.lbl_s_vaziyat.Text
        My.Settings.Save()
        Try
            Dim ds As New DataSet()
            Dim cmd As New OleDbCommand()
            Dim da As New OleDbDataAdapter
            connect()

            ds.Clear()
            cmd.CommandText = "SELECT Tbl_cardex.id, Tbl_cardex.vahed_id, Tbl_cardex.sarfasl, Tbl_cardex.hazine, Tbl_cardex.variz, Tbl_cardex.tarikh, Tbl_cardex.tozihat, Tbl_cardex.sh_fish, tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, tbl_vahed_ha.tedad, tbl_vahed_ha.noe_tamlik, tbl_vahed_ha.vaziyat, tbl_vahed_ha.mobile, tbl_vahed_ha.block, [tbl_vahed_ha.tozihat] AS Expr1 FROM Tbl_cardex INNER JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id where tarikh between @date1 and @date2 order by tarikh"
            cmd.Parameters.Clear()
            ' OleDb binds parameters by position, so this value fills @date1 and the next fills
            ' @date2; the order matters, not the names.
            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = Me.txt_date.Text.ToString
            cmd.Parameters.Add("@tarikh", OleDbType.WChar).Value = Me.MaskedTextBox1.Text.ToString
            cmd.Connection = con
            da.SelectCommand = cmd
            da.SelectCommand.Connection = con
            con.Open()
            ' The table name must match the DataMember set below.
            da.Fill(ds, "qu_cardex")
            con.Close()
            Me.Tbl_cardexBindingSource.DataSource = ds
            Me.Tbl_cardexBindingSource.DataMember = "qu_cardex"

            MySettingsBindingSource.DataSource = My.Settings

            Me.WindowState = FormWindowState.Maximized
            Me.ReportViewer1.LocalReport.DisplayName = Me.Text
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_info)
            ' This releases the connection if Fill fails after Open.
            con.Close()
        End Try
    End Sub
End Class
