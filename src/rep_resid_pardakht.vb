Imports System.Data.OleDb

''' <summary>
''' Prints one Tbl_cardex row as a receipt, together with its unit's details from tbl_vahed_ha.
''' </summary>
Public Class rep_resid_pardakht
    Dim con As New OleDbConnection

    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub rep_resid_pardakht_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' TextBox1 is left as it is: pardakht puts the row id in it before the form shows.
        Me.Icon = main.Icon
    End Sub

    ''' <summary>
    ''' The query runs only when Button1 is pressed, and it uses the id in TextBox1 at that moment.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ds.Clear()
            ' LEFT JOIN keeps the ledger row even when its vahed_id has no matching unit, and the
            ' unit columns then come back empty. An id with no row gives an empty table and a
            ' blank receipt.
            cmd.CommandText = "SELECT Tbl_cardex.id, Tbl_cardex.vahed_id, Tbl_cardex.sarfasl, Tbl_cardex.hazine, Tbl_cardex.variz, Tbl_cardex.tarikh, Tbl_cardex.tozihat, Tbl_cardex.sh_fish, tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, tbl_vahed_ha.block FROM Tbl_cardex LEFT JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id WHERE Tbl_cardex.id=@id"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@id", OleDbType.WChar).Value = TextBox1.Text
            cmd.Connection = con
            da.SelectCommand = cmd
            con.Open()
            da.Fill(ds, "Tbl_cardex")
            con.Close()

            Me.Tbl_cardexBindingSource.DataSource = ds
            Me.Tbl_cardexBindingSource.DataMember = "Tbl_cardex"
            ' Gives the report the stored settings values for its header.
            Me.MySettingsBindingSource.DataSource = My.Settings
            Me.ReportViewer1.LocalReport.DisplayName = Me.Text
            ' Unlike the date-range reports, this form is not maximized before the refresh.
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub
End Class
