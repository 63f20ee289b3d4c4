Imports mojtame.My
Imports Microsoft.Reporting.WinForms

''' <summary>
''' The sixteen reports, each opened as a user opens it, and the rows each hands to its viewer.
''' Seed: unit 1 (block A) and unit 2 (block B) share a water bill of 1000 (400 / 600, TIM T1); unit 1
''' pays 300 in month 1, unit 2 pays 900 in month 2; the complex has an income of 900 and a bank
''' transfer of 50; the expenses are water 1000 and 500 (month 1) and power 700 (month 3).
''' </summary>
Public Class ReportsTests
    ''' <summary>
    ''' F is a shorthand for the forms' default instances.
    ''' </summary>
    Private Shared ReadOnly Property F As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' The units are given explicit ids 1 and 2. The unit share rows use account 0. The more
    ''' argument is appended after the last statement, so it must be a whole SQL statement.
    ''' </summary>
    Private Shared Sub Seed(Optional ByVal more As String = "")
        ShowMain("INSERT INTO tbl_vahed_ha (id, nam, tabaghe, vahed_no, masahat, tedad, noe_tamlik, vaziyat, tozihat, block) VALUES (1, 'علی', 1, 1, 100, 3, 'مالک', 'پر', '', 'A'), (2, 'رضا', 2, 2, 120, 4, 'مستاجر', 'پر', '', 'B');" &
             "INSERT INTO Tbl_cardex (vahed_id, sarfasl, hazine, variz, tarikh, tozihat, sh_fish, tbl_bank_name_id, TIM) VALUES (999999, 'آب', 1000, 0, '1402/01/05', '', '', 1, 'T1'), (1, 'آب', 400, 0, '1402/01/05', '', '', 0, 'T1'), (2, 'آب', 600, 0, '1402/01/05', '', '', 0, 'T1')," &
             " (1, 'پرداخت', 0, 300, '1402/01/10', 'رسید', '55', 1, ''), (2, 'پرداخت', 0, 900, '1402/02/10', '', '', 1, ''), (999999, 'اجاره', 0, 900, '1402/01/11', '', '', 1, ''), (999999, 'انتقال حساب بانکی', 0, 50, '1402/01/11', '', '', 1, '');" &
             "INSERT INTO tbl_hazine (sarfasl, tarikh, mablagh, tozihat, sh_fish, TIM) VALUES ('آب', '1402/01/05', 1000, 'قبض', '', 'T1'), ('آب', '1402/01/20', 500, '', '', 'T2'), ('برق', '1402/03/01', 700, '', '', 'T3');" & more)
    End Sub

    ' A click on a menu item or button; a message box it opens is answered and kept in Messages.
    Private Shared Sub Click(ByVal item As Object)
        ' Item is typed Object, so PerformClick is bound late and works for both menu items and
        ' buttons. An object without that method fails at run time.
        Answer(Sub() item.PerformClick())
    End Sub

    ' A click on a row of a picker grid.
    Private Shared Sub Pick(ByVal grid As DataGridView, ByVal row As Integer)
        Answer(Sub() ClickCell(grid, 1, row))
    End Sub

    ' Types a date range (month 1 unless given) and clicks the form's show button.
    Private Shared Sub Range(ByVal d1 As Control, ByVal d2 As Control, ByVal go As Button, Optional ByVal till As String = "1402/01/31")
        d1.Text = "1402/01/01"
        d2.Text = till
        Click(go)
    End Sub

    ' What the viewer shows for a data source (a copy of its rows), after checking it shows no error.
    Private Shared Function Shown(ByVal rv As ReportViewer, Optional ByVal name As String = "DataSet1") As DataTable
        ' A viewer error shows up as a child control named "error", whose text becomes the failure
        ' message. ?. yields Nothing when no such control exists, and If replaces that with "".
        Assert.False(rv.Controls.ContainsKey("error"), If(rv.Controls("error")?.Text, ""))
        ' Each data source is shown as a DataGridView named after it.
        Return CType(CType(rv.Controls(name), DataGridView).DataSource, DataTable)
    End Function

    ' One column of the shown rows, comma separated.
    Private Shared Function Col(ByVal rv As ReportViewer, ByVal column As String, Optional ByVal name As String = "DataSet1") As String
        ' DBNull.ToString gives "", so a null cell appears as an empty item.
        Return String.Join(",", Shown(rv, name).Rows.Cast(Of DataRow).Select(Function(r) r(column).ToString))
    End Function

    <Fact>
    Public Sub Debtors_and_creditors_come_from_main_items_7_and_8()
        Seed()
        Dim rv = F.rep_movaghat.ReportViewer1
        Click(F.main.ToolStripMenuItem7)
        Click(F.rep_movaghat.Button1)
        ' Unit 1 owes 400 and paid 300, giving −100. Only that unit is listed as a debtor.
        Assert.Equal("علی -100", Col(rv, "nam") & " " & Col(rv, "jam"))
        Assert.Equal("مجتمع نمونه", Col(rv, "name", "DataSet2"))
        Click(F.main.ToolStripMenuItem8)
        Click(F.rep_movaghat.Button1)
        ' Unit 2 owes 600 and paid 900, so the creditors list shows 300.
        Assert.Equal("رضا 300", Col(rv, "nam") & " " & Col(rv, "jam"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Debtors_between_dates_and_of_one_block()
        Seed()
        Dim r = F.rep_movaghat
        Click(F.main.ToolStripMenuItem7)
        r.CheckBox1.Checked = True
        Range(r.MaskedTextBox1, r.MaskedTextBox2, r.Button1)
        ' Within month 1, unit 2's payment on 1402/02/10 is left out, so unit 2 is at −600 and is
        ' listed as a debtor.
        Assert.Equal("علی,رضا -100,-600", Col(r.ReportViewer1, "nam") & " " & Col(r.ReportViewer1, "jam"))
        r.CheckBox2.Checked = True
        r.ComboBox1.Text = "B"
        Range(r.MaskedTextBox1, r.MaskedTextBox2, r.Button1)
        Assert.Equal("رضا", Col(r.ReportViewer1, "nam"))
        ' DataSet2 carries the range's end as max_date.
        Assert.Equal("1402/01/31", Col(r.ReportViewer1, "max_date", "DataSet2"))
        r.CheckBox2.Checked = False
        Range(r.MaskedTextBox1, r.MaskedTextBox2, r.Button1)
        Assert.Equal("علی,رضا", Col(r.ReportViewer1, "nam"))
        ' Without dates, every date counts again.
        r.CheckBox1.Checked = False
        Click(r.Button1)
        Assert.Equal("علی -100", Col(r.ReportViewer1, "nam") & " " & Col(r.ReportViewer1, "jam"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Unit_ledger_of_the_unit_picked_in_vahed_search_with_its_balance()
        Seed()
        Click(F.main.ToolStripMenuItem14)
        Click(F.rep_cardex.Button2)
        Pick(F.vahed_search.DataGridView1, 0)
        ' Ending on 1402/01/09 leaves out the payment on 1402/01/10, so only the water row is
        ' shown.
        Range(F.rep_cardex.txt_date, F.rep_cardex.MaskedTextBox1, F.rep_cardex.Button1, "1402/01/09")
        Assert.Equal("آب", Col(F.rep_cardex.ReportViewer1, "sarfasl"))
        ' The balance is the unit's whole ledger: 300 paid against 400 owed.
        Assert.Equal("-100", Col(F.rep_cardex.ReportViewer1, "mande", "DataSet2"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Residents_ledger_and_building_month_between_dates()
        Seed()
        Click(F.main.ToolStripMenuItem13)
        Range(F.rep_cardex_kol.txt_date, F.rep_cardex_kol.MaskedTextBox1, F.rep_cardex_kol.Button1)
        ' Month 1 holds the two water shares and unit 1's payment row, which has hazine 0.
        Assert.Equal("400,600,0", Col(F.rep_cardex_kol.ReportViewer1, "hazine"))
        Dim s = F.rep_cardex_sakhteman
        Click(F.main.مشاهدهکارتکسساختمانToolStripMenuItem)
        Range(s.txt_date, s.MaskedTextBox1, s.Button1)
        ' Month 1 holds six cardex rows: three water rows, the payment, the income and the
        ' transfer.
        Assert.Equal(6, Shown(s.ReportViewer1).Rows.Count)
        ' DataSet2 lists the month's expenses, and DataSet3 gives the range start as min_date.
        Assert.Equal("1000,500", Col(s.ReportViewer1, "mablagh", "DataSet2"))
        Assert.Equal("1402/01/01", Col(s.ReportViewer1, "min_date", "DataSet3"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Incomes_under_the_heading_picked_in_daramad_sarfasl_and_their_totals()
        Seed("INSERT INTO tbl_sarfasl_daramad (sarfasl) VALUES ('اجاره')")
        Click(F.main.ToolStripMenuItem16)
        Click(F.rep_daramad.Button2)
        Pick(F.daramad_sarfasl.DataGridView1, 0)
        Range(F.rep_daramad.txt_date, F.rep_daramad.MaskedTextBox1, F.rep_daramad.Button1)
        ' The income of 900 is under 'اجاره'.
        Assert.Equal("900", Col(F.rep_daramad.ReportViewer1, "variz"))
        Click(F.main.ToolStripMenuItem15)
        Range(F.rep_list_daramad.txt_date, F.rep_list_daramad.MaskedTextBox1, F.rep_list_daramad.Button1)
        Assert.Equal("اجاره", Col(F.rep_list_daramad.ReportViewer1, "sarfasl"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Board_and_residents_lists()
        Seed("INSERT INTO tbl_heyat_modire (nam, tahsilat, sen, phone, tozihat) VALUES ('مدیر', 'لیسانس', '40', '0912', '')")
        Click(F.main.ToolStripButton10)
        Assert.Equal("مدیر", Col(F.rep_heyat_modire.ReportViewer1, "nam"))
        Click(F.main.لیستساکنینمجتمعToolStripMenuItem)
        Assert.Equal("علی,رضا", Col(F.rep_vahed_ha.ReportViewer1, "nam"))
        Assert.Equal("مجتمع نمونه", Col(F.rep_vahed_ha.ReportViewer1, "name", "DataSet2"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Cheque_list_prints_what_rep_list_chek_filters()
        Seed("INSERT INTO tbl_chk (tbl_cardex_id, tarikh, bank, mablagh, sader, daryaft, tozih) VALUES ('1', '1402/01/05', 'ملت', 1000, 'الف', 'ب', ''), ('2', '1402/01/06', 'صادرات', 500, 'الف', 'ب', '')")
        Click(F.main.ToolStripButton8)
        F.rep_list_chek.txt_bank.Text = "ملت"
        Click(F.rep_list_chek.Button1)
        ' Only the cheque from 'ملت' reaches the print form.
        Assert.Equal("ملت", Col(F.rep_list_check_chap.ReportViewer1, "bank"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Residents_payments_and_complex_account_between_dates()
        Seed()
        Click(F.main.ToolStripMenuItem12)
        Range(F.rep_variz_kol.txt_date, F.rep_variz_kol.txt_date2, F.rep_variz_kol.Button1)
        ' Unit 2's payment falls in month 2, so month 1 shows only unit 1's 300.
        Assert.Equal("300", Col(F.rep_variz_kol.ReportViewer1, "variz"))
        Dim r = F.rep_variz_bardasht_mojtame
        Click(F.main.واریزوبرداشتازحسابمجتمعToolStripMenuItem)
        Click(F.variz_bardasht.Button1)
        Range(r.txt_date, r.MaskedTextBox1, r.Button1)
        ' The unit share rows use account 0 and are absent. The other month-1 rows remain.
        Assert.Equal("آب,پرداخت,اجاره,انتقال حساب بانکی", Col(r.ReportViewer1, "sarfasl"))
        r.ComboBox1.SelectedIndex = 1
        Range(r.txt_date, r.MaskedTextBox1, r.Button1)
        ' Index 1 leaves out the residents' payment row.
        Assert.Equal("آب,اجاره,انتقال حساب بانکی", Col(r.ReportViewer1, "sarfasl"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Expenses_between_dates_and_their_totals_per_heading()
        Seed()
        Click(F.main.ToolStripMenuItem9)
        Range(F.rep_hazine.txt_date, F.rep_hazine.MaskedTextBox1, F.rep_hazine.Button1)
        ' The later expense (500, on 1402/01/20) is listed first.
        Assert.Equal("500,1000", Col(F.rep_hazine.ReportViewer1, "mablagh"))
        Click(F.main.ToolStripMenuItem10)
        Range(F.rep_list_hazine.txt_date, F.rep_list_hazine.MaskedTextBox1, F.rep_list_hazine.Button1, "1402/12/29")
        ' Over the whole year, water totals 1000 + 500 = 1500 and power 700.
        Assert.Equal("آب,برق 1500,700", Col(F.rep_list_hazine.ReportViewer1, "sarfasl") & " " & Col(F.rep_list_hazine.ReportViewer1, "mablagh"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Receipt_of_the_row_printed_from_pardakht()
        Seed()
        Click(F.main.ToolStripMenuItem4)
        Click(F.pardakht.Button1)
        Pick(F.vahed_search.DataGridView1, 0)
        ' Setting the current cell chooses the row that btn_print prints.
        F.pardakht.DataGridView1.CurrentCell = F.pardakht.DataGridView1.Item(0, 0)
        Click(F.pardakht.btn_print)
        Dim rv = F.rep_resid_pardakht.ReportViewer1
        ' Id 4 is unit 1's payment of 300, the fourth cardex row seeded.
        Assert.Equal("4 علی 300", Col(rv, "id") & " " & Col(rv, "nam") & " " & Col(rv, "variz"))
        Assert.Equal("مجتمع نمونه", Col(rv, "name", "DataSet2"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Split_of_the_expense_picked_through_sarfasl_search()
        Seed("INSERT INTO tbl_sarfasl (sarfasl, taghsim, vahed, khali, tozih) VALUES ('آب', 'متراژ', 'متر', 0, '')")
        Click(F.main.ToolStripButton9)
        Click(F.rep_taghsim.Button2)
        Pick(F.sarfasl_search.DataGridView1, 0)
        ' After the heading is picked, the combo holds two entries.
        Assert.Equal(2, F.rep_taghsim.ComboBox1.Items.Count)
        F.rep_taghsim.ComboBox1.SelectedIndex = 1
        Click(F.rep_taghsim.Button1)
        ' The second entry shows the T1 shares, 400 and 600, dated 1402/01/05.
        Assert.Equal("400,600", Col(F.rep_taghsim.ReportViewer1, "hazine"))
        Assert.Equal("1402/01/05", Col(F.rep_taghsim.ReportViewer1, "min_date", "DataSet2"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Overall_state_fills_the_three_grids_of_rep_vaziyat_list()
        Seed()
        Click(F.main.ToolStripMenuItem11)
        Range(F.rep_vaziyat.txt_date, F.rep_vaziyat.MaskedTextBox1, F.rep_vaziyat.Button1)
        Dim l = F.rep_vaziyat_list
        Assert.True(l.Visible)
        ' The three grids list expenses, incomes and residents' payments, with the payments
        ' labelled by name and unit number.
        Assert.Equal({"آب", "اجاره", "علی - 1"}, {l.DataGridView1.Item(0, 0).Value, l.DataGridView2.Item(0, 0).Value, l.DataGridView3.Item(0, 0).Value})
        ' Month 1 gives expenses of 1000 + 500 = 1,500, the income of 900 and unit 1's payment of
        ' 300.
        Assert.Equal({"1,500", "900", "300"}, {l.TextBox2.Text, l.TextBox1.Text, l.TextBox3.Text})
        Assert.Empty(Messages)
    End Sub
End Class
