Imports System.Data.OleDb

''' <summary>
''' Lists every unit in tbl_vahed_ha in a report as soon as the form loads, sorted by block, tabaghe
''' and vahed_no.
''' </summary>
Public Class rep_vahed_ha
    Dim con As New OleDbConnection

    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub rep_vahed_ha_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        ' The query runs in Load, so the report appears when the form opens, with no button to
        ' press.
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ds.Clear()
            cmd.CommandText = "SELECT id, nam, tabaghe, vahed_no, masahat, tedad, op1, op2, noe_tamlik, vaziyat, mobile, tozihat, charge, block FROM tbl_vahed_ha ORDER BY block, tabaghe, vahed_no"
            cmd.Parameters.Clear()
            cmd.Connection = con
            da.SelectCommand = cmd
            con.Open()
            da.Fill(ds, "tbl_vahed_ha")
            con.Close()

            ' Filled under the name tbl_vahed_ha, which is the DataMember the BindingSource looks
            ' up.
            Me.tbl_vahed_haBindingSource.DataSource = ds
            Me.tbl_vahed_haBindingSource.DataMember = "tbl_vahed_ha"
            ' The complex name and date that main saved before opening this form.
            Me.MySettingsBindingSource.DataSource = My.Settings
            Me.WindowState = FormWindowState.Maximized
            Me.ReportViewer1.LocalReport.DisplayName = Me.Text
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Catch ex As Exception
            ' On failure the viewer is never refreshed and stays empty.
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub
End Class
