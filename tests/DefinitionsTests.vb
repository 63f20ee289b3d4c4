Imports System.Reflection
Imports mojtame.My

''' <summary>
''' Each test opens the program's forms through their MyProject.Forms instances, acts as a user
''' would, and then checks the rows read back with Rows, the forms' controls, and Messages. The
''' expected Messages entries are written as the message text, " | ", and then the title.
''' </summary>
Public Class DefinitionsTests
    ' What a user's mouse does where a control has no PerformClick: raises the control's own event.
    Private Shared Sub Raise(ByVal target As Control, ByVal name As String, ByVal e As EventArgs)
        ' GetMethod finds the non-public instance method by its name and by the runtime type of e,
        ' such as OnClick(EventArgs). Invoking it raises the control's event, so the form's
        ' handlers run just as they would for a real click.
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {e.GetType()}, Nothing).Invoke(target, New Object() {e})
    End Sub

    ''' <summary>
    ''' The form is shown before the password is typed, so its Load has already run. Button1 is then
    ''' clicked inside Answer, as every click in these tests that may bring up a message is.
    ''' </summary>
    Private Shared Sub SignIn(ByVal pass As String)
        Dim login = MyProject.Forms.login
        login.Show()
        login.txt_pass.Text = pass
        Answer(Sub() login.Button1.PerformClick())
    End Sub

    <Fact>
    Public Sub Login_asks_for_an_empty_password_and_the_support_code_shows_the_password()
        FreshDb()
        ' An empty password keeps the user on login: lbl_payam shows the prompt and main never
        ' becomes visible.
        SignIn("")
        Assert.Equal("رمز عبور را وارد نمایید", MyProject.Forms.login.lbl_payam.Text)
        Assert.False(MyProject.Forms.main.Visible)

        ' Label4 answers only one code. With input "1111" no message appears. With "17536" a
        ' single message carries 1234, the password the other tests sign in with, followed by an
        ' empty title.
        Answer(Sub() Raise(MyProject.Forms.login.Label4, "OnClick", EventArgs.Empty), input:="1111")
        Assert.Empty(Messages)
        Answer(Sub() Raise(MyProject.Forms.login.Label4, "OnClick", EventArgs.Empty), input:="17536")
        Assert.Equal({"رمز عبور شما:  1234 | "}, Messages)
    End Sub

    <Fact>
    Public Sub Trial_opens_add_users_after_9_sign_ins_warns_after_15_and_disables_the_toolbar_after_20()
        FreshDb()
        ' vorood is written straight into tbl_act before each sign-in. The values sit on both
        ' sides of each threshold the test name gives (9, 15 and 20), so each boundary is checked
        ' from below and from above.
        For Each vorood As Integer In {9, 10, 15, 16, 20, 21}
            Rows("UPDATE tbl_act SET vorood = " & vorood)
            ' Messages is cleared on every pass, so Assert.Single sees only the messages from this
            ' pass's sign-in.
            Messages.Clear()
            SignIn("1234")
            Assert.Equal(vorood > 9, MyProject.Forms.add_users.Visible)
            ' add_users is closed every pass, so the next Visible check reflects only the next
            ' sign-in.
            MyProject.Forms.add_users.Close()
            Select Case vorood
                Case 16, 20
                    ' The warning counts down to 21: vorood 16 expects "5 more times" (21 − 16)
                    ' and vorood 20 expects 1. At vorood 15 no message appears, and at 21 the
                    ' end-of-trial text replaces the countdown.
                    Assert.Contains("شما فقط " & (21 - vorood) & "بار دیگر", Assert.Single(Messages))
                Case 21
                    Assert.Contains("به پایان رسیده است", Assert.Single(Messages))
                Case Else
                    Assert.Empty(Messages)
            End Select
            ' The toolbar stays enabled up to vorood 20 and is disabled from 21.
            Assert.Equal(vorood <= 20, MyProject.Forms.main.ToolStrip1.Enabled)
        Next
    End Sub

    <Fact>
    Public Sub Change_password_lets_the_new_password_in_and_not_the_old()
        ' ToolStripButton11 opens change_pass. Both boxes get the same password, and the stored
        ' pass must then read "5678".
        ShowMain().ToolStripButton11.PerformClick()
        Dim form = MyProject.Forms.change_pass
        form.txt_pass.Text = "5678"
        form.txt_re_pass.Text = "5678"
        Answer(Sub() form.Button2.PerformClick())
        Assert.Equal("5678", Rows("SELECT pass FROM tbl_users").Rows(0)(0))

        ' main is hidden so that the Visible checks below show whether each sign-in opened it
        ' again.
        MyProject.Forms.main.Hide()
        SignIn("1234")
        ' After the change, the old password 1234 no longer opens main.
        Assert.False(MyProject.Forms.main.Visible)
        SignIn("5678")
        Assert.True(MyProject.Forms.main.Visible)
    End Sub

    <Fact>
    Public Sub Base_data_shows_and_saves_the_complex()
        ShowMain().ToolStripMenuItem27.PerformClick()
        Dim form = MyProject.Forms.base_data
        ' TextBox1 must already show the complex name that is stored, before anything is typed.
        Assert.Equal("مجتمع نمونه", form.TextBox1.Text)
        form.TextBox1.Text = "برج الف"
        form.TextBox2.Text = "احمدی"
        form.NumericUpDown1.Value = 24
        Answer(Sub() form.Button1.PerformClick())
        Dim r = Rows("SELECT nam, modir, vahed FROM tbl_sakhteman").Rows(0)
        ' vahed is compared through ToString, so the check holds whatever numeric type the column
        ' reads back as.
        Assert.Equal({"برج الف", "احمدی", "24"}, {r(0), r(1), r(2).ToString()})
    End Sub

    <Fact>
    Public Sub Saheban_adds_edits_and_deletes_a_unit()
        ShowMain().معرفیواحدهایمسکونیToolStripMenuItem.PerformClick()
        Dim form = MyProject.Forms.saheban
        form.TextBox1.Text = "رضایی"
        form.TextBox4.Text = "A"
        form.NumericUpDown2.Value = 7
        form.NumericUpDown3.Value = 120
        ' ComboBox1 index 1 is stored in noe_tamlik as the text "مستاجر", not as the index.
        form.ComboBox1.SelectedIndex = 1
        form.txt_mablagh.Text = "1250000"
        Answer(Sub() form.btn_save.PerformClick())
        Dim r = Rows("SELECT nam, block, vahed_no, masahat, noe_tamlik, charge FROM tbl_vahed_ha").Rows(0)
        Assert.Equal({"رضایی", "A", "7", "120", "مستاجر", "1250000"}, r.ItemArray.Select(Function(v) v.ToString()))
        ' The saved tenant's row is drawn in blue.
        Assert.Equal(Color.Blue, form.DataGridView1.Rows(0).DefaultCellStyle.ForeColor)

        ' The fourth argument makes ClickCell a double-click, which loads the row into the fields.
        ' The charge comes back with digit grouping: 1250000 shows as "1,250,000".
        ClickCell(form.DataGridView1, 1, 0, True)
        Assert.Equal("1,250,000", form.txt_mablagh.Text)
        form.TextBox1.Text = "کریمی"
        Answer(Sub() form.btn_edit.PerformClick())
        Assert.Equal("کریمی", Rows("SELECT nam FROM tbl_vahed_ha").Rows(0)(0))

        ClickCell(form.DataGridView1, 1, 0, True)
        Answer(Sub() form.btn_del.PerformClick())
        ' A unit with no ledger rows is deleted outright; compare the next test, where a balance
        ' blocks the delete.
        Assert.Equal(0, Rows("SELECT * FROM tbl_vahed_ha").Rows.Count)

        ' A single click on another row after the double-click leaves the loaded unit the one edited.
        Answer(Sub() form.btn_save.PerformClick())
        form.TextBox1.Text = "دوم"
        form.TextBox4.Text = "A"
        form.NumericUpDown2.Value = 8
        Answer(Sub() form.btn_save.PerformClick())
        ClickCell(form.DataGridView1, 1, 0, True)
        ClickCell(form.DataGridView1, 1, 1)
        form.TextBox1.Text = "نادری"
        Answer(Sub() form.btn_edit.PerformClick())
        ' Rows are read in id order, so the first unit saved, which is grid row 0 and was
        ' double-clicked, must carry the new name, while "دوم" stays as saved.
        Assert.Equal({"نادری", "دوم"}, Rows("SELECT nam FROM tbl_vahed_ha ORDER BY id").Rows.Cast(Of DataRow).Select(Function(x) x(0)))
    End Sub

    <Fact>
    Public Sub Saheban_refuses_to_delete_a_unit_with_a_balance()
        ShowMain()
        ' Unit 5 has a charge of 300000 against a payment of 100000, which leaves a balance of
        ' 100000 − 300000 = −200000.
        Rows("INSERT INTO tbl_vahed_ha (id, nam, block, tabaghe, vahed_no, masahat, tedad, op1, op2, noe_tamlik, vaziyat, mobile, tozihat, charge) VALUES (5, 'x', '-', 1, 1, 100, 2, 0, 0, 'مالک', 'پر', '', '', 0)")
        Rows("INSERT INTO Tbl_cardex (vahed_id, sarfasl, hazine, variz, tarikh) VALUES (5, 'شارژ', 300000, 100000, '1403/01/01')")
        Dim form = MyProject.Forms.saheban
        form.Show()
        ClickCell(form.DataGridView1, 1, 0, True)
        Answer(Sub() form.btn_del.PerformClick())
        ' The delete is refused with a message, the unit remains, and pardakht opens with the
        ' balance shown as "-200,000".
        Assert.Contains(Messages, Function(m) m.StartsWith("این واحد به دلیل داشتن مانده حساب قابل حذف نمی باشد"))
        Assert.Equal(1, Rows("SELECT * FROM tbl_vahed_ha").Rows.Count)
        Assert.True(MyProject.Forms.pardakht.Visible)
        Assert.Equal("-200,000", MyProject.Forms.pardakht.lbl_s_vaziyat.Text)
    End Sub

    <Fact>
    Public Sub Sarfasl_adds_edits_and_deletes_a_heading()
        ShowMain().معرفیسرفصلهایشارژساختمانToolStripMenuItem1.PerformClick()
        Dim form = MyProject.Forms.sarfasl
        form.TextBox1.Text = "آسانسور"
        form.ComboBox2.SelectedIndex = 1
        form.NumericUpDown2.Value = 50
        Answer(Sub() form.btn_save.PerformClick())
        Dim r = Rows("SELECT sarfasl, taghsim, vahed, khali FROM tbl_sarfasl").Rows(0)
        ' taghsim stores the text of ComboBox2's index 1. vahed holds "واحد های تملکی" even though
        ' ComboBox1 was never set.
        Assert.Equal({"آسانسور", "تقسیم به تعداد واحد ها", "واحد های تملکی", "50"}, r.ItemArray.Select(Function(v) v.ToString()))

        ClickCell(form.DataGridView1, 1, 0, True)
        ' NumericUpDown.Value is a Decimal, so the expected value is written 50D for Assert.Equal
        ' to compare like types.
        Assert.Equal(50D, form.NumericUpDown2.Value)
        form.TextBox1.Text = "نظافت"
        Answer(Sub() form.btn_edit.PerformClick())
        Assert.Equal("نظافت", Rows("SELECT sarfasl FROM tbl_sarfasl").Rows(0)(0))

        ClickCell(form.DataGridView1, 1, 0, True)
        Answer(Sub() form.btn_del.PerformClick())
        Assert.Equal(0, Rows("SELECT * FROM tbl_sarfasl").Rows.Count)

        ' A single click on another row after the double-click leaves the loaded heading the one edited.
        Answer(Sub() form.btn_save.PerformClick())
        form.TextBox1.Text = "باغبانی"
        Answer(Sub() form.btn_save.PerformClick())
        ClickCell(form.DataGridView1, 1, 0, True)
        ClickCell(form.DataGridView1, 1, 1)
        form.TextBox1.Text = "نگهبانی"
        Answer(Sub() form.btn_edit.PerformClick())
        ' The first heading saved, double-clicked as row 0, is renamed, and the second keeps
        ' "باغبانی".
        Assert.Equal({"نگهبانی", "باغبانی"}, Rows("SELECT sarfasl FROM tbl_sarfasl ORDER BY id").Rows.Cast(Of DataRow).Select(Function(x) x(0)))
    End Sub

    <Fact>
    Public Sub Sarfasl_split_by_people_locks_the_empty_share_and_direct_withdrawal_also_the_scope()
        ShowMain()
        Dim form = MyProject.Forms.sarfasl
        form.Show()
        ' The share is set to 40 before ComboBox1 changes, so the test can see index 1 overwrite
        ' it with 100 and lock it.
        form.ComboBox2.SelectedIndex = 2
        form.NumericUpDown2.Value = 40
        form.ComboBox1.SelectedIndex = 1
        Assert.Equal(100D, form.NumericUpDown2.Value)
        Assert.False(form.NumericUpDown2.Enabled)
        Assert.True(form.ComboBox2.Enabled)
        ' Index 3 resets ComboBox2 to 0 and locks both controls; moving to index 2 unlocks both
        ' again.
        form.ComboBox1.SelectedIndex = 3
        Assert.Equal(0, form.ComboBox2.SelectedIndex)
        Assert.False(form.ComboBox2.Enabled Or form.NumericUpDown2.Enabled)
        form.ComboBox1.SelectedIndex = 2
        Assert.True(form.ComboBox2.Enabled And form.NumericUpDown2.Enabled)
    End Sub

    <Fact>
    Public Sub Heyat_modire_adds_edits_and_deletes_a_member()
        ShowMain().ToolStripMenuItem18.PerformClick()
        Dim form = MyProject.Forms.heyat_modire
        form.txt_name.Text = "حسینی"
        form.Combo_tahsilat.Text = "لیسانس"
        form.txt_sen.Text = "45"
        form.txt_phone.Text = "0912"
        Answer(Sub() form.btn_save.PerformClick())
        Dim r = Rows("SELECT nam, tahsilat, sen, phone FROM tbl_heyat_modire").Rows(0)
        Assert.Equal({"حسینی", "لیسانس", "45", "0912"}, r.ItemArray.Select(Function(v) v.ToString()))

        ' Here a single click, with no fourth argument, loads the member into the fields, and
        ' Button1 saves the edit.
        ClickCell(form.DataGridView1, 1, 0)
        Assert.Equal("حسینی", form.txt_name.Text)
        form.txt_sen.Text = "46"
        Answer(Sub() form.Button1.PerformClick())
        ' sen is compared with the string "46", so it must read back as text.
        Assert.Equal("46", Rows("SELECT sen FROM tbl_heyat_modire").Rows(0)(0))

        ClickCell(form.DataGridView1, 1, 0)
        Answer(Sub() form.btn_del.PerformClick())
        Assert.Equal(0, Rows("SELECT * FROM tbl_heyat_modire").Rows.Count)
    End Sub

    <Fact>
    Public Sub Jalasat_keeps_a_meeting_with_its_minutes()
        Dim main = ShowMain()
        main.ToolStripButton1.PerformClick()
        Dim form = MyProject.Forms.jalasat
        ' A new meeting's date starts out as main's lbl_date.
        Assert.Equal(main.lbl_date.Text, form.txt_date.Text)
        form.txt_tozihat.Text = "مجمع سالانه"
        form.RichTextBox1.Text = "تصمیم: رنگ آمیزی"
        Answer(Sub() form.btn_save.PerformClick())
        ' The saved row holds the date, the description and the minutes, in that order.
        Assert.Equal({main.lbl_date.Text, "مجمع سالانه", "تصمیم: رنگ آمیزی"}, Rows("SELECT tarikh, tozih, soratjalse FROM tbl_jalasat").Rows(0).ItemArray)

        ClickCell(form.DataGridView1, 1, 0, True)
        Assert.Equal("تصمیم: رنگ آمیزی", form.RichTextBox1.Text)
        form.RichTextBox1.Text = "تصمیم: تعمیر"
        Answer(Sub() form.btn_edit.PerformClick())
        Assert.Equal("تصمیم: تعمیر", Rows("SELECT soratjalse FROM tbl_jalasat").Rows(0)(0))

        ClickCell(form.DataGridView1, 1, 0, True)
        Answer(Sub() form.btn_del.PerformClick())
        Assert.Equal(0, Rows("SELECT * FROM tbl_jalasat").Rows.Count)

        ' A single click on another row after the double-click leaves the loaded meeting the one edited.
        form.RichTextBox1.Text = "اول"
        Answer(Sub() form.btn_save.PerformClick())
        form.RichTextBox1.Text = "دوم"
        Answer(Sub() form.btn_save.PerformClick())
        ClickCell(form.DataGridView1, 1, 0, True)
        ClickCell(form.DataGridView1, 1, 1)
        form.RichTextBox1.Text = "سوم"
        Answer(Sub() form.btn_edit.PerformClick())
        ' As in the units test, the double-clicked first meeting takes "سوم" and the second stays
        ' "دوم".
        Assert.Equal({"سوم", "دوم"}, Rows("SELECT soratjalse FROM tbl_jalasat ORDER BY id").Rows.Cast(Of DataRow).Select(Function(x) x(0)))
    End Sub

    <Fact>
    Public Sub Jalasat_writes_the_loaded_minutes_to_11_rtf_beside_the_program_and_hands_it_to_the_opener()
        ' The minutes are built in the SQL with char(10), so the stored text holds a line feed
        ' between its two lines.
        ShowMain("INSERT INTO tbl_jalasat (tarikh, tozih, soratjalse) VALUES ('1405/01/01', 'مجمع', 'Paint the hall' || char(10) || 'Fix the lift')").ToolStripButton1.PerformClick()
        Dim form = MyProject.Forms.jalasat
        ClickCell(form.DataGridView1, 1, 0, True)
        Dim file = IO.Path.Combine(MyProject.Application.Info.DirectoryPath, "11.rtf")
        ' The file is deleted first, so reading it afterwards proves this click wrote it.
        IO.File.Delete(file)
        ' Opened returns what the click handed to the opener, which must be the full path of
        ' 11.rtf.
        Assert.Equal(file, Opened(Sub() form.Button1.PerformClick()))
        Dim rtf = IO.File.ReadAllText(file)
        Assert.StartsWith("{\rtf", rtf)
        Using box As New RichTextBox
            ' LoadFile parses the RTF back into plain text. The line break returns as vbLf, and
            ' TrimEnd drops any trailing line end the reading adds.
            box.LoadFile(file)
            Assert.Equal("Paint the hall" & vbLf & "Fix the lift", box.Text.TrimEnd())
        End Using
    End Sub

    <Fact>
    Public Sub Reminder_adds_colours_overdue_rows_and_deletes()
        ShowMain().ToolStripButton2.PerformClick()
        Dim form = MyProject.Forms.reminder
        ' One reminder ends on 1390/01/01, already past, and the other on 1499/12/29, far ahead.
        For Each d In {"1390/01/01", "1499/12/29"}
            form.txt_mozoo.Text = "بیمه " & d
            form.txt_date_start.Text = "1390/01/01"
            form.txt_date_end.Text = d
            Answer(Sub() form.btn_save.PerformClick())
        Next
        Assert.Equal(2, Rows("SELECT * FROM tbl_reminder").Rows.Count)
        Assert.Equal("1499/12/29", form.DataGridView1.Item(3, 0).Value)
        ' The grid lists the later end date first. That row is GreenYellow, and the overdue row
        ' below it is LightSalmon.
        Assert.Equal({Color.GreenYellow, Color.LightSalmon}, {form.DataGridView1.Rows(0).DefaultCellStyle.BackColor, form.DataGridView1.Rows(1).DefaultCellStyle.BackColor})

        ClickCell(form.DataGridView1, 1, 1)
        ' Row 1, the overdue reminder, is the one deleted, so only 1499/12/29 remains.
        Answer(Sub() form.btn_del.PerformClick())
        Assert.Equal("1499/12/29", Assert.Single(Rows("SELECT date_end FROM tbl_reminder").Rows.Cast(Of DataRow)())(0))
    End Sub

    <Fact>
    Public Sub Reminder_wants_every_field_and_warns_when_the_end_is_before_the_start()
        ShowMain()
        Dim form = MyProject.Forms.reminder
        form.Show()
        form.txt_mozoo.Text = "بیمه"
        form.txt_date_start.Text = "1403/05/01"
        ' With no end date the save is refused with the title msg_str.title_msg_buzz, and no row
        ' is written.
        Answer(Sub() form.btn_save.PerformClick())
        Assert.Equal({"لطفا اطلاعات را بصورت کامل وارد نمایید | " & msg_str.title_msg_buzz}, Messages)
        Assert.Equal(0, Rows("SELECT * FROM tbl_reminder").Rows.Count)

        Messages.Clear()
        form.txt_date_end.Text = "1403/04/01"
        ' Leave fires only when focus moves, so OnLeave is raised directly. An end date of
        ' 1403/04/01 before the start of 1403/05/01 brings the warning.
        Answer(Sub() Raise(form.txt_date_end, "OnLeave", EventArgs.Empty))
        Assert.Equal({"تاریخ پایان یادآوری کوچکتر از تاریخ شروع است | " & msg_str.title_msg_buzz}, Messages)
    End Sub
End Class
