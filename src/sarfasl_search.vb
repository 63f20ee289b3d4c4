' Lists the charge headings from tbl_sarfasl and, on a click on a data row, copies that heading
' into hazine_ha or rep_taghsim when they are visible, then closes. load_data sets the connection
' string through connect, fills a new DataSet each time and configures the grid columns by
' position. The click handler relies on that same column order.
Imports System.Data.OleDb
Public Class sarfasl_search
    Dim con As New OleDbConnection

    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub


    Private Sub load_data()
        Try

            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim sda As New OleDbDataAdapter

            connect()
            ds.Clear()
            ' SELECT * returns the table's own column order, and the header and width settings
            ' below assume at least six columns with the id first.
            cmd.CommandText = "SELECT * From tbl_sarfasl"
            cmd.Parameters.Clear()
            cmd.Connection = con
            sda.SelectCommand = cmd
            sda.SelectCommand.Connection = con
            con.Open()
            sda.Fill(ds, "tbl_sarfasl")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_sarfasl"


            With DataGridView1
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "نام سرفصل شارژ"
                .Columns(2).HeaderText = "نوع تقسیم"
                .Columns(3).HeaderText = "محل تقسیم"
                .Columns(4).HeaderText = "واحد خالی%"
                .Columns(5).HeaderText = "توضیحات"
                .Columns(1).Width = 150
                .Columns(2).Width = 150
                .Columns(3).Width = 110
                .Columns(4).Width = 110
                .Columns(5).Width = 230
            End With
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            ' Without a Finally block, this Close covers the failure path, while the success path
            ' closes right after Fill.
            con.Close()
        End Try

    End Sub

    Private Sub sarfasl_search_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        load_data()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Clicks on a header give a RowIndex of -1, so the handler exits without copying anything
        ' and the form stays open.
        If e.RowIndex < 0 Then Exit Sub
        Dim i As Integer = e.RowIndex
        If hazine_ha.Visible = True Then
            hazine_ha.Label1.Text = DataGridView1.Item(0, i).Value
            hazine_ha.lbl_sarfasl.Text = DataGridView1.Item(1, i).Value
            hazine_ha.Label3.Text = DataGridView1.Item(2, i).Value
            hazine_ha.Label4.Text = DataGridView1.Item(3, i).Value
            hazine_ha.lbl_sahm_darsad.Text = DataGridView1.Item(4, i).Value
            ' When the split-type text equals this fixed phrase, the share grid is hidden and the
            ' calculation runs once; any other value shows the grid and reloads hazine_ha.
            If hazine_ha.Label3.Text = "برداشت مستقیم از حساب مجتمع" Then
                hazine_ha.DataGridView1.Visible = False
                hazine_ha.Label10.Visible = False
                ' PerformClick runs before the button is disabled because a disabled button does
                ' not respond to PerformClick.
                hazine_ha.btn_mohasebe.PerformClick()
                hazine_ha.btn_mohasebe.Enabled = False
            Else
                hazine_ha.DataGridView1.Visible = True
                hazine_ha.lbl_jam_kol.Visible = True
                hazine_ha.Label10.Visible = True
                hazine_ha.btn_mohasebe.Enabled = True
                hazine_ha.load_data()
            End If
        End If
        If rep_taghsim.Visible = True Then
            rep_taghsim.lbl_sarfasl.Text = DataGridView1.Item(1, i).Value
            ' rep_taghsim receives only the heading name and then rebuilds its combo from it.
            rep_taghsim.load_combo()
        End If
        ' The form closes after any data-row click, even when neither target form is visible.
        Me.Close()
    End Sub

End Class
