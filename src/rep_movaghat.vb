' Builds a report of unit balances from card entries in an OLE DB database and shows it in a
' report viewer. Button1 reads Label2 to choose units whose summed deposits minus costs are below
' zero or above zero. It reads CheckBox1 to choose between a date-limited run and a run over all
' dates. A date-limited run first drops and recreates a stored query with the two dates written
' into its text, then selects from it with an optional block filter taken from ComboBox1. Every
' run fills a fresh DataSet, binds it and My.Settings to the report's binding sources and
' refreshes the viewer.
Imports System.Data.OleDb

Public Class rep_movaghat
    ''' <summary>
    ''' Shared connection used for the final SELECT of every run. connect only resets its connection
    ''' string, so it must be closed before connect is called again, which is why each path and each
    ''' Catch closes it.
    ''' </summary>
    Dim con As New OleDbConnection

    ''' <summary>
    ''' Setting ConnectionString on an open connection throws, so callers rely on con having been
    ''' closed by the previous run.
    ''' </summary>
    Sub connect()
        con.ConnectionString = con_str
    End Sub

    Private Sub rep_movaghat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        ' The end date starts as the date shown on main; the start date is only filled once
        ' CheckBox1 is toggled.
        MaskedTextBox2.Text = main.lbl_date.Text
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The start date is reset to the current date on every toggle, in either direction, so a
        ' range typed earlier is lost when the box is switched off and on again.
        MaskedTextBox1.Text = main.lbl_date.Text
        If CheckBox1.Checked Then
            MaskedTextBox1.Enabled = True
            MaskedTextBox2.Enabled = True
        Else
            MaskedTextBox1.Enabled = False
            MaskedTextBox2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each click builds a new DataSet, command and adapter, so nothing from an earlier run carries
    ''' over except con and the stored queries.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The header value joins the form caption, a fixed separator and the start date, and
        ' My.Settings is bound later to MySettingsBindingSource. Saving happens before the query,
        ' so the settings change even when the query later fails.
        My.Settings.min_date = Me.Text + " از: " + MaskedTextBox1.Text
        My.Settings.max_date = MaskedTextBox2.Text
        My.Settings.Save()

        ' Label2 text is compared with the number 0 through Visual Basic's implicit conversion.
        ' "0" takes the branch that keeps negative balances and any other numeric text takes the
        ' branch that keeps positive ones, while non-numeric text throws an invalid cast outside
        ' any Try.
        If Label2.Text = 0 Then
            ' Checked means the two date boxes bound the rows; unchecked means all dates are read.
            If CheckBox1.Checked Then
                Dim connection As OleDbConnection = New OleDbConnection()
                Try
                    Dim data As DataSet = New DataSet
                    Dim cmd As OleDbCommand = New OleDbCommand
                    Dim ad As New OleDbDataAdapter
                    Dim strconnection As String = con_str
                    connection.ConnectionString = strconnection
                    connection.Open()
                    cmd.Connection = connection
                    ' The DROP needs qu_bedehkaran to exist already. If it does not, this throws,
                    ' the Catch shows the message, and nothing is recreated or shown.
                    cmd.CommandText = "DROP PROC qu_bedehkaran"
                    cmd.ExecuteNonQuery()
                    connection.Close()
                    connection.ConnectionString = strconnection
                    connection.Open()
                    cmd.Connection = connection
                    ' The dates are placed into the query text as quoted literals, so the stored
                    ' query keeps this range until the next dated run recreates it. jam is deposit
                    ' minus cost summed per unit: a unit with variz 100 and hazine 250 gives -150,
                    ' which passes HAVING < 0 and is kept.
                    cmd.CommandText = "CREATE PROC qu_bedehkaran AS SELECT tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, Sum(Tbl_cardex.hazine) AS SumOfhazine, Sum(Tbl_cardex.variz) AS SumOfvariz, Sum([variz]-[hazine]) AS jam, tbl_vahed_ha.block FROM Tbl_cardex INNER JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id WHERE (((Tbl_cardex.tarikh) between '" + MaskedTextBox1.Text + "' and '" + MaskedTextBox2.Text + "' )) GROUP BY tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, tbl_vahed_ha.block HAVING (((Sum([variz]-[hazine]))<0)) ORDER BY Sum([variz]-[hazine])"

                    cmd.ExecuteNonQuery()
                    connection.Close()
                    ' The final read goes through the shared con rather than the local connection,
                    ' which has just been closed; cmd is reused and repointed below.
                    connect()
                    data.Clear()
                    ' An empty ComboBox1 text turns the pattern into '%%', which matches every
                    ' block. The text is read only when CheckBox2 is checked.
                    cmd.CommandText = "SELECT * From qu_bedehkaran where block like '%' + @block +'%' order by block,tabaghe,vahed_no,jam"
                    cmd.Parameters.Clear()
                    cmd.Parameters.Add("@block", OleDbType.WChar).Value = If(CheckBox2.Checked, ComboBox1.Text.ToString, "")
                    cmd.Connection = con
                    ad.SelectCommand = cmd
                    ad.SelectCommand.Connection = con
                    con.Open()
                    ' The table name given to Fill must match the DataMember set below, or the
                    ' binding source finds no rows.
                    ad.Fill(data, "qu_bedehkaran")
                    con.Close()
                    ' The debtor and creditor runs feed this same binding source; only DataMember
                    ' differs.
                    qu_bedehkaranBindingSource.DataSource = data
                    qu_bedehkaranBindingSource.DataMember = "qu_bedehkaran"
                    MySettingsBindingSource.DataSource = My.Settings
                    Me.WindowState = FormWindowState.Maximized
                    Me.ReportViewer1.LocalReport.DisplayName = Me.Text
                    ' Refresh comes after both binding sources are set, so the viewer renders the
                    ' newly filled rows and the saved header values.
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                    Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
                Catch ex As Exception
                    MessageBox.Show(error_msg & Environment.NewLine & ex.Message, title_msg_info)
                    ' Both connections are closed here so that the next click can call connect on
                    ' con without it still being open.
                    connection.Close()
                    con.Close()
                End Try

            Else
                Try
                    Dim data As DataSet = New DataSet
                    Dim cmd As OleDbCommand = New OleDbCommand
                    Dim ad As New OleDbDataAdapter
                    ' No stored query is touched in this path, so only con is opened.
                    connect()
                    data.Clear()
                    ' With no date range, this reads the same grouping as the stored query over
                    ' every date, so its rows cover the whole period. The block filter is not
                    ' applied here.
                    cmd.CommandText = "SELECT * From (SELECT tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, Sum(Tbl_cardex.hazine) AS SumOfhazine, Sum(Tbl_cardex.variz) AS SumOfvariz, Sum([variz]-[hazine]) AS jam, tbl_vahed_ha.block FROM Tbl_cardex INNER JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id GROUP BY tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, tbl_vahed_ha.block HAVING (((Sum([variz]-[hazine]))<0))) AS q order by block,tabaghe,vahed_no,jam"
                    cmd.Parameters.Clear()
                    cmd.Connection = con
                    ad.SelectCommand = cmd
                    ad.SelectCommand.Connection = con
                    con.Open()
                    ad.Fill(data, "qu_bedehkaran")
                    con.Close()
                    qu_bedehkaranBindingSource.DataSource = data
                    qu_bedehkaranBindingSource.DataMember = "qu_bedehkaran"
                    MySettingsBindingSource.DataSource = My.Settings
                    Me.WindowState = FormWindowState.Maximized
                    Me.ReportViewer1.LocalReport.DisplayName = Me.Text
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                    Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
                Catch ex As Exception
                    MessageBox.Show(error_msg & Environment.NewLine & ex.Message, title_msg_info)
                    con.Close()
                End Try
            End If
        Else
            ' Mirrors the branch above with the sign of the HAVING test flipped, so units whose
            ' deposits exceed their costs are listed.
            If CheckBox1.Checked Then
                Dim connection As OleDbConnection = New OleDbConnection()
                Try
                    Dim data As DataSet = New DataSet
                    Dim cmd As OleDbCommand = New OleDbCommand
                    Dim ad As New OleDbDataAdapter
                    Dim strconnection As String = con_str
                    connection.ConnectionString = strconnection
                    connection.Open()
                    cmd.Connection = connection
                    ' As with the other stored query, this DROP fails when qu_bestankaran does not
                    ' exist, which ends the run in the Catch.
                    cmd.CommandText = "DROP PROC qu_bestankaran"
                    cmd.ExecuteNonQuery()
                    connection.Close()
                    connection.ConnectionString = strconnection
                    connection.Open()
                    cmd.Connection = connection
                    ' A unit with variz 300 and hazine 120 gives jam 180 and is kept by HAVING >
                    ' 0. A unit at exactly 0 is left out of both reports.
                    cmd.CommandText = "CREATE PROC qu_bestankaran AS SELECT tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, Sum(Tbl_cardex.hazine) AS SumOfhazine, Sum(Tbl_cardex.variz) AS SumOfvariz, Sum([variz]-[hazine]) AS jam, tbl_vahed_ha.block FROM Tbl_cardex INNER JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id WHERE (((Tbl_cardex.tarikh) between '" + MaskedTextBox1.Text + "' and '" + MaskedTextBox2.Text + "' )) GROUP BY tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, tbl_vahed_ha.block HAVING (((Sum([variz]-[hazine]))>0)) ORDER BY Sum([variz]-[hazine])"
                    cmd.ExecuteNonQuery()
                    connection.Close()
                    connect()
                    data.Clear()
                    cmd.CommandText = "SELECT * From qu_bestankaran where block like '%' + @block +'%' order by block,tabaghe,vahed_no,jam"
                    cmd.Parameters.Clear()
                    cmd.Parameters.Add("@block", OleDbType.WChar).Value = If(CheckBox2.Checked, ComboBox1.Text.ToString, "")
                    cmd.Connection = con
                    ad.SelectCommand = cmd
                    ad.SelectCommand.Connection = con
                    con.Open()
                    ad.Fill(data, "qu_bestankaran")
                    con.Close()
                    ' The creditor rows reuse qu_bedehkaranBindingSource, with DataMember switched
                    ' to the qu_bestankaran table filled above.
                    qu_bedehkaranBindingSource.DataSource = data
                    qu_bedehkaranBindingSource.DataMember = "qu_bestankaran"
                    MySettingsBindingSource.DataSource = My.Settings
                    Me.WindowState = FormWindowState.Maximized
                    Me.ReportViewer1.LocalReport.DisplayName = Me.Text
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                    Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
                Catch ex As Exception
                    MessageBox.Show(error_msg & Environment.NewLine & ex.Message, title_msg_info)
                    connection.Close()
                    con.Close()
                End Try

            Else
                Try
                    Dim data As DataSet = New DataSet
                    Dim cmd As OleDbCommand = New OleDbCommand
                    Dim ad As New OleDbDataAdapter
                    connect()
                    data.Clear()
                    ' Like the debtor query over all dates, this reads no dates and no block
                    ' filter, so CheckBox2 and ComboBox1 have no effect on this run.
                    cmd.CommandText = "SELECT * From (SELECT tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, Sum(Tbl_cardex.hazine) AS SumOfhazine, Sum(Tbl_cardex.variz) AS SumOfvariz, Sum([variz]-[hazine]) AS jam, tbl_vahed_ha.block FROM Tbl_cardex INNER JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id GROUP BY tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, tbl_vahed_ha.block HAVING (((Sum([variz]-[hazine]))>0))) AS q order by block,tabaghe,vahed_no,jam"
                    cmd.Parameters.Clear()
                    cmd.Connection = con
                    ad.SelectCommand = cmd
                    ad.SelectCommand.Connection = con
                    con.Open()
                    ad.Fill(data, "qu_bestankaran")
                    con.Close()
                    qu_bedehkaranBindingSource.DataSource = data
                    qu_bedehkaranBindingSource.DataMember = "qu_bestankaran"
                    MySettingsBindingSource.DataSource = My.Settings
                    Me.WindowState = FormWindowState.Maximized
                    Me.ReportViewer1.LocalReport.DisplayName = Me.Text
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                    Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
                Catch ex As Exception
                    MessageBox.Show(error_msg & Environment.NewLine & ex.Message, title_msg_info)
                    ' Closing con here keeps the next connect call from running against an open
                    ' connection.
                    con.Close()
                End Try
            End If

        End If
    End Sub

    ''' <summary>
    ''' Unchecking disables the combo; its text stays but is no longer used as the block filter.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Checking also enables Button1, but unchecking leaves Button1 as it was.
        If CheckBox2.Checked Then
            Button1.Enabled = True
            ComboBox1.Enabled = True
        Else
            ComboBox1.Enabled = False
        End If
    End Sub
End Class
