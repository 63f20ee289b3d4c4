' A Windows form for sending text messages to a residential complex's unit holders, through a web
' service called via `sms.sms_send`. On load, `load_data` binds the panel's user, password and
' sender number to labels, and `load_sakenin` fills the grid with one row per unit. The label
' texts then act as the credentials for every credit check and send. The user ticks rows in the
' first grid column and chooses either free text or a per-unit debt notice. `Button1` then sends
' to each ticked row and writes the result into the status column.
Imports System.Data.OleDb
Public Class send_sms
    ''' <summary>
    ''' One connection object is shared by every method. `connect` only sets its connection string,
    ''' and each query opens and closes it around a single `Fill`.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection


    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    ''' <summary>
    ''' Loads units ordered by block, floor and unit number into `DataGridView1`. It then relabels
    ''' the columns and adds the status column that the send loops write into.
    ''' </summary>
    Public Sub load_sakenin()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            connect()
            ds.Clear()
            cmd.CommandText = "SELECT id, nam, block, tabaghe, vahed_no, noe_tamlik, mobile " & _
            " From tbl_vahed_ha " & _
            "ORDER by block, tabaghe, vahed_no"
            cmd.Parameters.Clear()
            cmd.Connection = con
            da.SelectCommand = cmd
            da.SelectCommand.Connection = con
            con.Open()
            da.Fill(ds, "tbl_vahed_ha")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_vahed_ha"
            ' Column 0 comes before the bound columns and is read as a check box, so the indices
            ' are shifted by one. Index 1 is `id` (hidden), 2 is `nam`, 5 is `vahed_no`, 6 is
            ' `noe_tamlik` and 7 is `mobile`. The added column becomes index 8.
            With DataGridView1
                .Columns(1).Visible = False
                .Columns(2).HeaderText = "نام و نام خانوادگی"
                .Columns(3).HeaderText = "بلوک"
                .Columns(4).HeaderText = "طبقه"
                .Columns(5).HeaderText = "شماره واحد"
                .Columns(6).HeaderText = "نوع تملیک"
                .Columns(7).HeaderText = "شماره تلفن همراه"
                .Columns.Add("c6", "وضعیت")
            End With

            ' Rows whose ownership column equals the fixed owner value are drawn in maroon.
            ' `Button2` and `Button3` select rows by comparing against the same literal.
            For a As Integer = 0 To DataGridView1.RowCount - 1
                If Convert.ToString(DataGridView1.Item(6, a).Value) = "مالک" Then
                    DataGridView1.Rows(a).DefaultCellStyle.ForeColor = Color.Maroon
                End If
            Next
        Catch ex As Exception
            MessageBox.Show("ارتباط با مرکز داده برقرار نشد،ممکن است ایراد از نصب برنامه باشد" & ex.Message, "خطادر ارتباط")
            ' The failure may happen after `Open`, so the connection is closed here to leave it
            ' usable for the next query.
            con.Close()
        End Try

    End Sub
  
    ''' <summary>
    ''' Binds three labels to the first row of `tbl_sms_panel` through a `BindingSource`. Every
    ''' later call to `GetCredit` or `sms_send` reads the panel user, password and sender number
    ''' from those label texts, so this must run before any send.
    ''' </summary>
    Public Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDb.OleDbCommand
            Dim da As New OleDb.OleDbDataAdapter
            connect()
            ds.Clear()
            cmd.CommandText = "SELECT * From tbl_sms_panel"
            cmd.Parameters.Clear()
            cmd.Connection = con
            da.SelectCommand = cmd
            da.SelectCommand.Connection = con
            con.Open()
            da.Fill(ds, "tbl_sms_panel")
            con.Close()
            Dim bs As New BindingSource
            bs.DataSource = ds
            bs.DataMember = "tbl_sms_panel"
            lbl_panel_user.DataBindings.Clear()
            lbl_pass.DataBindings.Clear()
            lbl_p_number.DataBindings.Clear()
            lbl_panel_user.DataBindings.Add(New Binding("TEXT", bs, "p_user"))
            lbl_pass.DataBindings.Add(New Binding("TEXT", bs, "p_pass"))
            lbl_p_number.DataBindings.Add(New Binding("TEXT", bs, "p_number"))
        Catch ex As Exception
            MessageBox.Show("ارتباط با مرکز داده برقرار نشد،ممکن است ایراد از نصب برنامه باشد" & ex.Message, "خطادر ارتباط")
            con.Close()
        End Try
        Try
            Dim mylong As Long() = Nothing
            Dim bt As Byte() = Nothing
            Dim s As New WebReference.Send
            ' Any exception here, including a service failure, is swallowed, so the labels keep
            ' whatever they held. The returned integer is shown as the balance and also compared
            ' against codes 0 to 12, each with its own message box. A value outside that range
            ' shows no message.
            Dim x As Integer = s.GetCredit(lbl_panel_user.Text, lbl_pass.Text)
            lbl_sharge.Text = x.ToString
            If x.ToString = 0 Then
                MessageBox.Show("نام کاربری یا رمز عبور پنل پیام کوتاه اشتباه است")
            End If
            If x.ToString = 1 Then
                MessageBox.Show(" درخواست با موفقیت انجام شد")
            End If
            If x.ToString = 2 Then
                MessageBox.Show("اعتبار کافی نمی باشد")
            End If
            If x.ToString = 3 Then
                MessageBox.Show(" محدودیت در ارسال روزانه")
            End If
            If x.ToString = 4 Then
                MessageBox.Show("محدودیت در(حجم)ارسال")
            End If
            If x.ToString = 5 Then
                MessageBox.Show("شماره فرستنده معتبر نمی باشد")
            End If
            If x.ToString = 6 Then
                MessageBox.Show("سامانه در حال بروزرسانی می باشد")
            End If
            If x.ToString = 7 Then
                MessageBox.Show("متن حاوی کلمه فیلتر شده می باش")
            End If
            If x.ToString = 8 Then
                MessageBox.Show("خطای ناشناخته")
            End If
            If x.ToString = 9 Then
                MessageBox.Show("ارسال از خطوط عمومی از طریق وب سرویس امکان پذیر نمی باشد")
            End If
            If x.ToString = 10 Then
                MessageBox.Show("کاربر مورد نظر فعال نمی باش")
            End If
            If x.ToString = 11 Then
                MessageBox.Show(" ارسال نشده")
            End If
            If x.ToString = 12 Then
                MessageBox.Show("مدارک کاربر کامل نمی باشد")
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' `load_data` runs first so the credential labels are filled before the credit check below.
    ''' Checking `RadioButton1` puts the form into free-text mode.
    ''' </summary>
    Private Sub send_sms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        load_data()
        load_sakenin()
        RadioButton1.Checked = True
        Try
            Dim s As New WebReference.Send
            Dim x As String = s.GetCredit(lbl_panel_user.Text, lbl_pass.Text)
            lbl_sharge.Text = x
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A check-box edit is committed as soon as the cell turns dirty. Without this,
    ''' `CellValueChanged` would only fire when the cell loses focus, and the selected count would
    ''' lag.
    ''' </summary>
    Private Sub DataGridView1_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.CurrentCellDirtyStateChanged
        If TypeOf DataGridView1.CurrentCell Is DataGridViewCheckBoxCell AndAlso DataGridView1.IsCurrentCellDirty Then
            DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    ''' <summary>
    ''' Recounts ticked rows on every cell value change, so the count label always matches column 0.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged

        Dim tedad As Integer
        For a As Integer = 0 To DataGridView1.RowCount - 1
            If DataGridView1.Item(0, a).Value = True Then
                tedad += 1
            Else
            End If
        Next
        LBL_TEDAD.Text = tedad
    End Sub

    ''' <summary>
    ''' The two radio handlers keep the modes mutually exclusive. The message box is editable only
    ''' in free-text mode; in debt mode the text is built per row.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            TextBox1.Enabled = True
        Else
            TextBox1.Enabled = False
            RadioButton2.Checked = True
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            TextBox1.Enabled = False
        Else
            TextBox1.Enabled = True
            RadioButton1.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Shows the live character count of the typed message.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        lbl_sum_char.Text = TextBox1.TextLength
    End Sub

    ''' <summary>
    ''' Each ticked row is sent independently. An exception marks that row red with the error text
    ''' in column 8, and the loop continues with the next row.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
      
        If RadioButton1.Checked = True Then
            For b As Integer = 0 To DataGridView1.RowCount - 1

                Try
                    If DataGridView1.Item(0, b).Value = True Then
                        ' The result of `sms_send` is stored in the status column for this row.
                        DataGridView1.Item(8, b).Value = sms.sms_send(DataGridView1.Item(7, b).Value, lbl_p_number.Text, TextBox1.Text, lbl_panel_user.Text, lbl_pass.Text)
                    End If
                Catch ex As Exception
                    DataGridView1.Item(8, b).Value = "خطا در ارسال: " & ex.Message
                    DataGridView1.Rows(b).DefaultCellStyle.ForeColor = Color.Red
                End Try
            Next
        Else
            For b As Integer = 0 To DataGridView1.RowCount - 1
                Try
                    If DataGridView1.Item(0, b).Value = True Then
                        Dim ds As New DataSet
                        Dim cmd As New OleDb.OleDbCommand
                        Dim da As New OleDb.OleDbDataAdapter
                        connect()
                        ds.Clear()
                        ' Looks up the unit's debt in `qu_bedehkaran` by resident name and unit
                        ' number, both taken from the grid row.
                        cmd.CommandText = "SELECT * From qu_bedehkaran where nam=@nam and vahed_no=@vahed_no"
                        cmd.Parameters.Clear()
                        ' OleDb binds parameters by position, not by name, so these `Add` calls
                        ' must stay in the same order as the placeholders in the query.
                        cmd.Parameters.Add("@nam", OleDbType.VarChar).Value = DataGridView1.Item(2, b).Value
                        cmd.Parameters.Add("@vahed_no", OleDbType.VarChar).Value = DataGridView1.Item(5, b).Value
                        cmd.Connection = con
                        da.SelectCommand = cmd
                        da.SelectCommand.Connection = con
                        con.Open()
                        da.Fill(ds, "qu_bedehkaran")
                        con.Close()
                        Dim bed As Integer
                        ' The query's seventh field is negated to give a positive amount, e.g. a
                        ' stored -150000 becomes 150000. If the query returns no rows, `Rows(0)`
                        ' throws, and the catch below handles it.
                        bed = -1 * ds.Tables(0).Rows(0).Item(6)
                        ' The message starts with the complex name from the `main` form, then adds
                        ' the unit number and the amount, separated by newlines.
                        Dim y As String = main.lbl_name_mojtame.Text & System.Environment.NewLine & "صاحبخانه محترم واحد شماره" & DataGridView1.Item(5, b).Value _
                        & System.Environment.NewLine & " مبلغ بدهکاری حق شارژ شما تا اکنون " & bed & " میباشد"

                        DataGridView1.Item(8, b).Value = sms.sms_send(DataGridView1.Item(7, b).Value, lbl_p_number.Text, y, lbl_panel_user.Text, lbl_pass.Text)
                    End If
                Catch ex As Exception
                    ' The exception raised when `Rows(0)` is missing has a message containing
                    ' "row". That case is shown in purple as a unit with no debt rather than as a
                    ' send error. Other failures are shown in red.
                    If ex.Message Like "*row*" Then
                        DataGridView1.Item(8, b).Value = "این واحد بدهکار نمی باشد"
                        DataGridView1.Rows(b).DefaultCellStyle.ForeColor = Color.Purple
                        con.Close()
                    Else
                        DataGridView1.Item(8, b).Value = "خطا در ارسال: " & ex.Message
                        DataGridView1.Rows(b).DefaultCellStyle.ForeColor = Color.Red
                        con.Close()
                    End If
                End Try
            Next
        End If
    End Sub

    ''' <summary>
    ''' `Button5` clears every tick and `Button4` ticks every row. Each change fires
    ''' `CellValueChanged`, so the count label updates.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        For a As Integer = 0 To DataGridView1.RowCount - 1
            DataGridView1.Item(0, a).Value = False
        Next
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        For a As Integer = 0 To DataGridView1.RowCount - 1
            DataGridView1.Item(0, a).Value = True
        Next
    End Sub

    ''' <summary>
    ''' Selects exactly the rows whose ownership column equals the owner value and deselects all
    ''' others.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        For a As Integer = 0 To DataGridView1.RowCount - 1
            If Convert.ToString(DataGridView1.Item(6, a).Value) = "مالک" Then
                DataGridView1.Item(0, a).Value = True
            Else
                DataGridView1.Item(0, a).Value = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' The inverse of `Button2`: ticks every row that is not marked as owner.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        For a As Integer = 0 To DataGridView1.RowCount - 1
            If Convert.ToString(DataGridView1.Item(6, a).Value) = "مالک" Then
                DataGridView1.Item(0, a).Value = False
            Else
                DataGridView1.Item(0, a).Value = True
            End If
        Next
    End Sub
End Class
