' Manages the rows of tbl_sarfasl over OleDb. It shows them in a grid and inserts, updates or
' deletes them from the form's inputs. load_data refills the grid after each change. A grid
' double-click copies a row into the inputs and keeps its id in edit_id, which switches the
' buttons from insert mode to edit/delete mode until an update or delete switches them back. Every
' operation shares one connection object: connect reapplies its string before each open, and each
' catch block closes it.
Imports System
Imports System.Math
Imports System.IO.File
Imports System.IO.Path
Imports System.IO.Directory
Imports System.Linq
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Image
Imports System.Windows.Forms.Form
Imports System.Windows.Forms.Control
Imports System.Windows.Forms.Timer
Imports System.Windows.Forms.ToolTip
Imports System.Data.OleDb
Public Class sarfasl
    ''' <summary>
    ''' Shared by all operations. Each one opens and closes it around a single command, so it is
    ''' closed between user actions.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' Set only by the grid double-click and read only by btn_edit_Click, so an update targets the
    ''' last row loaded into the inputs.
    ''' </summary>
    Private edit_id As Object
    ''' <summary>
    ''' Must run while con is closed, because an OleDbConnection rejects a new connection string
    ''' while it is open.
    ''' </summary>
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Label1.Visible = True
    End Sub
    ''' <summary>
    ''' Builds a fresh DataSet on every call and rebinds the grid. Changes made by the other
    ''' handlers appear only after this runs again.
    ''' </summary>
    Private Sub load_data()
        Try

            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ds.Clear()
            cmd.CommandText = "SELECT * From tbl_sarfasl"
            cmd.Parameters.Clear()
            cmd.Connection = con
            da.SelectCommand = cmd
            da.SelectCommand.Connection = con
            con.Open()
            da.Fill(ds, "tbl_sarfasl")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_sarfasl"

            With DataGridView1
                ' Column 0 is the id. It stays hidden but is still read by the delete and
                ' double-click handlers, so these indexes assume the table's column order.
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "نام سرفصل شارژ"
                .Columns(2).HeaderText = "نوع تقسیم"
                .Columns(3).HeaderText = "محل تقسیم"
                .Columns(4).HeaderText = "واحد خالی"
                .Columns(5).HeaderText = "توضیحات"
                .Columns(1).Width = 150
                .Columns(2).Width = 150
                .Columns(3).Width = 110
                .Columns(4).Width = 110
                .Columns(5).Width = 230
            End With
        Catch ex As Exception
            ' Closing here lets the next operation open con again after a failed fill.
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub
    Private Sub sarfasl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Icon = main.Icon
        load_data()
        ' When the index changes, this raises ComboBox1_SelectedIndexChanged, which sets the
        ' enabled state of the dependent inputs for the default choice.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
    End Sub

    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            ' OleDb binds parameters by the order they are added, not by name, so the Add calls
            ' must follow the order of the values list.
            cmd.CommandText = "insert into tbl_sarfasl ( sarfasl, taghsim, vahed, khali, tozih ) values (@sarfasl,@taghsim,@vahed,@khali,@tozih )"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = Me.TextBox1.Text.ToString()
            cmd.Parameters.Add("@taghsim", OleDbType.WChar).Value = Me.ComboBox1.Text.ToString()
            cmd.Parameters.Add("@vahed", OleDbType.WChar).Value = Me.ComboBox2.Text.ToString()
            ' The decimal is sent as text, so a value of 100 is stored as "100".
            cmd.Parameters.Add("@khali", OleDbType.WChar).Value = Me.NumericUpDown2.Value.ToString()
            cmd.Parameters.Add("@tozih", OleDbType.WChar).Value = Me.TextBox4.Text.ToString()
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            load_data()
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub

    Private Sub btn_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_del.Click
        Try
            Dim a As Integer
            ' Taken before the confirmation prompt. With no current row, CurrentRow is Nothing and
            ' the resulting exception lands in the catch block.
            a = Me.DataGridView1.CurrentRow.Index
            Dim st_del As New MsgBoxResult
            st_del = MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz)
            If st_del = MsgBoxResult.Ok Then
                Dim ds As New DataSet
                Dim cmd As New OleDbCommand
                Dim id_dr As String
                Dim da As New OleDbDataAdapter
                ' The id comes from the hidden column 0 of the row that was current when the
                ' button was pressed.
                id_dr = DataGridView1.Item(0, a).Value
                cmd.CommandText = "DELETE from tbl_sarfasl where id=@id"
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@id", OleDbType.WChar).Value = id_dr.ToString
                connect()
                cmd.Connection = con
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)
                load_data()
                ' Returns to insert mode, since the deleted row can no longer be edited.
                btn_edit.Enabled = False
                btn_del.Enabled = False
                btn_save.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Runs on a double-click. Cells 1 to 5 are copied into the inputs in the same order that
    ''' load_data labels them.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick

        Try
            Dim a As Integer
            a = Me.DataGridView1.CurrentRow.Index
            Me.TextBox1.Text = DataGridView1.Item(1, a).Value
            Me.ComboBox1.Text = DataGridView1.Item(2, a).Value
            Me.ComboBox2.Text = DataGridView1.Item(3, a).Value
            ' NumericUpDown throws for values outside its Minimum and Maximum. The empty catch
            ' then keeps the fields already filled, leaves the buttons unchanged, and keeps the
            ' previous edit_id.
            Me.NumericUpDown2.Value = DataGridView1.Item(4, a).Value
            Me.TextBox4.Text = DataGridView1.Item(5, a).Value
            edit_id = DataGridView1.Item(0, a).Value
            btn_edit.Enabled = True
            btn_del.Enabled = True
            btn_save.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btn_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_edit.Click
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            ' Parameters are positional here too, so @id must be added last to match the WHERE
            ' clause.
            cmd.CommandText = "UPDATE tbl_sarfasl SET  sarfasl=@sarfasl, taghsim=@taghsim, vahed=@vahed, khali=@khali, tozih=@tozih WHERE id=@id"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = Me.TextBox1.Text.ToString()
            cmd.Parameters.Add("@taghsim", OleDbType.WChar).Value = Me.ComboBox1.Text.ToString()
            cmd.Parameters.Add("@vahed", OleDbType.WChar).Value = Me.ComboBox2.Text.ToString()
            cmd.Parameters.Add("@khali", OleDbType.WChar).Value = Me.NumericUpDown2.Value.ToString()
            cmd.Parameters.Add("@tozih", OleDbType.WChar).Value = Me.TextBox4.Text.ToString()
            ' The id comes from the hidden column 0 of the row loaded by the double-click.
            cmd.Parameters.Add("@id", OleDbType.WChar).Value = edit_id
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
            load_data()
            ' Returns to insert mode, so a second edit requires another double-click to reload
            ' edit_id.
            btn_edit.Enabled = False
            btn_del.Enabled = False
            btn_save.Enabled = True
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Index 1 locks the numeric input at 100. The second test below runs afterwards and can
        ' change the result.
        If ComboBox1.SelectedIndex = 1 Then
            NumericUpDown2.Enabled = False
            NumericUpDown2.Value = 100
        Else
            NumericUpDown2.Enabled = True
        End If
        ' Index 3 forces ComboBox2 to its first entry and locks both dependent inputs, with the
        ' numeric value at 100.
        If ComboBox1.SelectedIndex = 3 Then
            ComboBox2.SelectedIndex = 0
            ComboBox2.Enabled = False
            NumericUpDown2.Value = 100
            NumericUpDown2.Enabled = False
        Else
            ComboBox2.Enabled = True
            ' Repeats the first test so index 1 stays locked. For index 1 this gives 1 <> 1 =
            ' False (disabled); for index 0 or 2 it gives True.
            NumericUpDown2.Enabled = ComboBox1.SelectedIndex <> 1
        End If
    End Sub

End Class
