' Lists the rows of Tbl_cardex with vahed_id 999999 for the header in lbl_sarfasl between two
' dates, and shows them in a ReportViewer. On load, both date boxes take main's date label.
' Button1 saves the range to My.Settings, fills a DataSet, and binds it and the settings to the
' report. Button2 opens daramad_sarfasl in khaki with its text box, label and edit, save and
' delete buttons hidden.
Imports System.Data.OleDb

Public Class rep_daramad
    Dim con As New OleDbConnection
   
    Private Sub connect()
        ' This only sets the connection string; Button1 opens and closes the connection.
        con.ConnectionString = con_str
    End Sub
   
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        daramad_sarfasl.Show()
        daramad_sarfasl.Focus()
        daramad_sarfasl.TextBox1.Visible = False
        daramad_sarfasl.Label2.Visible = False
        daramad_sarfasl.btn_del.Visible = False
        daramad_sarfasl.btn_edit.Visible = False
        daramad_sarfasl.btn_save.Visible = False
        daramad_sarfasl.BackColor = Color.Khaki
        daramad_sarfasl.DataGridView1.BackgroundColor = Color.DarkKhaki
    End Sub

    Private Sub rep_daramad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        txt_date.Text = main.lbl_date.Text
        MaskedTextBox1.Text = main.lbl_date.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The range is saved before the query, so it persists even if the fill fails.
        My.Settings.min_date = txt_date.Text
        My.Settings.max_date = MaskedTextBox1.Text
        My.Settings.Save()
        Try
            Dim ds As New DataSet
            Dim cms As New OleDbCommand
            Dim da As New OleDbDataAdapter

            connect()
            ds.Clear()
            With cms
                ' BETWEEN includes both bounds, and the dates are passed as text, so they compare
                ' as strings.
                .CommandText = "SELECT Tbl_cardex.id, Tbl_cardex.vahed_id, Tbl_cardex.sarfasl, Tbl_cardex.variz, Tbl_cardex.tarikh, Tbl_cardex.tozihat, Tbl_cardex.sh_fish FROM Tbl_cardex WHERE (((Tbl_cardex.vahed_id)=999999) AND ((Tbl_cardex.sarfasl)=@sarfasl) and ((Tbl_cardex.tarikh) between @date1 and @date2)) ORDER BY Tbl_cardex.tarikh DESC , Tbl_cardex.id DESC"

                .Parameters.Clear()

                ' OleDb parameters are positional, so these three Add calls must stay in the order
                ' their placeholders appear in the SQL.
                .Parameters.Add("@sarfasl", OleDbType.WChar).Value = lbl_sarfasl.Text
                .Parameters.Add("@date1", OleDbType.WChar).Value = txt_date.Text
                .Parameters.Add("@date2", OleDbType.WChar).Value = MaskedTextBox1.Text
                .Connection = con
                da.SelectCommand = cms
                da.SelectCommand.Connection = con
            con.Open()
            da.Fill(ds, "Tbl_cardex")
            con.Close()
            End With

            Me.Tbl_cardexBindingSource.DataSource = ds
            Me.Tbl_cardexBindingSource.DataMember = "Tbl_cardex"
            Me.MySettingsBindingSource.DataSource = My.Settings

            Me.WindowState = FormWindowState.Maximized
            Me.ReportViewer1.LocalReport.DisplayName = Me.Text
            ' The refresh comes after both binding sources are set, so the report renders the new
            ' rows.
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
        Catch ex As Exception
            MessageBox.Show(error_msg + Environment.NewLine + ex.Message, title_msg_info)
            ' Closing here stops a failed Open or Fill from leaving the connection open.
            con.Close()
        End Try
    End Sub
End Class
