Imports mojtame.My

Public Class FormsTests
    ''' <summary>
    ''' The exact refusal text of banks and sms_setting, including its two spaces and the "هشدار"
    ''' title.
    ''' </summary>
    Private Const Incomplete As String = "لطفا اطلاعات  را بصورت کامل وارد نمایید | هشدار"

    <Fact>
    Public Sub Banks_adds_edits_and_deletes_an_account_and_bank_search_lists_it()
        Dim main = ShowMain()
        main.ToolStripMenuItem19.PerformClick()
        Dim form = MyProject.Forms.banks
        form.txt_bank_name.Text = "ملت"
        form.txt_hesab_no.Text = "123-45"
        Answer(Sub() form.btn_save.PerformClick())
        ' The new account must get id 2, beside the account already stored.
        Assert.Equal({"ملت", "123-45"}, Rows("SELECT bank_name, bank_hesab_no FROM tbl_bank_name WHERE id = 2").Rows(0).ItemArray)

        main.ماندهحسابهایبانکیToolStripMenuItem.PerformClick()
        MyProject.Forms.mande_bank.btn_bank.PerformClick()
        Dim listed = MyProject.Forms.bank_search.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value & " " & r.Cells(2).Value)
        ' bank_search, reached from mande_bank's btn_bank, lists both accounts as name and number:
        ' the existing "صندوق" with "-", then the new one.
        Assert.Equal({"صندوق -", "ملت 123-45"}, listed)

        ' Grid row 1 is the account added above.
        ClickCell(form.DataGridView1, 1, 1)
        form.txt_bank_name.Text = "ملی"
        Answer(Sub() form.btn_edit.PerformClick())
        Assert.Equal("ملی", Rows("SELECT bank_name FROM tbl_bank_name WHERE id = 2").Rows(0)(0))

        ClickCell(form.DataGridView1, 1, 1)
        Answer(Sub() form.btn_del.PerformClick())
        ' After the delete only the existing account remains.
        Assert.Equal(1, Rows("SELECT * FROM tbl_bank_name").Rows.Count)
    End Sub

    <Fact>
    Public Sub Charge_records_the_chosen_units_charge_as_a_debt_that_pardakht_shows()
        Dim main = ShowMain()
        ' Unit 3 has a NULL charge, so it has nothing to record.
        Rows("INSERT INTO tbl_vahed_ha (id, nam, block, tabaghe, vahed_no, noe_tamlik, tozihat, charge) VALUES (1, 'الف', 'A', 1, 1, 'مالک', '-', 500000), (2, 'ب', 'A', 1, 2, 'مالک', '-', 700000), (3, 'ج', 'A', 2, 3, 'مالک', '-', NULL)")
        main.ToolStripMenuItem6.PerformClick()
        Dim form = MyProject.Forms.charge
        ' Clearing column 0 of row 1 deselects unit 2.
        form.DataGridView1(0, 1).Value = False
        form.txt_date.Text = "1403/01/15"
        Answer(Sub() form.btn_sabt.PerformClick())
        ' Unit 2 is not chosen and unit 3 has no charge: only unit 1 gets a row.
        Dim r = Assert.Single(Rows("SELECT vahed_id, sarfasl, hazine, variz, tarikh FROM Tbl_cardex").Rows.Cast(Of DataRow))
        ' The debt goes in hazine with variz 0, under the date typed in txt_date.
        Assert.Equal({"1", "شارژ ماهیانه", "500000", "0", "1403/01/15"}, r.ItemArray.Select(Function(v) v.ToString()))

        main.ToolStripMenuItem4.PerformClick()
        MyProject.Forms.pardakht.Button1.PerformClick()
        ' pardakht's Button1 opens vahed_search, and clicking its row 0 loads unit 1's ledger.
        ClickCell(MyProject.Forms.vahed_search.DataGridView1, 1, 0)
        Dim ledger = MyProject.Forms.pardakht.DataGridView1
        Assert.Equal(500000, CInt(Assert.Single(ledger.Rows.Cast(Of DataGridViewRow)).Cells(3).Value))
        ' The balance is 0 − 500000, shown with digit grouping.
        Assert.Equal("-500,000", MyProject.Forms.pardakht.lbl_s_vaziyat.Text)
    End Sub

    <Fact>
    Public Sub Sms_setting_saves_the_panel_that_send_sms_shows()
        Dim settings = MySettings.Default
        ' Both settings are kept here and written back in Finally, since the form saves sms_panel.
        Dim panel As String = settings.sms_panel, url As String = settings.mojtame_WebReference_Send
        Try
            settings.sms_panel = "1"
            ' send_sms asks the service for the credit on load: a closed local port keeps it offline.
            settings("mojtame_WebReference_Send") = "http://127.0.0.1:1/"
            Dim main = ShowMain()
            main.ToolStripMenuItem26.PerformClick()
            Dim form = MyProject.Forms.sms_setting
            ' RadioButton1 reflects sms_panel "1"; choosing RadioButton2 must save "2".
            Assert.True(form.RadioButton1.Checked)
            form.txt_user.Text = "user1"
            form.txt_pass.Text = "pw1"
            form.txt_number.Text = "3000123"
            form.RadioButton2.Checked = True
            Answer(Sub() form.Button1.PerformClick())
            Assert.Equal({"user1", "pw1", "3000123"}, Rows("SELECT p_user, p_pass, p_number FROM tbl_sms_panel").Rows(0).ItemArray)
            Assert.Equal("2", settings.sms_panel)

            main.ToolStripButton3.PerformClick()
            Dim send = MyProject.Forms.send_sms
            ' send_sms shows the panel account that sms_setting stored.
            Assert.Equal({"user1", "pw1", "3000123"}, {send.lbl_panel_user.Text, send.lbl_pass.Text, send.lbl_p_number.Text})
        Finally
            settings("mojtame_WebReference_Send") = url
            settings.sms_panel = panel
            ' Save persists the restored values, so later runs start from the user's own settings.
            settings.Save()
        End Try
    End Sub

    <Fact>
    Public Sub About_update_software_and_add_users_show_the_version_and_the_copys_state()
        Dim main = ShowMain()
        main.ToolStripMenuItem23.PerformClick()
        ' about prefixes main.lbl_up's version with "نسخه ".
        Assert.Equal("نسخه " & main.lbl_up.Text, MyProject.Forms.about.lbl_version.Text)
        main.ToolStripButton13.PerformClick()
        Assert.Equal(main.lbl_up.Text, MyProject.Forms.update_software.lbl_version.Text)
        Assert.Equal("http://t.me/sample_channel", MyProject.Forms.update_software.LinkLabel1.Text)

        Rows("UPDATE tbl_act SET vorood = 12")
        main.ToolStripButton12.PerformClick()
        Assert.Equal("نسخه رایگان", MyProject.Forms.add_users.lbl_noskhe.Text)
        ' With vorood 12 the count reads "12 of 20".
        Assert.Equal("تعداد ورود: 12 از 20 ورود رایگان", MyProject.Forms.add_users.lbl_vorood.Text)
        MyProject.Forms.add_users.Close()

        Rows("UPDATE tbl_act SET vaziyat = 1")
        main.ToolStripButton12.PerformClick()
        Assert.Equal("نسخه اصلی", MyProject.Forms.add_users.lbl_noskhe.Text)
        Assert.Equal("", MyProject.Forms.add_users.lbl_vorood.Text)
        ' Opening add_users changes neither counter. CLng makes the check hold whatever integer
        ' type the columns read back as.
        Assert.Equal({12L, 1L}, Rows("SELECT vorood, vaziyat FROM tbl_act").Rows(0).ItemArray.Select(Function(v) CLng(v)))
    End Sub

    <Fact>
    Public Sub Start_finds_no_lock_leaves_the_activation_button_and_closes()
        FreshDb()
        Dim start = MyProject.Forms.start
        Dim login = MyProject.Forms.login
        login.Show()
        login.txt_pass.Text = "1234"
        Answer(Sub() login.Button1.PerformClick())
        ' DoEvents lets pending window messages run before start's disposal is checked.
        Application.DoEvents()
        Assert.True(start.IsDisposed)
        Assert.Equal("فعال سازی", MyProject.Forms.main.ToolStripButton12.Text)
    End Sub

    <Fact>
    Public Sub Banks_and_sms_setting_refuse_an_empty_field()
        Dim main = ShowMain()
        main.ToolStripMenuItem19.PerformClick()
        MyProject.Forms.banks.txt_bank_name.Text = "ملت"
        ' With no account number, the save is refused and only the existing row stays.
        Answer(Sub() MyProject.Forms.banks.btn_save.PerformClick())
        Assert.Equal(1, Rows("SELECT * FROM tbl_bank_name").Rows.Count)

        main.ToolStripMenuItem26.PerformClick()
        MyProject.Forms.sms_setting.txt_user.Text = "user1"
        MyProject.Forms.sms_setting.txt_number.Text = "3000123"
        Answer(Sub() MyProject.Forms.sms_setting.Button1.PerformClick())
        ' With no password, sms_setting leaves p_user empty, and each form shows the same refusal.
        Assert.Equal("", Rows("SELECT p_user FROM tbl_sms_panel").Rows(0)(0))
        Assert.Equal({Incomplete, Incomplete}, Messages)
    End Sub
End Class
