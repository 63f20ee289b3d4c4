Imports System.Data.OleDb

Public Class login
    ''' <summary>
    ''' Shared by a, save and Label4_Click. It has no connection string until connect() copies
    ''' connectiondb.con_str into it, so every path must have called connect() before its first
    ''' Open.
    ''' </summary>
    Dim con As New OleDbConnection

    ''' <summary>
    ''' Only assigns the string, while opening and closing stay with each caller. Reassigning
    ''' ConnectionString is only allowed while the connection is closed, which is why each caller
    ''' closes con after every query.
    ''' </summary>
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub

    ''' <summary>
    ''' Runs after a successful password check: it counts this login in tbl_act and sets main's
    ''' version labels. Its first query opens con without calling connect(), so it relies on a()
    ''' having already set the connection string. Any failure, including an empty tbl_act, is
    ''' swallowed by the empty Catch, and a() then carries on showing main.
    ''' </summary>
    Sub save()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            ds.Clear()
            cmd.CommandText = "SELECT * From tbl_act"
            cmd.Parameters.Clear()
            cmd.Connection = con
            da.SelectCommand = cmd

            da.SelectCommand.Connection = con
            con.Open()
            da.Fill(ds, "tbl_act")
            con.Close()
            ' Only the first row of tbl_act is read: column 1 is the login counter and column 3
            ' the flag whose value 1 switches main into its activated display.
            Dim Ver As Double = ds.Tables(0).Rows(0)(1)
            Dim vaz As Double = ds.Tables(0).Rows(0)(3)
            If vaz = 1 Then
                main.lbl_noskhe.Text = "نسخه اصلی"
                main.ToolStripButton12.Text = "فعال شده"
                main.ToolStripButton12.Enabled = False
                main.lbl_noskhe_star.ForeColor = Color.Green
            Else
                main.lbl_noskhe.Text = "نسخه رایگان"
                main.lbl_noskhe_star.ForeColor = Color.Red
            End If
            ' Both this update and the one at the end write Ver + 1 from the single read above, so
            ' a login raises the stored count by one, not two. This one also writes "0" into
            ' vaziyat. Neither update has a WHERE, so every row of tbl_act changes.
            If Ver >= 0 Then
                cmd.CommandText = "update tbl_act set vorood=@vorood,vaziyat=@vaziyat"
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@vorood", OleDbType.WChar).Value = Ver + 1
                cmd.Parameters.Add("@vaziyat", OleDbType.WChar).Value = "0"
                connect()
                cmd.Connection = con
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
            ' Comparing a Double with a string literal converts the string to a number, so these
            ' tests are numeric. With Ver = 10 the add_users form opens, and since this test has
            ' no upper bound it also fires for every later count.
            If Ver > "9" Then
                add_users.Show()
                add_users.Focus()
            End If
            ' For whole counts 16 to 20 the remaining free logins are reported. For example, Ver =
            ' 17 gives st = 21 - 17 = 4.
            If Ver > "15" And Ver < "21" Then
                Dim st As Integer
                st = 21 - Ver
                MessageBox.Show("مدت زمان استفاده رایگان شما از نرم افزار رو به اتمام است" & Environment.NewLine & "شما فقط " & st & "بار دیگر میتوانید بصورت رایگان وارد نرم افزار شوید" & Environment.NewLine & "لطفا نسبت به خرید نرم افزار اقدام نمایید")
            End If
            ' From 21 on, the expiry message is shown, add_users opens and main's toolbar is
            ' disabled.
            If Ver > "20" Then
                MessageBox.Show("مدت زمان استفاده رایگان شما از این محصول به پایان رسیده است" & Environment.NewLine & "لطفا نسبت به خرید نرم افزار اقدام نمایید")
                add_users.Show()
                add_users.Focus()
                main.ToolStrip1.Enabled = False
            End If

            ' Repeats the counter write without the Ver >= 0 guard, so a negative stored count is
            ' still advanced.
            cmd.CommandText = "update tbl_act set vorood=@vorood "
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@vorood", OleDbType.WChar).Value = Ver + 1
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Shared by the button and the Enter key. It looks the typed password up in tbl_users and, on
    ''' a match, runs save(), shows main and hides this form.
    ''' </summary>
    Sub a()

        If txt_pass.Text = "" Then
            lbl_payam.Text = "رمز عبور را وارد نمایید"
            Exit Sub
        End If

        ' Each PerformStep advances the bar by its Step value. They only mark progress between the
        ' stages below.
        ProgressBar1.Value = 1
        ProgressBar1.PerformStep()

        Try

            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ProgressBar1.PerformStep()
            ds.Clear()

            ' OleDb binds parameters by position, not name, so the single @pass placeholder
            ' receives the one value added next. The typed text is never concatenated into the
            ' SQL.
            cmd.CommandText = "SELECT * From tbl_users WHERE pass=@pass"
            cmd.Parameters.Clear()
            ProgressBar1.PerformStep()
            cmd.Parameters.Add("@pass", OleDbType.WChar).Value = txt_pass.Text.ToString
            cmd.Connection = con
            da.SelectCommand = cmd
            ProgressBar1.PerformStep()
            da.SelectCommand.Connection = con
            con.Open()
            ProgressBar1.PerformStep()
            da.Fill(ds, "tbl_users")
            con.Close()
            ProgressBar1.PerformStep()
            Dim bs As New BindingSource()
            ProgressBar1.PerformStep()
            bs.DataSource = ds
            bs.DataMember = "tbl_users"
            ProgressBar1.PerformStep()
            ' Zero rows means no user has this password. The box is cleared and tinted so the user
            ' can retype at once.
            If bs.Count() = 0 Then
                lbl_payam.Text = "رمز ورود صحیح نمی باشد ، لطفا مجددا تلاش نمایید"
                txt_pass.Focus()
                txt_pass.BackColor = Color.LightPink
                txt_pass.ForeColor = Color.White
                txt_pass.Text = ""
            Else
                save()
                main.Show()

                Me.Hide()
                ProgressBar1.PerformStep()
                ProgressBar1.PerformStep()
                lbl_payam.Text = ""
            End If


        Catch ex As Exception
            ' Failures while opening or querying the database end up here, as do exceptions from
            ' main.Show. Errors inside save() never reach this handler because save() swallows its
            ' own.
            MessageBox.Show("ارتباط با مرکز داده برقرار نشد،ممکن است ایراد از نصب برنامه یا پیش نیاز های آن باشد" & Environment.NewLine & "خطای زیر یافت شد:" & Environment.NewLine & ex.Message & Environment.NewLine & "بهتر است از سیستم عامل ویندوز 7 یا 8 استفاده نموده و قبل از نصب نرم افزار از سلامت کامل سیستم عامل خود مطمئن شوید", "متن اصلی خطا")

        End Try
        ' Runs whatever the outcome above, including a wrong password or a database error. Any
        ' exception it raises is ignored.
        Try
            lock_check()
        Catch ex As Exception

        End Try

        ProgressBar1.PerformStep()

    End Sub

    Private Sub login_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' 13 and 27 are the Enter and Escape key codes.
        If e.KeyCode = 13 Then
            Call a()
        End If
        If e.KeyCode = 27 Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Brings the database schema up to date on every form load. Each Try block is one step whose
    ''' errors are mostly ignored, so a step that already ran, such as adding an existing column,
    ''' fails quietly and its success message is not shown again. Each block first closes the shared
    ''' connection in case the previous block failed while it was open.
    ''' </summary>
    Private Sub update_soft()
        Dim connection As New OleDbConnection
        Try
            'update database
            Dim connection_string As String = connectiondb.con_str
            connection.Close()
            Dim cmd As New OleDbCommand
            connection.ConnectionString = connection_string
            connection.Open()
            cmd.Connection = connection
            ' The block column added here is selected by both saved queries created further down,
            ' so this step has to stay ahead of them.
            cmd.CommandText = "ALTER TABLE tbl_vahed_ha ADD COLUMN block varchar(25)"
            cmd.ExecuteNonQuery()
            connection.Close()

            connection.ConnectionString = connection_string
            connection.Open()
            cmd.Connection = connection
            cmd.CommandText = "update tbl_vahed_ha set block='-'"
            cmd.ExecuteNonQuery()
            connection.Close()

            MessageBox.Show("نرم افزار به نسخه 21 آپدیت شد", "توجه نمایید")
        Catch ex As Exception
        End Try
        ' Drop and create share one Try. If the DROP fails, for instance because the query does
        ' not exist yet, the CREATE is skipped and the error text is shown.
        Try
            'update database
            Dim connection_string As String = connectiondb.con_str
            connection.Close()
            Dim cmd As New OleDbCommand
            connection.ConnectionString = connection_string
            connection.Open()
            cmd.Connection = connection
            cmd.CommandText = "DROP PROC qu_bedehkaran"
            cmd.ExecuteNonQuery()
            connection.Close()


            connection.ConnectionString = connection_string
            connection.Open()
            cmd.Connection = connection
            ' Lists units with a negative balance. Per unit, jam = Sum(variz - hazine); for
            ' example, 100 paid against 150 charged gives -50, so the unit qualifies. Only kardex
            ' rows whose tarikh text sorts above '0' are counted.
            cmd.CommandText = "CREATE PROC qu_bedehkaran AS SELECT tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, Sum(Tbl_cardex.hazine) AS SumOfhazine, Sum(Tbl_cardex.variz) AS SumOfvariz, Sum([variz]-[hazine]) AS jam, tbl_vahed_ha.block FROM Tbl_cardex INNER JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id WHERE (((Tbl_cardex.tarikh)>'0')) GROUP BY tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, tbl_vahed_ha.block HAVING (((Sum([variz]-[hazine]))<0)) ORDER BY Sum([variz]-[hazine])"
            cmd.ExecuteNonQuery()


            connection.Close()


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            'update database
            Dim connection_string As String = connectiondb.con_str
            connection.Close()
            Dim cmd As New OleDbCommand
            connection.ConnectionString = connection_string
            connection.Open()
            cmd.Connection = connection
            cmd.CommandText = "create table tbl_sarfasl_daramad (id COUNTER, sarfasl varchar(100))"
            cmd.ExecuteNonQuery()
            connection.Close()


            MessageBox.Show("نرم افزار به نسخه 25 آپدیت شد", "توجه نمایید")
        Catch ex As Exception
        End Try

        Try
            'update database
            Dim connection_string As String = connectiondb.con_str
            connection.Close()
            Dim cmd As New OleDbCommand
            connection.ConnectionString = connection_string
            connection.Open()
            cmd.Connection = connection
            cmd.CommandText = "create table tbl_chk (id COUNTER, tbl_cardex_id varchar(6), tarikh varchar(100) ,bank varchar(100), mablagh int, sader varchar(100), daryaft varchar(100), tozih varchar(150)     )"
            cmd.ExecuteNonQuery()
            connection.Close()


            MessageBox.Show("نرم افزار به نسخه 31 آپدیت شد", "توجه نمایید")
        Catch ex As Exception
        End Try
        ' Unlike qu_bedehkaran, this drop has its own Try, so the CREATE below still runs when
        ' there was nothing to drop.
        Try
            'update database
            Dim connection_string As String = connectiondb.con_str
            connection.Close()
            Dim cmd As New OleDbCommand
            connection.ConnectionString = connection_string
            connection.Open()
            cmd.Connection = connection
            cmd.CommandText = "DROP PROC qu_bestankaran"
            cmd.ExecuteNonQuery()
            connection.Close()


        Catch ex As Exception
        End Try


        Try

            'update database
            Dim connection_string As String = connectiondb.con_str
            connection.Close()
            Dim cmd As New OleDbCommand
            connection.ConnectionString = connection_string
            connection.Open()
            cmd.Connection = connection
            ' Same per-unit totals as qu_bedehkaran, but it keeps balances above zero and applies
            ' no tarikh filter. A unit whose balance is exactly zero appears in neither query.
            cmd.CommandText = "CREATE PROC qu_bestankaran AS SELECT tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, Sum(Tbl_cardex.hazine) AS SumOfhazine, Sum(Tbl_cardex.variz) AS SumOfvariz, Sum([variz]-[hazine]) AS jam, tbl_vahed_ha.block FROM Tbl_cardex INNER JOIN tbl_vahed_ha ON Tbl_cardex.vahed_id = tbl_vahed_ha.id GROUP BY tbl_vahed_ha.nam, tbl_vahed_ha.tabaghe, tbl_vahed_ha.vahed_no, Tbl_cardex.vahed_id, tbl_vahed_ha.block HAVING(((Sum([variz] - [hazine])) > 0)) ORDER BY Sum([variz]-[hazine])"
            cmd.ExecuteNonQuery()


            connection.Close()

        Catch ex As Exception
        End Try

        Try
            'update database
            Dim connection_string As String = connectiondb.con_str
            connection.Close()
            Dim cmd As New OleDbCommand
            connection.ConnectionString = connection_string
            connection.Open()
            cmd.Connection = connection
            ' Both ALTERs share one Try, so if Tbl_cardex already has TIM, the ALTER on tbl_hazine
            ' is never attempted.
            cmd.CommandText = "ALTER TABLE Tbl_cardex ADD COLUMN TIM varchar(25)"
            cmd.ExecuteNonQuery()
            connection.Close()

            connection.ConnectionString = connection_string
            connection.Open()
            cmd.Connection = connection
            cmd.CommandText = "ALTER TABLE tbl_hazine ADD COLUMN TIM varchar(25)"
            cmd.ExecuteNonQuery()
            connection.Close()


            MessageBox.Show("بانک اطلاعاتی بروز شد", "توجه نمایید")
        Catch ex As Exception
        End Try
        ' Closes the connection in case the last block failed after opening it.
        connection.Close()
    End Sub

    Private Sub login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label3.Text = "نسخه " & main.lbl_up.Text
        ' Runs before the user can log in, so the queries in a() and save() meet the updated
        ' schema.
        update_soft()

    End Sub

    ''' <summary>
    ''' a() calls this after every login attempt, successful or not.
    ''' </summary>
    Sub lock_check()
        start.Show()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Dim n As String
        n = InputBox("کد امنیتی را از گروه نرم افزاری نمونه دریافت و وارد نمایید . شماره تماس 09000000000 ", "کد امنیتی").ToString
        ' Only an exact match with this fixed code reads the stored password. Cancelling the
        ' InputBox returns an empty string, which never matches.
        If n = "17536" Then
            Try
                Dim ds As New DataSet
                Dim cmd As New OleDbCommand
                Dim pass As String

                Dim da As New OleDbDataAdapter

                connect()
                ds.Clear()

                cmd.CommandText = "SELECT * From tbl_users"
                cmd.Parameters.Clear()
                cmd.Connection = con
                da.SelectCommand = cmd

                da.SelectCommand.Connection = con
                con.Open()
                da.Fill(ds, "tbl_users")
                con.Close()
                ' Only the first row of tbl_users is read, with column 1 taken as the password,
                ' which is then both displayed and copied to the clipboard. An empty table throws
                ' and lands in the Catch.
                pass = ds.Tables(0).Rows(0)(1)

                MessageBox.Show("رمز عبور شما:  " & pass)
                My.Computer.Clipboard.SetText(pass)

            Catch ex As Exception
                MessageBox.Show("ارتباط با مرکز داده برقرار نشد،ممکن است ایراد از نصب برنامه یا پیش نیاز های آن باشد" & Environment.NewLine & "خطای زیر یافت شد:" & Environment.NewLine & ex.Message & Environment.NewLine & "بهتر است از سیستم عامل ویندوز 7 یا 8 استفاده نموده و قبل از نصب نرم افزار از سلامت کامل سیستم عامل خود مطمئن شوید" & Environment.NewLine & "همچنین از وجود فایل db.mdb در مسیر نصب مطمئن شوید", "متن اصلی خطا")

                ' After the error is reported, End terminates the whole application immediately,
                ' without closing forms normally.
                con.Close()
                End

            End Try

        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Call a()
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Me.Close()
    End Sub

    Private Sub Label4_MouseHover(sender As Object, e As EventArgs) Handles Label4.MouseHover
        ' Green on hover and silver on leave mark Label4 as clickable.
        Label4.ForeColor = Drawing.Color.LightGreen
    End Sub

    Private Sub Label4_MouseLeave(sender As Object, e As EventArgs) Handles Label4.MouseLeave
        Label4.ForeColor = Drawing.Color.Silver
    End Sub
End Class
