Imports System.Data.OleDb
''' <summary>
''' Shows and edits the single settings row of tbl_sakhteman. It loads that row into three controls
''' when the form opens and writes the controls back when Button1 is clicked.
''' </summary>
Public Class base_data
    ''' <summary>
    ''' Both handlers share this one connection, and each resets its connection string through
    ''' connect() before opening it.
    ''' </summary>
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str

    End Sub
    Private Sub base_data_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Call load_data()
    End Sub

    ''' <summary>
    ''' Fills the controls from columns 1 to 3 by position, so the column order of the table
    ''' matters. An empty table makes Rows(0) throw, which lands in the Catch and shows the error
    ''' message instead.
    ''' </summary>
    Private Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDb.OleDbCommand
            Dim sda As New OleDb.OleDbDataAdapter
            connect()
            ds.Clear()
            cmd.CommandText = "SELECT * From tbl_sakhteman"
            cmd.Parameters.Clear()
            cmd.Connection = con
            sda.SelectCommand = cmd
            sda.SelectCommand.Connection = con
            con.Open()
            sda.Fill(ds, "tbl_sakhteman")
            con.Close()
            Me.TextBox1.Text = ds.Tables(0).Rows(0).Item(1)
            Me.TextBox2.Text = ds.Tables(0).Rows(0).Item(2)
            ' A value outside the control's Minimum..Maximum range throws here, and the Catch
            ' below handles it too.
            Me.NumericUpDown1.Value = ds.Tables(0).Rows(0).Item(3)
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            ' Closes the connection when the failure happened after Open.
            con.Close()
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            Dim ds As New DataSet
            Dim cmd As New OleDb.OleDbCommand
            Dim sda As New OleDb.OleDbDataAdapter

            ' There is no WHERE clause, so every row of tbl_sakhteman receives these values.
            cmd.CommandText = "update tbl_sakhteman set nam=@nam,modir=@modir,vahed=@vahed"
            ' OleDb binds parameters by position, not by name, so the Add calls must follow the
            ' order of the placeholders in the SQL text.
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@nam", OleDbType.WChar).Value = Me.TextBox1.Text.ToString
            cmd.Parameters.Add("@modir", OleDbType.WChar).Value = Me.TextBox2.Text.ToString
            cmd.Parameters.Add("@vahed", OleDbType.WChar).Value = Me.NumericUpDown1.Value
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.edit_msg, msg_str.title_msg_info)
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub
End Class
