Imports System.Data.OleDb

''' <summary>
''' Shows how one expense was split among units. The user picks a heading, then one of its expenses,
''' and the report lists each unit's share from Tbl_cardex.
''' </summary>
Public Class rep_taghsim
    Dim con As New OleDbConnection
    ' The heading's expenses, in the order of ComboBox1's items.
    Dim dt_hazine As New DataTable

    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub rep_taghsim_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' sarfasl_search puts the picked heading in lbl_sarfasl and calls load_combo.
        sarfasl_search.Show()
        sarfasl_search.Focus()
    End Sub

    ''' <summary>
    ''' Public so that the heading picker can call it after setting lbl_sarfasl. It rebuilds
    ''' ComboBox1 row for row from dt_hazine, so item i always describes row i, and Button1 depends
    ''' on that.
    ''' </summary>
    Public Sub load_combo()
        Try
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ' A new table on each call, so rows of an earlier heading do not remain.
            dt_hazine = New DataTable
            cmd.CommandText = "SELECT id, sarfasl, tarikh, mablagh, tozihat, TIM FROM tbl_hazine WHERE sarfasl=@sarfasl ORDER BY tarikh DESC, id DESC"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = lbl_sarfasl.Text
            cmd.Connection = con
            da.SelectCommand = cmd
            con.Open()
            da.Fill(dt_hazine)
            con.Close()

            ' The old items are cleared so the combo's indexes stay aligned with the new table.
            ComboBox1.Items.Clear()
            For Each r As DataRow In dt_hazine.Rows
                ComboBox1.Items.Add(r("tarikh") & " - " & r("mablagh") & " - " & r("tozihat"))
            Next
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' If no expense is chosen, nothing happens.
        If ComboBox1.SelectedIndex = -1 Then Exit Sub
        ' The selected index maps straight to dt_hazine because load_combo added the items in the
        ' table's row order.
        Dim r As DataRow = dt_hazine.Rows(ComboBox1.SelectedIndex)
        ' The report header shows the expense's date through the settings range.
        My.Settings.min_date = r("tarikh").ToString
        My.Settings.max_date = r("tarikh").ToString
        ' Both ends hold the same date, so the header shows a single day.
        My.Settings.Save()
        Try
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ' The per-unit ledger rows of one expense share its sarfasl and TIM (hazine_ha saves them so).
            cmd.CommandText = "SELECT tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, tbl_vahed_ha.masahat, tbl_vahed_ha.tedad, tbl_vahed_ha.noe_tamlik, tbl_vahed_ha.vaziyat, Tbl_cardex.sarfasl, Tbl_cardex.hazine FROM Tbl_cardex INNER JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id WHERE Tbl_cardex.sarfasl=@sarfasl AND Tbl_cardex.TIM=@TIM AND Tbl_cardex.vahed_id<>999999 ORDER BY tbl_vahed_ha.block, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no"
            cmd.Parameters.Clear()
            ' Rows with vahed_id 999999 are excluded. INNER JOIN also drops ledger rows that have
            ' no matching unit. The result is sorted by block, tabaghe and vahed_no.
            cmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = lbl_sarfasl.Text
            ' The expense's TIM value, passed as text, ties the ledger rows to this one expense.
            cmd.Parameters.Add("@TIM", OleDbType.WChar).Value = r("TIM").ToString
            cmd.Connection = con
            da.SelectCommand = cmd
            ' The report binds to this typed table on the form's DataSet1. It is cleared first
            ' because Fill adds to the rows already there, so an earlier expense's rows would
            ' otherwise remain.
            Me.DataSet1.hazine_ha.Clear()
            con.Open()
            da.Fill(Me.DataSet1.hazine_ha)
            con.Close()

            Me.MySettingsBindingSource.DataSource = My.Settings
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
