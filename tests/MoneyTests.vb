Imports mojtame.My

Public Class MoneyTests
    ' A fresh data.mdb with three units and a second account, and main open as after sign-in.
    Private Shared Function OpenMain() As mojtame.main
        ' The seed gives units 1 to 3 these values: areas 100/50/80, people 2/3/0, op1 1/0/1, op2
        ' 0/1/3, owner/tenant/owner, full/full/empty, and blocks A/A/B.
        Return ShowMain("INSERT INTO tbl_vahed_ha (nam, tabaghe, vahed_no, masahat, tedad, op1, op2, noe_tamlik, vaziyat, mobile, tozihat, charge, block) VALUES " &
             "('علی', 1, 1, 100, 2, 1, 0, 'مالک', 'پر', '', '', 0, 'A'), ('رضا', 1, 2, 50, 3, 0, 1, 'مستاجر', 'پر', '', '', 0, 'A'), ('حسن', 2, 3, 80, 0, 1, 3, 'مالک', 'خالی', '', '', 0, 'B');" &
             "INSERT INTO tbl_bank_name (bank_name, bank_hesab_no) VALUES ('ملت', '123')")
    End Function

    <Fact>
    Public Sub Pardakht_records_a_payment_edits_its_note_and_deletes_it()
        Dim m = OpenMain()
        m.ToolStripMenuItem4.PerformClick()
        Dim p = MyProject.Forms.pardakht
        p.Button1.PerformClick()
        ' Column 1 of row 1 picks unit 2.
        ClickCell(MyProject.Forms.vahed_search.DataGridView1, 1, 1)
        Assert.Equal("2", p.lbl_vahed_id.Text)
        p.Button4.PerformClick()
        ClickCell(MyProject.Forms.bank_search.DataGridView1, 1, 1, True)
        Assert.Equal("2", p.lbl_bank_id.Text)
        p.txt_mablagh.Text = "300000"
        p.txt_tozihat.Text = "اجاره"
        p.txt_sh_fish.Text = "77"
        Answer(Sub() p.btn_sabt.PerformClick())
        Dim r = Rows("SELECT id, vahed_id, sarfasl, hazine, variz, tozihat, sh_fish, tbl_bank_name_id FROM Tbl_cardex")
        ' The payment is stored as variz under 'پرداخت' on account 2, as id 1.
        Assert.Equal({1L, 2L, "پرداخت", 0L, 300000L, "اجاره", "77", 2L}, r.Rows(0).ItemArray)
        Assert.True(MyProject.Forms.rep_resid_pardakht.Visible)
        ' The receipt form opens showing the new row's id.
        Assert.Equal("1", MyProject.Forms.rep_resid_pardakht.TextBox1.Text)
        ClickCell(p.DataGridView1, 2, 0)
        ' Clicking the row loads its note into TextBox1, and Button3 saves the edited note.
        Assert.Equal("اجاره", p.TextBox1.Text)
        p.TextBox1.Text = "اجاره آذر"
        Answer(Sub() p.Button3.PerformClick())
        Assert.Equal("اجاره آذر", Rows("SELECT tozihat FROM Tbl_cardex").Rows(0)(0))
        ' A double-click deletes the row from both the table and the grid.
        Answer(Sub() ClickCell(p.DataGridView1, 2, 0, True))
        Assert.Equal(0, Rows("SELECT id FROM Tbl_cardex").Rows.Count)
        Assert.Equal(0, p.DataGridView1.RowCount)

        ' With a later entry listed first, the receipt is still the saved payment's.
        Rows("INSERT INTO Tbl_cardex (vahed_id, sarfasl, hazine, variz, tarikh) VALUES (2, 'شارژ', 50, 0, '1499/01/01')")
        Answer(Sub() p.btn_sabt.PerformClick())
        ' The receipt shows 3, the id of the payment just saved, not 2, the row listed first.
        Assert.Equal("3", MyProject.Forms.rep_resid_pardakht.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub Pardakht_balance_is_payments_less_debts_coloured_by_its_sign()
        Dim m = OpenMain()
        Rows("INSERT INTO Tbl_cardex (vahed_id, sarfasl, hazine, variz, tarikh) VALUES (1, 'پرداخت', 0, 300000, '1403/01/01')")
        m.ToolStripMenuItem4.PerformClick()
        Dim p = MyProject.Forms.pardakht
        p.Button1.PerformClick()
        ClickCell(MyProject.Forms.vahed_search.DataGridView1, 1, 0)
        ' With only 300,000 paid, the balance is positive and takes the payments label's colour.
        Assert.Equal("300,000", p.lbl_s_vaziyat.Text)
        Assert.Equal(p.lbl_s_pardakht.ForeColor, p.lbl_s_vaziyat.ForeColor)
        p.CheckBox1.Checked = True
        ' Ticking CheckBox1 disables the normal save, and Button2 records a debt instead.
        Assert.False(p.btn_sabt.Enabled)
        p.txt_mablagh.Text = "500000"
        Answer(Sub() p.Button2.PerformClick())
        Dim r = Rows("SELECT vahed_id, sarfasl, hazine, variz, tbl_bank_name_id FROM Tbl_cardex WHERE id = 2")
        ' The debt is a hazine with no account.
        Assert.Equal({1L, "ثبت بصورت بدهکاری", 500000L, 0L, DBNull.Value}, r.Rows(0).ItemArray)
        Assert.Equal("500,000", p.lbl_s_hazine.Text)
        ' 300,000 − 500,000 = −200,000, shown with the debts colour.
        Assert.Equal("-200,000", p.lbl_s_vaziyat.Text)
        Assert.Equal(p.lbl_s_hazine.ForeColor, p.lbl_s_vaziyat.ForeColor)
        ' The first grid row takes the debts colour too.
        Assert.Equal(p.lbl_s_hazine.ForeColor, p.DataGridView1.Rows(0).DefaultCellStyle.ForeColor)
    End Sub

    <Fact>
    Public Sub Pardakht_grp_selects_units_and_records_each()
        Dim m = OpenMain()
        m.ToolStripMenuItem5.PerformClick()
        Dim g = MyProject.Forms.pardakht_grp
        ' This returns the column-1 values of the rows whose column-0 checkbox is set. CBool of an
        ' unset (Nothing) cell is False, so untouched rows count as unchecked.
        Dim picked = Function() String.Join(",", Enumerable.Range(0, g.DataGridView1.RowCount).Where(Function(i) CBool(g.DataGridView1(0, i).Value)).Select(Function(i) g.DataGridView1(1, i).Value))
        g.Button5.PerformClick()
        Assert.Equal("1,2,3", picked())
        g.Button6.PerformClick()
        Assert.Equal("", picked())
        g.Button1.PerformClick()
        ' Only unit 2 is left picked; it is the sole tenant in the seed.
        Assert.Equal("2", picked())
        g.TextBox1.Text = "A"
        g.Button3.PerformClick()
        ' Block "A" picks units 1 and 2.
        Assert.Equal("1,2", picked())
        g.Button2.PerformClick()
        ' Button2 flips every row, so 1,2 becomes 1,3. Label7 counts the picked units.
        Assert.Equal("1,3", picked())
        Assert.Equal("2", g.Label7.Text)
        g.txt_mablagh.Text = "200000"
        g.Button4.PerformClick()
        ClickCell(MyProject.Forms.bank_search.DataGridView1, 1, 1, True)
        g.txt_tozihat.Text = "x"
        Answer(Sub() g.btn_sabt.PerformClick())
        Dim r = Rows("SELECT vahed_id, sarfasl, hazine, variz, tbl_bank_name_id FROM Tbl_cardex ORDER BY id")
        Assert.Equal(2, r.Rows.Count)
        ' Each picked unit gets its own 'ثبت گروهی' row with variz 200000 on account 2. The second
        ' row is unit 3.
        Assert.Equal({1L, "ثبت گروهی", 0L, 200000L, 2L}, r.Rows(0).ItemArray)
        Assert.Equal(3L, r.Rows(1)(0))
    End Sub

    ' Headings by split: units and area with empty units at 50%, people, op1, op2, direct
    ' withdrawal, and units over the owners only.
    Private Shared Sub SeedHeadings()
        ' The pickers use these headings by row index 0 to 6, in the order inserted.
        Rows("INSERT INTO tbl_sarfasl (sarfasl, taghsim, vahed, khali, tozih) VALUES " &
             "('نظافت', 'تقسیم به تعداد واحد ها', 'همه واحد ها', 50, ''), ('آب', 'تقسیم به تعداد نفرات', 'همه واحد ها', 100, ''), " &
             "('نما', 'تقسیم به مساحت واحدمسکونی', 'همه واحد ها', 50, ''), ('آسانسور', 'تقسیم دلخواه1', 'همه واحد ها', 100, ''), " &
             "('پارکینگ', 'تقسیم دلخواه2', 'همه واحد ها', 100, ''), ('بیمه', 'برداشت مستقیم از حساب مجتمع', 'همه واحد ها', 100, ''), " &
             "('رنگ', 'تقسیم به تعداد واحد ها', 'واحد های تملکی', 100, '')")
    End Sub

    <Fact>
    Public Sub Hazine_ha_saves_an_expense_split_over_units_finds_and_deletes_it()
        Dim m = OpenMain()
        SeedHeadings()
        m.ToolStripMenuItem2.PerformClick()
        Dim h = MyProject.Forms.hazine_ha
        h.Button1.PerformClick()
        ' Row 6, 'رنگ', applies only to the owned units, so the grid lists units 1 and 3.
        ClickCell(MyProject.Forms.sarfasl_search.DataGridView1, 1, 6)
        Assert.Equal("رنگ", h.lbl_sarfasl.Text)
        Assert.Equal(2, h.DataGridView1.RowCount)
        h.txt_mablagh.Text = "1000001"   ' the odd rial goes to one unit
        h.btn_mohasebe.PerformClick()
        h.Button5.PerformClick()   ' select-all recalculates after a calculation
        h.txt_tozihat.Text = "رنگ راه پله"
        h.txt_sh_fish.Text = "-"
        h.ComboBox1.SelectedIndex = 1
        Answer(Sub() h.Button3.PerformClick())
        Dim tim = Rows("SELECT TIM FROM tbl_hazine").Rows(0)(0)
        ' TIM starts with today's date as yyyyMMdd in the invariant (Gregorian) calendar.
        Assert.StartsWith(Date.Now.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture), CStr(tim))
        Assert.Equal({"رنگ", 1000001L, "رنگ راه پله", "-"}, Rows("SELECT sarfasl, mablagh, tozihat, sh_fish FROM tbl_hazine").Rows(0).ItemArray)
        Dim r = Rows("SELECT vahed_id, hazine, TIM FROM Tbl_cardex WHERE sarfasl = 'رنگ' ORDER BY id")
        Assert.Equal(3, r.Rows.Count)
        ' The complex row comes first with the whole amount. Each row shares the expense's TIM.
        Assert.Equal({999999L, 1000001L, tim}, r.Rows(0).ItemArray)
        Assert.Equal({1L, 500000L, tim}, r.Rows(1).ItemArray)
        ' 1,000,001 / 2 gives 500,000 to unit 1 and 500,001 to unit 3.
        Assert.Equal({3L, 500001L, tim}, r.Rows(2).ItemArray)
        Assert.True(MyProject.Forms.check_sabt.Visible)
        ' check_sabt opens on the complex row, id 1.
        Assert.Equal("1", MyProject.Forms.check_sabt.lbl_sanad_id.Text)
        MyProject.Forms.check_sabt.Close()
        h.txt_s_sarfasl.Text = "نما"
        ' The heading search matches partial text: "نما" finds nothing and "رن" finds 'رنگ'.
        Assert.Equal(0, h.DataGridView2.RowCount)
        h.txt_s_sarfasl.Text = "رن"
        Assert.Equal(1, h.DataGridView2.RowCount)
        Answer(Sub() ClickCell(h.DataGridView2, 1, 0, True))
        ' Double-clicking the expense deletes it together with all its cardex rows.
        Assert.Equal(0, Rows("SELECT id FROM tbl_hazine UNION ALL SELECT id FROM Tbl_cardex").Rows.Count)
    End Sub

    <Fact>
    Public Sub Hazine_ha_splits_by_each_headings_rule_and_withdraws_directly()
        Dim m = OpenMain()
        SeedHeadings()
        m.ToolStripMenuItem2.PerformClick()
        Dim h = MyProject.Forms.hazine_ha
        Dim amount = "1000000"
        Dim shares = Function(heading As Integer)
                         h.Button1.PerformClick()
                         ClickCell(MyProject.Forms.sarfasl_search.DataGridView1, 1, heading)
                         h.txt_mablagh.Text = amount
                         h.btn_mohasebe.PerformClick()
                         ' Column 13 of the split grid holds each unit's share.
                         Return String.Join(" ", Enumerable.Range(0, h.DataGridView1.RowCount).Select(Function(i) h.DataGridView1(13, i).Value))
                     End Function
        ' By units with the empty unit at 50%, the weights are 1, 1 and 0.5. 1,000,000 / 2.5 =
        ' 400,000 a unit, and 200,000 for the empty one.
        Assert.Equal("400000 400000 200000", shares(0))
        ' By people 2:3:0, the shares are 400,000, 600,000 and 0.
        Assert.Equal("400000 600000 0", shares(1))
        ' Units 1 and 2 share 800,000 in their area ratio 100:50, and the empty unit 3 gets
        ' 200,000.
        Assert.Equal("533333 266667 200000", shares(2))
        ' op1 weights 1:0:1 give 500,000, 0 and 500,000.
        Assert.Equal("500000 0 500000", shares(3))
        ' op2 weights 0:1:3 give 0, 250,000 and 750,000.
        Assert.Equal("0 250000 750000", shares(4))
        shares(5)
        ' A direct withdrawal hides the split grid, and saving writes a single complex row.
        Assert.False(h.DataGridView1.Visible)
        h.txt_tozihat.Text = "بیمه سالانه"
        h.txt_sh_fish.Text = "55"
        Answer(Sub() h.Button3.PerformClick())
        Dim r = Rows("SELECT vahed_id, sarfasl, hazine, sh_fish FROM Tbl_cardex")
        Assert.Equal(1, r.Rows.Count)
        Assert.Equal({999999L, "بیمه", 1000000L, "55"}, r.Rows(0).ItemArray)
        amount = "3000000000"   ' above Integer's range
        ' 3,000,000,000 exceeds Integer.MaxValue (2,147,483,647). Split 2:3 by people, it still
        ' gives 1,200,000,000 and 1,800,000,000.
        Assert.Equal("1200000000 1800000000 0", shares(1))
    End Sub

    <Fact>
    Public Sub Daramadha_records_an_income_under_a_heading_kept_in_daramad_sarfasl()
        Dim m = OpenMain()
        m.ToolStripMenuItem3.PerformClick()
        Dim d = MyProject.Forms.daramadha
        d.Button5.PerformClick()
        Dim s = MyProject.Forms.daramad_sarfasl
        For Each t In {"پارکینگ", " اجاره سالن "}
            s.TextBox1.Text = t
            Answer(Sub() s.btn_save.PerformClick())
        Next
        ' The heading typed with surrounding spaces is stored trimmed.
        Assert.Equal("اجاره سالن,پارکینگ", String.Join(",", Rows("SELECT sarfasl FROM tbl_sarfasl_daramad ORDER BY sarfasl").Rows.Cast(Of DataRow)().Select(Function(x) x(0))))
        ' Grid row 1 is 'پارکینگ', which is renamed, and row 0 is then deleted, leaving only the
        ' new name.
        ClickCell(s.DataGridView1, 1, 1)
        s.TextBox1.Text = "پارکینگ مهمان"
        Answer(Sub() s.btn_edit.PerformClick())
        ClickCell(s.DataGridView1, 1, 0)
        Answer(Sub() s.btn_del.PerformClick())
        Assert.Equal("پارکینگ مهمان", String.Join(",", Rows("SELECT sarfasl FROM tbl_sarfasl_daramad").Rows.Cast(Of DataRow)().Select(Function(x) x(0))))
        s.Close()
        d.Button1.PerformClick()
        ' daramad_sarfasl then serves as the picker, and row 0 is the one remaining heading.
        ClickCell(MyProject.Forms.daramad_sarfasl.DataGridView1, 1, 0)
        Assert.Equal("پارکینگ مهمان", d.lbl_sarfasl.Text)
        d.txt_mablagh.Text = "150000"
        d.txt_tozihat.Text = "آذر"
        Answer(Sub() d.btn_sabt.PerformClick())
        ' The income is a complex variz on account 1.
        Assert.Equal({999999L, "پارکینگ مهمان", 0L, 150000L, "آذر", 1L}, Rows("SELECT vahed_id, sarfasl, hazine, variz, tozihat, tbl_bank_name_id FROM Tbl_cardex").Rows(0).ItemArray)
        Assert.Equal(1, d.DataGridView1.RowCount)
        Assert.Equal("150,000", d.lbl_s_hazine.Text)
    End Sub

    <Fact>
    Public Sub Daramad_sarfasl_refuses_an_empty_heading()
        OpenMain().ToolStripMenuItem3.PerformClick()
        MyProject.Forms.daramadha.Button5.PerformClick()
        Answer(Sub() MyProject.Forms.daramad_sarfasl.btn_save.PerformClick())
        ' Saving an empty heading gives one warning and stores nothing.
        Assert.Equal({"لطفا اطلاعات  را بصورت کامل وارد نمایید | " & mojtame.msg_str.title_msg_buzz}, Messages)
        Assert.Equal(0, Rows("SELECT id FROM tbl_sarfasl_daramad").Rows.Count)
    End Sub
End Class
