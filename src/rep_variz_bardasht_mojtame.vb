' Shows a local report of Tbl_cardex rows in a date range typed on the form, narrowed by one of
' three choices in ComboBox1. Load seeds both range boxes from main's date label. The button click
' stores the range in My.Settings, runs the OleDb query for the chosen index, and fills a DataSet
' table named Tbl_cardex. It then binds that table and the settings to the report's binding
' sources and refreshes ReportViewer1. All branches share the form-level connection con, which is
' opened only around each Fill.
Imports System.Data.OleDb

Public Class rep_variz_bardasht_mojtame
    ''' <summary>
    ''' The one connection reused by all three query branches; each branch closes it after Fill, or
    ''' in its Catch if the query fails.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' Reassigns the connection string before every query, which needs con to be closed at that
    ''' moment.
    ''' </summary>
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub rep_variz_bardasht_mojtame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        ' Both bounds start at the same value, so a report run without edits covers only rows
        ' whose tarikh matches that one date.
        txt_date.Text = main.lbl_date.Text
        MaskedTextBox1.Text = main.lbl_date.Text
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The range is stored before the query so that MySettingsBindingSource, bound to
        ' My.Settings after the Fill, gives the report the same bounds used in the filter; Save
        ' persists them even if the query then fails.
        My.Settings.min_date = txt_date.Text
        My.Settings.max_date = MaskedTextBox1.Text
        My.Settings.Save()

        ' The three blocks differ only in the first WHERE group; a SelectedIndex outside 0 to 2
        ' runs no query and leaves the viewer unchanged.
        If ComboBox1.SelectedIndex = 0 Then
            Try
                Dim ds As New DataSet
                Dim cmd As New OleDbCommand
                Dim da As New OleDbDataAdapter
                Dim vahed_id As String = "999999"
                connect()
                ds.Clear()
                ' First group: rows with vahed_id > 0 in range and hazine = 0, with any variz.
                ' Second group, present in every choice: rows with vahed_id 999999 in range whose
                ' hazine and variz are both non-negative. For example, a row with vahed_id 5,
                ' hazine 0, variz 0 appears here and under index 1 but not under index 2, while a
                ' vahed_id 999999 row with hazine 120 appears under all three. The LEFT JOIN keeps
                ' rows that have no tbl_vahed_ha match, which leaves their nam null.
                cmd.CommandText = "SELECT Tbl_cardex.id, (tbl_vahed_ha.nam & tbl_vahed_ha.vahed_no) as nam , Tbl_cardex.vahed_id, Tbl_cardex.sarfasl, Tbl_cardex.hazine, Tbl_cardex.variz, Tbl_cardex.tarikh, Tbl_cardex.tozihat, Tbl_cardex.sh_fish FROM Tbl_cardex LEFT JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id  WHERE (((Tbl_cardex.vahed_id)>0) AND  ((Tbl_cardex.tarikh) >= @date1) and ((Tbl_cardex.tarikh) <= @date2) AND ((Tbl_cardex.hazine)=0)) OR (((Tbl_cardex.vahed_id)=999999) AND ((Tbl_cardex.tarikh) >= @date1) and ((Tbl_cardex.tarikh) <= @date2) AND ((Tbl_cardex.hazine)>=0) AND ((Tbl_cardex.variz)>=0)) order by tarikh"
                cmd.Parameters.Clear()
                ' Both bounds are sent as text exactly as typed. OleDb binds parameters by
                ' position, so the repeated @date1 and @date2 names in the text receive the first
                ' and second values.
                cmd.Parameters.Add("@date1", OleDbType.WChar).Value = txt_date.Text.ToString
                cmd.Parameters.Add("@date2", OleDbType.WChar).Value = MaskedTextBox1.Text.ToString
                cmd.Parameters.Add("@vahed_id", OleDbType.WChar).Value = vahed_id.ToString
                cmd.Connection = con
                da.SelectCommand = cmd
                da.SelectCommand.Connection = con
                con.Open()
                ' The table name given here must match the DataMember set below, or the binding
                ' fails.
                da.Fill(ds, "Tbl_cardex")
                con.Close()
                ' Binding a new DataSet replaces the rows from any earlier click.
                Tbl_cardex1BindingSource.DataSource = ds
                Tbl_cardex1BindingSource.DataMember = "Tbl_cardex"
                ' Set the context data source.
                MySettingsBindingSource.DataSource = My.Settings
                ' This call will refresh the report.  
                Me.WindowState = FormWindowState.Maximized
                ' The form caption becomes the report's display name. RefreshReport then renders
                ' from the newly bound sources before the print layout and page-width zoom are
                ' applied.
                Me.ReportViewer1.LocalReport.DisplayName = Me.Text
                Me.ReportViewer1.RefreshReport()
                Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth

            Catch ex As Exception
                ' The Close here matters because a failed Fill skips the Close in the Try, and the
                ' next click's connect needs a closed connection.
                MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
                con.Close()
            End Try

        End If
        If ComboBox1.SelectedIndex = 1 Then
            Try
                Dim ds As New DataSet
                Dim cmd As New OleDbCommand
                Dim da As New OleDbDataAdapter
                Dim vahed_id As String = "999999"
                connect()

                ds.Clear()
                ' Same as index 0, except that the vahed_id > 0 rows must also have variz = 0.
                cmd.CommandText = "SELECT Tbl_cardex.id, (tbl_vahed_ha.nam & tbl_vahed_ha.vahed_no) as nam , Tbl_cardex.vahed_id, Tbl_cardex.sarfasl, Tbl_cardex.hazine, Tbl_cardex.variz, Tbl_cardex.tarikh, Tbl_cardex.tozihat, Tbl_cardex.sh_fish FROM Tbl_cardex LEFT JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id  WHERE (((Tbl_cardex.variz)=0) and ((Tbl_cardex.vahed_id)>0) AND  ((Tbl_cardex.tarikh) >= @date1) and ((Tbl_cardex.tarikh) <= @date2) AND ((Tbl_cardex.hazine)=0)) OR (((Tbl_cardex.vahed_id)=999999) AND ((Tbl_cardex.tarikh) >= @date1) and ((Tbl_cardex.tarikh) <= @date2) AND ((Tbl_cardex.hazine)>=0) AND ((Tbl_cardex.variz)>=0)) order by tarikh"
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@date1", OleDbType.WChar).Value = txt_date.Text.ToString
                cmd.Parameters.Add("@date2", OleDbType.WChar).Value = MaskedTextBox1.Text.ToString
                cmd.Parameters.Add("@vahed_id", OleDbType.WChar).Value = vahed_id.ToString
                cmd.Connection = con
                da.SelectCommand = cmd
                da.SelectCommand.Connection = con
                con.Open()
                da.Fill(ds, "Tbl_cardex")
                con.Close()
                Tbl_cardex1BindingSource.DataSource = ds
                Tbl_cardex1BindingSource.DataMember = "Tbl_cardex"
                MySettingsBindingSource.DataSource = My.Settings

                ' This call will refresh the report.  
                Me.WindowState = FormWindowState.Maximized
                Me.ReportViewer1.LocalReport.DisplayName = Me.Text
                Me.ReportViewer1.RefreshReport()
                Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth

            Catch ex As Exception
                MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
                con.Close()
            End Try

        End If

        If ComboBox1.SelectedIndex = 2 Then
            Try
                Dim ds As New DataSet
                Dim cmd As New OleDbCommand
                Dim da As New OleDbDataAdapter
                Dim vahed_id As String = "999999"
                connect()

                ds.Clear()
                ' Same as index 0, except that the vahed_id > 0 rows need variz > 0. Indexes 1 and
                ' 2 together split index 0's unit rows by whether variz is zero, though neither
                ' includes the negative-variz rows that index 0 shows.
                cmd.CommandText = "SELECT Tbl_cardex.id, (tbl_vahed_ha.nam & tbl_vahed_ha.vahed_no) as nam , Tbl_cardex.vahed_id, Tbl_cardex.sarfasl, Tbl_cardex.hazine, Tbl_cardex.variz, Tbl_cardex.tarikh, Tbl_cardex.tozihat, Tbl_cardex.sh_fish FROM Tbl_cardex LEFT JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id  WHERE (((Tbl_cardex.variz)>0) and ((Tbl_cardex.vahed_id)>0) AND  ((Tbl_cardex.tarikh) >= @date1) and ((Tbl_cardex.tarikh) <= @date2) AND ((Tbl_cardex.hazine)=0)) OR (((Tbl_cardex.vahed_id)=999999) AND ((Tbl_cardex.tarikh) >= @date1) and ((Tbl_cardex.tarikh) <= @date2) AND ((Tbl_cardex.hazine)>=0) AND ((Tbl_cardex.variz)>=0)) order by tarikh"
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@date1", OleDbType.WChar).Value = txt_date.Text.ToString
                cmd.Parameters.Add("@date2", OleDbType.WChar).Value = MaskedTextBox1.Text.ToString
                cmd.Parameters.Add("@vahed_id", OleDbType.WChar).Value = vahed_id.ToString
                cmd.Connection = con
                da.SelectCommand = cmd
                da.SelectCommand.Connection = con
                con.Open()
                da.Fill(ds, "Tbl_cardex")
                con.Close()
                Tbl_cardex1BindingSource.DataSource = ds
                Tbl_cardex1BindingSource.DataMember = "Tbl_cardex"
                ' Set the context data source.
                MySettingsBindingSource.DataSource = My.Settings

                ' This call will refresh the report.  
                Me.WindowState = FormWindowState.Maximized
                Me.ReportViewer1.LocalReport.DisplayName = Me.Text
                Me.ReportViewer1.RefreshReport()
                Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth

            Catch ex As Exception
                ' As in the other branches, closing here keeps con reusable for the next click.
                MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
                con.Close()
            End Try

        End If
    End Sub
End Class
