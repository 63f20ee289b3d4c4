' Records income entries against a heading and lists the ones already saved. btn_sabt_Click parses
' the amount and inserts a Tbl_cardex row with the fixed vahed_id 999999 and a zero hazine. It
' then calls load_data, which reads back the rows for the heading in lbl_sarfasl, binds them to
' the grid and totals their deposits. Both routines share the form-level connection con, which
' connect() prepares before each Open. txt_mablagh regroups its digits as the user types, and the
' insert strips those separators out again.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbDataAdapter
Imports System.Data.OleDb.OleDbCommand
Imports System.Data.OleDb.OleDbConnection
Imports Microsoft.Reporting.WinForms
Public Class daramadha
    ''' <summary>
    ''' One connection shared by load_data and btn_sabt_Click, opened just before each command and
    ''' closed right after rather than held open.
    ''' </summary>
    Dim con As New OleDbConnection
    Private Sub connect()
        ' Only assigns the connection string; callers run it while con is closed, since an open
        ' OleDbConnection rejects a new ConnectionString.
        con.ConnectionString = connectiondb.con_str                   'database connection
    End Sub
    ''' <summary>
    ''' Opens daramad_sarfasl with its text box, label and delete, edit and save buttons hidden and
    ''' a khaki colour scheme; Button5 below shows the same form without changing any of these
    ''' settings.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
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

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        daramad_sarfasl.Show()
        daramad_sarfasl.Focus()
    End Sub

    ''' <summary>
    ''' Takes the default entry date from main's date label, so a saved row gets that date unless
    ''' the user edits txt_date.
    ''' </summary>
    Private Sub daramadha_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        txt_date.Text = main.lbl_date.Text 'date
    End Sub

    Sub load_data()
        Try
            Dim ds_revolt As New DataSet
            Dim cmd_revolt As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ds_revolt.Clear()
            ' OleDb binds parameters by position, not by name. The single @sarfasl fills the only
            ' placeholder, and 999999 matches the vahed_id that btn_sabt_Click writes. Results are
            ' sorted newest date first, then by highest id.
            cmd_revolt.CommandText = "SELECT Tbl_cardex.id, Tbl_cardex.vahed_id, Tbl_cardex.sarfasl, Tbl_cardex.variz, Tbl_cardex.tarikh, Tbl_cardex.tozihat, Tbl_cardex.sh_fish FROM Tbl_cardex WHERE (((Tbl_cardex.vahed_id)=999999) AND ((Tbl_cardex.sarfasl)=@sarfasl)) ORDER BY Tbl_cardex.tarikh DESC , Tbl_cardex.id DESC"
            cmd_revolt.Parameters.Clear()
            cmd_revolt.Parameters.Add("@sarfasl", OleDbType.WChar).Value = lbl_sarfasl.Text
            cmd_revolt.Connection = con
            da.SelectCommand = cmd_revolt
            da.SelectCommand.Connection = con
            con.Open()
            da.Fill(ds_revolt, "Tbl_cardex")
            con.Close()
            DataGridView1.DataSource = ds_revolt
            DataGridView1.DataMember = "Tbl_cardex"
            With DataGridView1
                ' Column indexes follow the SELECT order: 0 id, 1 vahed_id (hidden), 2 sarfasl, 3
                ' variz, 4 tarikh, 5 tozihat, 6 sh_fish.
                .Columns.Item(1).Visible = False

                .Columns.Item(0).HeaderText = "شماره سند"
                .Columns.Item(2).HeaderText = "سرفصل"
                .Columns.Item(3).HeaderText = "واریز"
                .Columns.Item(4).HeaderText = "تاریخ"
                .Columns.Item(5).HeaderText = "توضیحات"
                .Columns.Item(6).HeaderText = "ش فیش/چک"

                .Columns.Item(2).FillWeight = 150
                .Columns.Item(6).FillWeight = 150
                .Columns.Item(0).FillWeight = 70

                .Columns.Item(3).DefaultCellStyle.Format = "N0"  'format 
            End With

            Dim vs_hazine As Double = 0.0
            ' Adds the variz cell of every grid row. For example, rows of 1500000 and 250000 give
            ' 1750000, which is shown as "1,750,000".
            For c = 0 To DataGridView1.RowCount - 1
                vs_hazine += DataGridView1.Item(3, c).Value
            Next
            lbl_s_hazine.Text = vs_hazine
            lbl_s_hazine.Text = FormatNumber(lbl_s_hazine.Text, 0)       'format number
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        bank_search.Show()
        bank_search.Focus()
    End Sub

    Private Sub btn_sabt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sabt.Click
        Try
            ' Removes both the ASCII comma and the Arabic comma that the amount box may contain,
            ' then converts to Double; "1,250,000" becomes 1250000. Empty or non-numeric text
            ' fails here and goes to Catch, so nothing is inserted.
            Dim vs_variz As Double = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "")
            Dim ds_1 As New DataSet
            Dim cmd_daramad As New OleDbCommand
            Dim da1 As New OleDbDataAdapter
            cmd_daramad.CommandText = "insert into Tbl_cardex ( " _
                                    & "vahed_id, " _
                                    & "sarfasl, " _
                                    & "hazine, " _
                                    & "variz, " _
                                    & "tarikh, " _
                                    & "tozihat, " _
                                    & "sh_fish, " _
                                    & "tbl_bank_name_id " _
                                    & ") values (" _
                                    & "@vahed_id," _
                                    & "@sarfasl," _
                                    & "@hazine," _
                                    & "@variz," _
                                    & "@tarikh," _
                                    & "@tozihat," _
                                    & "@sh_fish," _
                                    & "@tbl_bank_name_id )"
            ' Parameters are added in exactly the column-list order because OleDb matches them by
            ' position. The fixed "999999" is the value load_data filters on.
            cmd_daramad.Parameters.Clear()
            cmd_daramad.Parameters.Add("@vahed_id", OleDbType.WChar).Value = "999999"
            cmd_daramad.Parameters.Add("@sarfasl", OleDbType.WChar).Value = lbl_sarfasl.Text
            cmd_daramad.Parameters.Add("@hazine", OleDbType.WChar).Value = "0" 'hazine
            cmd_daramad.Parameters.Add("@variz", OleDbType.WChar).Value = vs_variz
            cmd_daramad.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
            cmd_daramad.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozihat.Text.ToString
            cmd_daramad.Parameters.Add("@sh_fish", OleDbType.WChar).Value = txt_sh_fish.Text.ToString
            cmd_daramad.Parameters.Add("@tbl_bank_name_id", OleDbType.WChar).Value = lbl_bank_id.Text.ToString
            connect()
            cmd_daramad.Connection = con
            con.Open()
            cmd_daramad.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)

            ' Reloading after the insert puts the new row into the grid and the total.
            load_data()
            txt_date.Focus()
        Catch ex As Exception
            MessageBox.Show("4591" & msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Setting Text resets the caret, so the caret is moved back to the end. Text that FormatNumber
    ''' cannot parse throws here, and the error is ignored, leaving the box as typed.
    ''' </summary>
    Private Sub txt_mablagh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_mablagh.TextChanged
        Try
            If txt_mablagh.Text <> "" Then
                txt_mablagh.Text = FormatNumber(txt_mablagh.Text, 0)
                txt_mablagh.SelectionStart = txt_mablagh.TextLength 'cursor stay end of text
            Else
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
