Imports System.Data.OleDb

''' <summary>
''' The copy's state from tbl_act (sign-ins used of the free 20, free or bought) and how to buy it.
''' It only reads: the licence state is not changed here.
''' </summary>
Public Class add_users
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    Private Sub add_users_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Call load_data()
    End Sub

    Private Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ds.Clear()
            cmd.CommandText = "SELECT * From tbl_act"
            cmd.Parameters.Clear()
            cmd.Connection = con
            da.SelectCommand = cmd
            da.SelectCommand.Connection = con
            con.Open()
            da.Fill(ds, "tbl_act")
            con.Close()
            ' Read as login reads them: column 1 is the sign-in count, column 3 the state (1 bought).
            Dim vorood As Double = ds.Tables(0).Rows(0)(1)
            Dim vaziyat As Double = ds.Tables(0).Rows(0)(3)
            If vaziyat = 1 Then
                lbl_noskhe.Text = "نسخه اصلی"
                lbl_noskhe.ForeColor = Color.Green
                lbl_vorood.Text = ""
            Else
                lbl_noskhe.Text = "نسخه رایگان"
                lbl_noskhe.ForeColor = Color.Red
                lbl_vorood.Text = "تعداد ورود: " & vorood & " از 20 ورود رایگان"
            End If
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub
End Class
