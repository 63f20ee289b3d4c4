' On load, copies the date and name labels from main into My.Settings and saves them. It then
' reads tbl_chk rows that match the filter fields on the rep_list_chek form. The result and the
' settings are bound to the report, which is shown in print layout. Any error shows a message and
' closes the connection.
Imports System.Data.OleDb
Public Class rep_list_check_chap
    Dim con As New OleDbConnection
    Private Sub connect()
        ' Only sets the connection string and does not open it; the connection is opened just
        ' before the fill.
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub rep_list_check_chap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        Me.Icon = main.Icon
        ' Saved before the settings binding below, so the report shows the current date and name.
        My.Settings.tarikh = main.lbl_date.Text
        My.Settings.name = main.lbl_name_mojtame.Text
        My.Settings.Save()
        Try
            Dim dt As New DataSet
            Dim cmdsele As New OleDbCommand
            Dim da As New OleDbDataAdapter

            connect()
            dt.Clear()

            ' Each value is wrapped in % wildcards, so an empty box matches every non-null value,
            ' and 500 in mablagh also matches 1500. A row with NULL in any filtered column never
            ' matches.
            cmdsele.CommandText = "SELECT * From tbl_chk where tbl_cardex_id like '%'+@tbl_cardex_id+'%' and tarikh like '%'+@tarikh+'%' and bank like '%'+@bank+'%' and mablagh like '%'+@mablagh+'%' and sader like '%'+@sader+'%' and daryaft like '%'+@daryaft+'%' and tozih like '%'+@tozih+'%' order by tarikh desc"
            cmdsele.Parameters.Clear()
            ' OLE DB binds parameters by position, so these Adds must stay in the same order as
            ' the placeholders.
            cmdsele.Parameters.Add("@tbl_cardex_id", OleDb.OleDbType.WChar).Value = rep_list_chek.lbl_sanad_id.Text.ToString
            cmdsele.Parameters.Add("@tarikh", OleDb.OleDbType.WChar).Value = rep_list_chek.txt_date.Text.ToString
            cmdsele.Parameters.Add("@bank", OleDb.OleDbType.WChar).Value = rep_list_chek.txt_bank.Text.ToString
            cmdsele.Parameters.Add("@mablagh", OleDb.OleDbType.WChar).Value = rep_list_chek.txt_mablagh.Text.ToString
            cmdsele.Parameters.Add("@sader", OleDb.OleDbType.WChar).Value = rep_list_chek.txt_sader.Text.ToString
            cmdsele.Parameters.Add("@daryaft", OleDb.OleDbType.WChar).Value = rep_list_chek.txt_daryaft.Text.ToString
            cmdsele.Parameters.Add("@tozih", OleDb.OleDbType.WChar).Value = rep_list_chek.txt_tozih.Text.ToString

            cmdsele.Connection = con
            da.SelectCommand = cmdsele
            da.SelectCommand.Connection = con
            con.Open()
            ' The table name "tbl_chk" must match the DataMember set below.
            da.Fill(dt, "tbl_chk")
            con.Close()
            tbl_chkBindingSource.DataSource = dt

            tbl_chkBindingSource.DataMember = "tbl_chk"

            MySettingsBindingSource.DataSource = My.Settings


            ReportViewer1.LocalReport.DisplayName = Me.Text

            ReportViewer1.RefreshReport()

            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            ' Closing here releases the connection if the failure came after Open.
            con.Close()
        End Try
    End Sub
End Class
