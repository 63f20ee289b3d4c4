' Lets the user search the tbl_vahed_ha table and pick a row to hand to other open forms. Each of
' the four filter boxes, and the form's Load event, reruns load_data, which refills the grid with
' rows whose fields contain the typed text. Clicking a row copies its id and a combined
' name/unit/floor label into every visible receiving form, then closes this form. The form-level
' connection is shared by all queries and is opened only for the duration of each fill.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Drawing
Public Class vahed_search
    ''' <summary>
    ''' Shared by every load_data call; it must be closed between calls, or the next Open fails.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' Reassigns the connection string before each query.
    ''' </summary>
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub
    Private Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim adapter As New OleDbDataAdapter
            connect()
            ds.Clear()
            ' An empty box yields '%%', so it filters nothing; results are ordered by block, floor
            ' and unit number.
            cmd.CommandText = "SELECT id,nam,tabaghe,vahed_no,tozihat,noe_tamlik,block From tbl_vahed_ha where nam like '%'+@nam+'%' and tabaghe like '%'+@tabaghe+'%' and vahed_no like '%'+@vahed_no+'%' and tozihat like '%'+@tozihat+'%' order by block,tabaghe,vahed_no "
            ' OleDb binds parameters by position, not name, so these Add calls must stay in the
            ' same order as the placeholders in the SQL.
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@nam", OleDbType.WChar).Value = TextBox1.Text.ToString
            cmd.Parameters.Add("@tabaghe", OleDbType.WChar).Value = TextBox2.Text.ToString
            cmd.Parameters.Add("@vahed_no", OleDbType.WChar).Value = TextBox3.Text.ToString
            cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = TextBox4.Text.ToString
            cmd.Connection = con
            adapter.SelectCommand = cmd
            adapter.SelectCommand.Connection = con
            con.Open()
            ' The DataSet table name here must match the DataMember set below.
            adapter.Fill(ds, "tbl_sarfasl")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_sarfasl"
            With DataGridView1
                ' Column indexes follow the SELECT order, and the click handler also reads cells 0
                ' to 3 by these positions; column 0 is the hidden id.
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "نام مالک"
                .Columns(2).HeaderText = "طبقه"
                .Columns(3).HeaderText = "شماره واحد"
                .Columns(4).HeaderText = "توضیحات"
                .Columns(5).HeaderText = "نوع تملیک"
                .Columns(6).HeaderText = "بلوک"
            End With
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_info)
            ' Closing here lets the next keystroke reopen the connection after a failed query.
            con.Close()
        End Try
    End Sub
    Private Sub vahed_search_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = main.Icon
        load_data()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        load_data()
    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        load_data()
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        load_data()
    End Sub
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        load_data()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A click on the header row gives RowIndex -1, so that click is ignored.
        If e.RowIndex < 0 OrElse DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim i As Integer
        i = DataGridView1.CurrentRow.Index
        ' The checks below are independent, so several visible forms can all receive the same
        ' selection.
        If pardakht.Visible Then
            pardakht.lbl_vahed_id.Text = DataGridView1.Item(0, i).Value
            ' The reload runs before lbl_name is filled, so it can rely only on the id label.
            pardakht.load_data()
            pardakht.lbl_name.Text = DataGridView1.Item(1, i).Value & " واحد شماره:" & DataGridView1.Item(3, i).Value & "طبقه:" & DataGridView1.Item(2, i).Value
        End If

        If aza_transfer.Visible Then
            ' This label chooses which slot receives the row: 1 fills the first id and name, and
            ' any other value fills the second.
            If aza_transfer.lbl_select.Text = 1 Then
                aza_transfer.lbl_vahed_id.Text = DataGridView1.Item(0, i).Value
                aza_transfer.lbl_name.Text = DataGridView1.Item(1, i).Value & " واحد شماره:" & DataGridView1.Item(3, i).Value & "طبقه:" & DataGridView1.Item(2, i).Value
            Else
                aza_transfer.lbl_vahed_id2.Text = DataGridView1.Item(0, i).Value
                aza_transfer.lbl_name2.Text = DataGridView1.Item(1, i).Value & " واحد شماره:" & DataGridView1.Item(3, i).Value & "طبقه:" & DataGridView1.Item(2, i).Value
            End If
        End If

        If rep_cardex.Visible Then
            rep_cardex.lbl_vahed_id.Text = DataGridView1.Item(0, i).Value
            rep_cardex.lbl_vahed.Text = DataGridView1.Item(1, i).Value & " واحد شماره:" & DataGridView1.Item(3, i).Value & "طبقه:" & DataGridView1.Item(2, i).Value
        End If

        If variz_bardasht.Visible Then
            variz_bardasht.lbl_vahed_id.Text = DataGridView1.Item(0, i).Value
            variz_bardasht.lbl_vahed.Text = DataGridView1.Item(1, i).Value & " واحد شماره:" & DataGridView1.Item(3, i).Value & "طبقه:" & DataGridView1.Item(2, i).Value
        End If
        Me.Close()
    End Sub
End Class
