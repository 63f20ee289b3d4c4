' Keeps the rows of tbl_vahed_ha in sync with a grid and a set of input controls, all through the
' one OLE DB connection held in con. On load and after every successful insert, update or delete,
' load_data refills the grid from the table, labels and sizes its columns and colours each row by
' column 9. Double-clicking a row copies its values into the controls, keeps its id in edit_id and
' switches the buttons to edit mode. The edit and delete handlers act on that row and then switch
' back to add mode. Each handler opens and closes con itself, and on any exception shows
' msg_str.error_msg with the exception text.
Imports System.Data.oledb
Public Class saheban
    ''' <summary>
    ''' One connection shared by every handler. Its ConnectionString can only be set while it is
    ''' closed, which is why each Catch closes it before the next connect() call.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection
    Dim edit_id As Object

    ''' <summary>
    ''' Runs before each Open, assigning connectiondb.con_str again. Calling it while con is open
    ''' would throw.
    ''' </summary>
    Private Sub connect()

        con.ConnectionString = connectiondb.con_str

    End Sub
    ''' <summary>
    ''' The column indexes used below, in the colouring loop and in the double-click handler all
    ''' follow the SELECT list: 0 id, 1 nam, 2 block, 3 tabaghe, 4 vahed_no, 5 masahat, 6 tedad, 7
    ''' op1, 8 op2, 9 noe_tamlik, 10 vaziyat, 11 mobile, 12 tozihat, 13 charge. Reordering the
    ''' SELECT shifts all of them.
    ''' </summary>
    Private Sub load_data()
        Try
            Dim cmd As New OleDb.OleDbCommand
            Dim ds As New DataSet
            Dim dp As New OleDb.OleDbDataAdapter

            connect()


            ds.Clear()

            cmd.CommandText = ("SELECT id, nam, block, tabaghe, vahed_no, masahat, tedad, op1, op2, noe_tamlik, vaziyat, mobile, tozihat, charge From tbl_vahed_ha order by block, tabaghe, vahed_no, noe_tamlik")


            cmd.Parameters.Clear()
            cmd.Connection = con
            dp.SelectCommand = cmd
            dp.SelectCommand.Connection = con
            ' The connection is opened here, and a DataAdapter leaves a connection open if it was
            ' already open when Fill started, so the explicit Close below is required.
            con.Open()
            dp.Fill(ds, "tbl_vahed_ha")
            con.Close()

            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_vahed_ha"

            With DataGridView1

                .Columns(0).HeaderText = "شناسه"

                .Columns(1).HeaderText = "نام صاحبخانه"

                .Columns(2).HeaderText = "بلوک"


                .Columns(3).HeaderText = "طبقه"

                .Columns(4).HeaderText = "شماره واحد"

                .Columns(5).HeaderText = "مساحت"

                .Columns(6).HeaderText = "تعداد ساکنین"

                .Columns(7).HeaderText = "دلخواه1"

                .Columns(8).HeaderText = "دلخواه2"

                .Columns(9).HeaderText = "نوع مالکیت"

                .Columns(10).HeaderText = "وضعیت سکونت"

                .Columns(11).HeaderText = "تلفن همراه"

                .Columns(12).HeaderText = "توضیحات"

                .Columns(13).HeaderText = "حق شارژ ثابت"



                ' Widths are in pixels, one per column in the same order as the headers.
                .Columns(0).Width = 40

                .Columns(1).Width = 95

                .Columns(2).Width = 73

                .Columns(3).Width = 53

                .Columns(4).Width = 52

                .Columns(5).Width = 53

                .Columns(6).Width = 52

                .Columns(7).Width = 55

                .Columns(8).Width = 55

                .Columns(9).Width = 77

                .Columns(10).Width = 55

                .Columns(11).Width = 110

                .Columns(12).Width = 111

                .Columns(13).Width = 110



            End With
            ' Rows whose column 9 (noe_tamlik) equals the literal below are drawn black; every
            ' other value is drawn blue. Because the DataSet is rebuilt on each load, the colours
            ' are reapplied after every change.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1

                If DataGridView1.Item(9, i).Value = "مالک" Then
                    DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                Else
                    DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Blue
                End If
            Next i
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Does nothing but make Label1 visible.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Label1.Visible = True


    End Sub

    ''' <summary>
    ''' Setting SelectedIndex to 0 needs at least one item in each combo box, otherwise it throws.
    ''' This happens after load_data, so a failed load still leaves the combo boxes initialised.
    ''' </summary>
    Private Sub saheban_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon

        load_data()

        ComboBox1.SelectedIndex = 0

        ComboBox2.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' OLE DB binds parameters by position, not by name. The Add order must therefore match the
    ''' order of the placeholders in the VALUES list, which puts op1 and op2 last. Every value is
    ''' sent as a string, including the NumericUpDown values and the charge text as formatted by the
    ''' txt_mablagh handler.
    ''' </summary>
    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        Try
            Dim cmd As New OleDb.OleDbCommand

            Dim ds As New DataSet
            Dim dp As New OleDb.OleDbDataAdapter


            cmd.CommandText = ("insert into tbl_vahed_ha ( nam, block, tabaghe, vahed_no, masahat, tedad, noe_tamlik, vaziyat, mobile, tozihat, charge, op1, op2) values (@nam,@block,@tabaghe,@vahed_no,@masahat,@tedad,@noe_tamlik,@vaziyat,@mobile,@tozihat,@charge,@op1,@op2)")

            cmd.Parameters.Clear()
            cmd.Parameters.Add("@nam", OleDbType.WChar).Value = TextBox1.Text.ToString
            cmd.Parameters.Add("@block", OleDbType.WChar).Value = TextBox4.Text.ToString
            cmd.Parameters.Add("@tabaghe", OleDbType.WChar).Value = NumericUpDown1.Value.ToString
            cmd.Parameters.Add("@vahed_no", OleDbType.WChar).Value = NumericUpDown2.Value.ToString
            cmd.Parameters.Add("@masahat", OleDbType.WChar).Value = NumericUpDown3.Value.ToString
            cmd.Parameters.Add("@tedad", OleDbType.WChar).Value = NumericUpDown4.Value.ToString
            cmd.Parameters.Add("@noe_tamlik", OleDbType.WChar).Value = ComboBox1.Text.ToString
            cmd.Parameters.Add("@vaziyat", OleDbType.WChar).Value = ComboBox2.Text.ToString
            cmd.Parameters.Add("@mobile", OleDbType.WChar).Value = TextBox2.Text.ToString
            cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = TextBox3.Text.ToString
            cmd.Parameters.Add("@charge", OleDbType.WChar).Value = txt_mablagh.Text.ToString
            cmd.Parameters.Add("@op1", OleDbType.WChar).Value = NumericUpDown5.Value.ToString
            cmd.Parameters.Add("@op2", OleDbType.WChar).Value = NumericUpDown6.Value.ToString

            connect()

            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)

            load_data()

            ' Only the name and block fields are cleared. The other controls keep their values for
            ' the next insert.
            TextBox1.Text = ""
            TextBox4.Text = ""

        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' If the grid has no current row, CurrentRow is Nothing, and the resulting exception lands in
    ''' the Catch before any prompt is shown.
    ''' </summary>
    Private Sub btn_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_del.Click
        Try


            Dim row_inx As Integer = DataGridView1.CurrentRow.Index

            ' MsgBox returns MsgBoxResult, and OK is 1, so the delete path runs only when the user
            ' presses OK.
            Dim i As Integer = MsgBox(msg_str.del_msg, MsgBoxStyle.OkCancel, msg_str.title_msg_buzz)

            If i = 1 Then
                ' The row's id is written into pardakht's lbl_vahed_id, and pardakht.load_data is
                ' called. The value to check is then read back from pardakht's lbl_s_vaziyat.
                pardakht.lbl_vahed_id.Text = DataGridView1.Item(0, row_inx).Value

                pardakht.load_data()

                ' The label text is converted to a number for this comparison, so non-numeric text
                ' throws into the Catch and nothing is deleted. Any non-zero value blocks the
                ' delete and opens pardakht instead.
                If pardakht.lbl_s_vaziyat.Text <> 0 Then

                    MessageBox.Show("این واحد به دلیل داشتن مانده حساب قابل حذف نمی باشد.ابتدا بصورت کامل با آن تسویه حساب کنید.")

                    pardakht.Show()

                Else

                    Dim ds As New DataSet
                    Dim cmd As New OleDb.OleDbCommand
                    Dim dp As New OleDb.OleDbDataAdapter


                    cmd.CommandText = ("DELETE from tbl_vahed_ha where id=@id")

                    cmd.Parameters.Clear()
                    cmd.Parameters.Add("@id", OleDbType.WChar).Value = DataGridView1.Item(0, row_inx).Value

                    connect()

                    cmd.Connection = con
                    con.Open()
                    cmd.ExecuteNonQuery()

                    con.Close()

                    MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)

                    load_data()

                    ' Returns the form to add mode. edit_id keeps the deleted row's id.
                    btn_edit.Enabled = False
                    btn_del.Enabled = False
                    btn_save.Enabled = True


                End If

            End If
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_buzz)
            con.Close()
        End Try
    End Sub

    Private Sub btn_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_edit.Click
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDb.OleDbCommand
            Dim dp As New OleDb.OleDbDataAdapter

            cmd.CommandText = ("update tbl_vahed_ha set nam=@nam, block=@block, tabaghe=@tabaghe, vahed_no=@vahed_no, masahat=@masahat, tedad=@tedad, noe_tamlik=@noe_tamlik, vaziyat=@vaziyat, mobile=@mobile, tozihat=@tozihat, charge=@charge, op1=@op1, op2=@op2  where id=@id")

            cmd.Parameters.Clear()
            cmd.Parameters.Add("@nam", OleDbType.WChar).Value = TextBox1.Text.ToString
            cmd.Parameters.Add("@block", OleDbType.WChar).Value = TextBox4.Text.ToString
            cmd.Parameters.Add("@tabaghe", OleDbType.WChar).Value = NumericUpDown1.Value.ToString
            cmd.Parameters.Add("@vahed_no", OleDbType.WChar).Value = NumericUpDown2.Value.ToString
            cmd.Parameters.Add("@masahat", OleDbType.WChar).Value = NumericUpDown3.Value.ToString
            cmd.Parameters.Add("@tedad", OleDbType.WChar).Value = NumericUpDown4.Value.ToString
            cmd.Parameters.Add("@noe_tamlik", OleDbType.WChar).Value = ComboBox1.Text.ToString
            cmd.Parameters.Add("@vaziyat", OleDbType.WChar).Value = ComboBox2.Text.ToString
            cmd.Parameters.Add("@mobile", OleDbType.WChar).Value = TextBox2.Text.ToString
            cmd.Parameters.Add("@tozihat", OleDbType.WChar).Value = TextBox3.Text.ToString
            cmd.Parameters.Add("@charge", OleDbType.WChar).Value = txt_mablagh.Text.ToString
            cmd.Parameters.Add("@op1", OleDbType.WChar).Value = NumericUpDown5.Value.ToString
            cmd.Parameters.Add("@op2", OleDbType.WChar).Value = NumericUpDown6.Value.ToString
            cmd.Parameters.Add("@id", OleDbType.WChar).Value = edit_id

            connect()

            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()

            con.Close()

            MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)

            load_data()
            btn_edit.Enabled = False
            btn_del.Enabled = False
            btn_save.Enabled = True


        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg + Environment.NewLine + ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try
    End Sub


    ''' <summary>
    ''' This handles CellDoubleClick despite its name. It reads CurrentRow rather than the event's
    ''' row index.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick

        Try

            ' The buttons are switched before the fields are filled. A value that fails to
            ' convert, or is outside a NumericUpDown's Minimum/Maximum, stops the copy at that
            ' field, and the Catch returns the form to add mode.
            Dim row_inx As Integer = DataGridView1.CurrentRow.Index
            ' edit_id is stored before any field is copied, so it holds this row's id even when
            ' the Catch later switches back to add mode.
            edit_id = DataGridView1.Item(0, row_inx).Value

            btn_edit.Enabled = True
            btn_del.Enabled = True
            btn_save.Enabled = False

            TextBox1.Text = DataGridView1.Item(1, row_inx).Value

            NumericUpDown1.Value = DataGridView1.Item(3, row_inx).Value

            NumericUpDown2.Value = DataGridView1.Item(4, row_inx).Value

            NumericUpDown3.Value = DataGridView1.Item(5, row_inx).Value

            NumericUpDown4.Value = DataGridView1.Item(6, row_inx).Value

            ' Setting Text on a combo box selects the matching item when one exists.
            ComboBox1.Text = DataGridView1.Item(9, row_inx).Value

            ComboBox2.Text = DataGridView1.Item(10, row_inx).Value

            TextBox2.Text = DataGridView1.Item(11, row_inx).Value

            TextBox3.Text = DataGridView1.Item(12, row_inx).Value

            ' This assignment raises txt_mablagh.TextChanged, so the stored charge is shown
            ' reformatted by the handler below.
            txt_mablagh.Text = DataGridView1.Item(13, row_inx).Value

            NumericUpDown5.Value = DataGridView1.Item(7, row_inx).Value

            NumericUpDown6.Value = DataGridView1.Item(8, row_inx).Value

            TextBox4.Text = DataGridView1.Item(2, row_inx).Value


        Catch ex As Exception
            btn_edit.Enabled = False
            btn_del.Enabled = False
            btn_save.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Handles txt_mablagh, not TextBox4. It reformats the amount as it is typed: with
    ''' FormatNumber(…, 0), typing 1234567 becomes 1,234,567 under a culture that groups with
    ''' commas, and 12.7 becomes 13. Text that is not a number makes FormatNumber throw, and the
    ''' empty Catch leaves the text as typed.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_mablagh.TextChanged

        Try



            If txt_mablagh.Text <> "" Then

                ' If this assignment raises the event again, formatting the already formatted text
                ' gives the same string, so it settles after one more pass.
                txt_mablagh.Text = FormatNumber(txt_mablagh.Text, 0)

                ' Replacing the text moves the caret to the start, so it is put back at the end to
                ' let typing continue.
                txt_mablagh.SelectionStart = txt_mablagh.TextLength

            Else

            End If

        Catch ex As Exception

        End Try

    End Sub


End Class
