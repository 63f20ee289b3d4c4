Imports mojtame.My

''' <summary>
''' The complex's own money: deposits and withdrawals, transfers between residents and between
''' bank accounts, the bank balance, cheques and the general correction, each opened from main.
''' </summary>
Public Class Money2Tests
    ''' <summary>A fresh data.mdb with two units and a second bank account; main shown.</summary>
    Private Function Main() As mojtame.main
        ' The seed adds units 1 and 2 and the account 'ملت', which becomes account id 2. The
        ' assertions on tbl_bank_name_id 1 show that account 1 comes with the fresh database.
        Return ShowMain("INSERT INTO tbl_vahed_ha (nam, tabaghe, vahed_no, tozihat, noe_tamlik, block) VALUES ('علی', 1, 1, '-', 'مالک', 'A'), ('رضا', 2, 2, '-', 'مالک', 'A');" &
                        "INSERT INTO tbl_bank_name (bank_name, bank_hesab_no) VALUES ('ملت', '123')")
    End Function

    ''' <summary>The user's click (or double-click) on a row of a grid.</summary>
    Private Sub ClickRow(grid As DataGridView, row As Integer, Optional twice As Boolean = False)
        ' The click goes to the first visible cell of the row, whatever leading columns the grid
        ' hides.
        ClickCell(grid, grid.Rows(row).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible).ColumnIndex, row, twice)
    End Sub

    Private Function Count(grid As DataGridView) As Integer
        ' The placeholder row of an editable grid is excluded, so an empty grid counts 0.
        Return grid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow)
    End Function

    <Fact>
    Public Sub Variz_bardasht_deposits_to_the_complex_and_posts_it_to_a_resident()
        ' In this test a deposit posted to a resident becomes two rows. The complex row (999999)
        ' gets variz 500000 and unit 2's row gets hazine 500000, both on account 1.
        Main().واریزوبرداشتازحسابمجتمعToolStripMenuItem.PerformClick()
        Dim f = MyProject.Forms.variz_bardasht
        f.ComboBox1.SelectedIndex = 0
        f.txt_mablagh.Text = "500000"
        f.txt_tozihat.Text = "اجاره"
        f.CheckBox1.Checked = True
        f.Button2.PerformClick()
        ' Row 1 of vahed_search is unit 2, matching vahed_id 2 in the second row.
        ClickRow(MyProject.Forms.vahed_search.DataGridView1, 1)
        Answer(Sub() f.btn_sabt.PerformClick())
        Dim t = Rows("SELECT vahed_id, hazine, variz, tbl_bank_name_id FROM Tbl_cardex ORDER BY id")
        Assert.Equal({999999L, 0L, 500000L, 1L}, t.Rows(0).ItemArray)
        Assert.Equal({2L, 500000L, 0L, 1L}, t.Rows(1).ItemArray)
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal("500,000", f.lbl_s_hazine.Text)
        ' The posting must raise no error message of any kind.
        Assert.Empty(Messages.Where(Function(m) m.Contains(mojtame.msg_str.error_msg)))
    End Sub

    <Fact>
    Public Sub Variz_bardasht_refuses_a_withdrawal_above_the_chosen_accounts_balance()
        Main().واریزوبرداشتازحسابمجتمعToolStripMenuItem.PerformClick()
        ' Account 1 starts at 1,000,000 and account 2 at 500,000. Picking row 1 selects account 2,
        ' so a withdrawal of 600,000 exceeds its 500,000.
        Rows("INSERT INTO Tbl_cardex (vahed_id, sarfasl, hazine, variz, tarikh, tbl_bank_name_id) VALUES (999999, 'واریز', 0, 1000000, '1400/01/01', 1), (999999, 'واریز', 0, 500000, '1400/01/01', 2)")
        Dim f = MyProject.Forms.variz_bardasht
        f.Button4.PerformClick()
        ClickRow(MyProject.Forms.bank_search.DataGridView1, 1, True)
        f.ComboBox1.SelectedIndex = 1
        f.txt_mablagh.Text = "600000"
        Answer(Sub() f.btn_sabt.PerformClick())
        Assert.Contains(Messages, Function(m) m.Contains("مبلغ درخواستی شما از حساب ملت بیشتر می باشد"))
        ' The refused withdrawal must add nothing, so only the two seeded rows remain.
        Assert.Equal(2, Rows("SELECT * FROM Tbl_cardex").Rows.Count)

        f.txt_mablagh.Text = "200000"
        Answer(Sub() f.btn_sabt.PerformClick())
        ' 200,000 fits within the balance and is saved as id 3, a hazine on account 2.
        Assert.Equal({999999L, 200000L, 0L, 2L}, Rows("SELECT vahed_id, hazine, variz, tbl_bank_name_id FROM Tbl_cardex WHERE id = 3").Rows(0).ItemArray)
        ' The total nets every listed complex row: 1,000,000 + 500,000 − 200,000 = 1,300,000.
        Assert.Equal("1,300,000", f.lbl_s_hazine.Text)

        ' A double-click deletes the row (the newest is listed first).
        Answer(Sub() ClickRow(f.DataGridView1, 0, True))
        ' Deleting the new row brings the count back to 2 and the total back to 1,500,000.
        Assert.Equal(2, Rows("SELECT * FROM Tbl_cardex").Rows.Count)
        Assert.Equal("1,500,000", f.lbl_s_hazine.Text)

        ' Posted to a unit, a withdrawal within the balance (500,000) is saved on both sides.
        f.CheckBox1.Checked = True
        f.Button2.PerformClick()
        ' Row 0 is unit 1. The withdrawal of 300,000 within the balance adds a complex row and a
        ' unit row, so the count goes from 2 to 4.
        ClickRow(MyProject.Forms.vahed_search.DataGridView1, 0)
        f.txt_mablagh.Text = "300000"
        Answer(Sub() f.btn_sabt.PerformClick())
        Assert.Equal(4, Rows("SELECT * FROM Tbl_cardex").Rows.Count)
    End Sub

    <Fact>
    Public Sub Aza_transfer_moves_an_amount_from_one_resident_to_another()
        Main().ToolStripButton5.PerformClick()
        Dim f = MyProject.Forms.aza_transfer
        f.Button1.PerformClick()
        ClickRow(MyProject.Forms.vahed_search.DataGridView1, 0)
        f.Button2.PerformClick()
        ClickRow(MyProject.Forms.vahed_search.DataGridView1, 1)
        ' The amount is typed with grouping commas, and the saved values show they are parsed as
        ' 1,250,000.
        f.txt_mablagh.Text = "1,250,000"
        Answer(Sub() f.Button3.PerformClick())
        Dim t = Rows("SELECT vahed_id, hazine, variz, tbl_bank_name_id FROM Tbl_cardex ORDER BY id")
        ' Unit 1's charge has no account (DBNull), while the complex row and unit 2's credit both
        ' use account 1.
        Assert.Equal({1L, 1250000L, 0L, DBNull.Value}, t.Rows(0).ItemArray)
        Assert.Equal({999999L, 1250000L, 0L, 1L}, t.Rows(1).ItemArray)
        Assert.Equal({2L, 0L, 1250000L, 1L}, t.Rows(2).ItemArray)
        ' Exactly one message, the save confirmation, must appear.
        Assert.Equal({mojtame.msg_str.save_msg & " | " & mojtame.msg_str.title_msg_info}, Messages)
    End Sub

    <Fact>
    Public Sub Bank_transfer_moves_an_amount_between_accounts_and_refuses_more_than_the_balance()
        Dim m = Main()
        ' Account 1 holds 1,000,000 before the transfer.
        Rows("INSERT INTO Tbl_cardex (vahed_id, sarfasl, hazine, variz, tarikh, tbl_bank_name_id) VALUES (999999, 'واریز', 0, 1000000, '1400/01/01', 1)")
        m.ToolStripButton6.PerformClick()
        Dim f = MyProject.Forms.bank_transfer
        f.Button1.PerformClick()
        ' Row 0 is chosen as the source (account 1) and row 1 as the destination (account 2).
        ClickRow(MyProject.Forms.bank_search.DataGridView1, 0, True)
        f.Button2.PerformClick()
        ClickRow(MyProject.Forms.bank_search.DataGridView1, 1, True)
        f.CheckBox1.Checked = True
        ' lbl_mande shows the source account's balance.
        Assert.Equal("1,000,000", f.lbl_mande.Text)

        ' One rial over the balance is refused with a warning and no row is written.
        f.txt_mablagh.Text = "1000001"
        Answer(Sub() f.Button3.PerformClick())
        Assert.Equal({"مبلغ درخواستی از موجودی حساب بیشتر می باشد | " & mojtame.msg_str.title_msg_buzz}, Messages)
        Assert.Equal(1, Rows("SELECT * FROM Tbl_cardex").Rows.Count)
        ' An empty amount is refused with the "incomplete" warning. The message text contains two
        ' spaces, which must be matched as they are.
        f.txt_mablagh.Text = ""
        Answer(Sub() f.Button3.PerformClick())
        Assert.Contains("لطفا اطلاعات  را بصورت کامل وارد نمایید | " & mojtame.msg_str.title_msg_buzz, Messages)
        Assert.Equal(1, Rows("SELECT * FROM Tbl_cardex").Rows.Count)

        f.txt_mablagh.Text = "400000"
        Answer(Sub() f.Button3.PerformClick())
        ' A valid transfer writes two complex rows: a withdrawal from account 1 and a deposit to
        ' account 2.
        Dim t = Rows("SELECT vahed_id, hazine, variz, tbl_bank_name_id FROM Tbl_cardex WHERE id > 1 ORDER BY id")
        Assert.Equal({999999L, 400000L, 0L, 1L}, t.Rows(0).ItemArray)
        Assert.Equal({999999L, 0L, 400000L, 2L}, t.Rows(1).ItemArray)
        ' The source balance drops to 1,000,000 − 400,000 = 600,000.
        Assert.Equal("600,000", f.lbl_mande.Text)
    End Sub

    <Fact>
    Public Sub Mande_bank_shows_an_accounts_balance_and_prints_its_rows()
        Dim m = Main()
        ' Account 2's rows sum to 900 − 300 + 50 = 650. The 7000 on account 1 is excluded, and
        ' Label3 counts account 2's three rows.
        Rows("INSERT INTO Tbl_cardex (vahed_id, sarfasl, hazine, variz, tarikh, tbl_bank_name_id) VALUES (999999, 'واریز', 0, 900, '1400/01/01', 2), (999999, 'برداشت', 300, 0, '1400/02/01', 2), (1, 'پرداخت', 0, 50, '1400/03/01', 2), (999999, 'واریز', 0, 7000, '1400/01/01', 1)")
        m.ماندهحسابهایبانکیToolStripMenuItem.PerformClick()
        Dim f = MyProject.Forms.mande_bank
        f.btn_bank.PerformClick()
        ClickRow(MyProject.Forms.bank_search.DataGridView1, 1, True)
        Assert.Equal({"ملت", "123", "650", "3"}, {f.lbl_bank_name.Text, f.lbl_sh_hesab.Text, f.lbl_mande_bank.Text, f.Label3.Text})
        ' From a later date the grid lists fewer rows; the balance still counts every earlier row.
        f.MaskedTextBox1.Text = "1400/02/01"
        f.btn_sabt.PerformClick()
        Assert.Equal({"650", "2"}, {f.lbl_mande_bank.Text, f.Label3.Text})

        ' Print_DataGridView opens a modal print preview (without a printer, after Mono's message).
        Dim preview As PrintPreviewDialog = Nothing
        ' The tick records the first PrintPreviewDialog it sees. While any message box is open it
        ' returns early, leaving the box to Answer. Otherwise it closes every modal form so that
        ' printing returns.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim open = Application.OpenForms.Cast(Of Form).ToList()
                                   If preview Is Nothing Then preview = open.OfType(Of PrintPreviewDialog).FirstOrDefault()
                                   If open.Any(Function(x) x.GetType().Name = "MessageBoxForm") Then Return
                                   For Each x In open.Where(Function(d) d.Modal)
                                       x.Close()
                                   Next
                               End Sub
        timer.Start()
        Answer(Sub() f.Button1.PerformClick())
        timer.Dispose()
        Assert.NotNull(preview)
        ' PrintOptions.txt holds the caption built from the account name and balance.
        Assert.Equal("مانده ملت:650", mojtame.PrintOptions.txt)
    End Sub

    <Fact>
    Public Sub Check_sabt_adds_edits_and_deletes_a_cheque_that_rep_list_chek_lists_and_searches()
        Dim m = Main()
        Rows("INSERT INTO Tbl_cardex (vahed_id, sarfasl, hazine, variz, tarikh, tozihat) VALUES (999999, 'آب', 900, 0, '1400/01/01', 'قبض')")
        m.ToolStripButton7.PerformClick()
        Dim f = MyProject.Forms.check_sabt
        f.Button1.PerformClick()
        ClickRow(MyProject.Forms.eslah_kol.DataGridView1, 0)
        ' The picked entry gives id 1 and its heading joined to its note.
        Assert.Equal({"1", "آب-قبض"}, {f.lbl_sanad_id.Text, f.lbl_sanad_moshakhasat.Text})
        f.txt_date.Text = "1400/02/01"
        f.txt_bank.Text = "ملت"
        f.txt_mablagh.Text = "900000"
        f.txt_sader.Text = "مدیر"
        f.txt_daryaft.Text = "اداره آب"
        f.txt_tozih.Text = "-"
        Answer(Sub() f.btn_save.PerformClick())
        ' Each stored value is converted with CStr so the comparison holds whatever types the
        ' columns have.
        Assert.Equal({"1", "1400/02/01", "ملت", "900000", "مدیر", "اداره آب", "-"}, Rows("SELECT tbl_cardex_id, tarikh, bank, mablagh, sader, daryaft, tozih FROM tbl_chk").Rows(0).ItemArray.Select(Function(v) CStr(v)))
        Assert.Equal("900000", f.lbl_sum.Text)

        ' Selecting the saved cheque row loads it for editing, and the edit must store the new
        ' amount.
        ClickRow(f.DataGridView1, 0)
        f.txt_mablagh.Text = "950000"
        Answer(Sub() f.btn_edit.PerformClick())
        Assert.Equal(950000L, Rows("SELECT mablagh FROM tbl_chk").Rows(0)(0))

        m.ToolStripButton8.PerformClick()
        Dim list = MyProject.Forms.rep_list_chek
        Assert.Equal(1, Count(list.DataGridView1))
        ' The bank filter matches partial text: "ملی" matches nothing, while "مل" finds "ملت".
        ' Column 4 holds the amount.
        list.txt_bank.Text = "ملی"
        Assert.Equal(0, Count(list.DataGridView1))
        list.txt_bank.Text = "مل"
        Assert.Equal(950000L, CLng(list.DataGridView1.Item(4, 0).Value))
        ' A double-click opens the cheque's document in check_sabt.
        f.lbl_sanad_id.Text = ""
        ClickRow(list.DataGridView1, 0, True)
        Assert.Equal({"1", "1"}, {f.lbl_sanad_id.Text, CStr(Count(f.DataGridView1))})

        ClickRow(f.DataGridView1, 0)
        ' Deletion asks for confirmation, and the answer Yes is what lets it go through.
        Answer(Sub() f.btn_del.PerformClick(), DialogResult.Yes)
        Assert.Equal(0, Rows("SELECT * FROM tbl_chk").Rows.Count)
        Assert.Empty(Messages.Where(Function(x) x.Contains(mojtame.msg_str.error_msg)))
    End Sub

    <Fact>
    Public Sub Eslah_kol_finds_by_id_edits_and_deletes_reaching_tbl_hazine_through_TIM_and_group_deletes()
        Dim m = Main()
        ' Both expenses carry the TIM values T1 and T2 that link them to their cardex rows. Cardex
        ' row 3 has no TIM and no linked expense.
        Rows("INSERT INTO tbl_hazine (sarfasl, tarikh, mablagh, tozihat, sh_fish, TIM) VALUES ('آب', '1400/01/01', 900, 'قبض', '-', 'T1'), ('برق', '1400/01/05', 400, 'قبض', '-', 'T2')")
        Rows("INSERT INTO Tbl_cardex (vahed_id, sarfasl, hazine, variz, tarikh, tozihat, tbl_bank_name_id, TIM) VALUES (999999, 'آب', 900, 0, '1400/01/01', 'قبض', 1, 'T1'), (999999, 'برق', 400, 0, '1400/01/05', 'قبض', 1, 'T2'), (1, 'شارژ', 0, 50, '1400/01/02', '-', 1, NULL)")
        m.ToolStripButton4.PerformClick()
        Dim f = MyProject.Forms.eslah_kol
        ' Before any search, all three cardex rows are listed.
        Assert.Equal(3, Count(f.DataGridView1))
        f.TextBox1.Text = "1"
        Assert.Equal(1, Count(f.DataGridView1))
        ClickRow(f.DataGridView1, 0)
        Assert.Equal({"1400/01/01", "900", "0", "آب", "قبض"}, {f.TextBox2.Text, f.TextBox3.Text, f.TextBox4.Text, f.TextBox5.Text, f.TextBox6.Text})
        ' Raising the amount from 900 to 1000 must reach the tbl_hazine row with TIM T1. The note
        ' gains the prefix "اصلاح شده " in both tables, and T2 is left untouched.
        f.TextBox3.Text = "1000"
        Answer(Sub() f.Button1.PerformClick())
        Assert.Equal({1000L, "اصلاح شده قبض"}, Rows("SELECT hazine, tozihat FROM Tbl_cardex WHERE id = 1").Rows(0).ItemArray)
        Assert.Equal({1000L, "اصلاح شده قبض"}, Rows("SELECT mablagh, tozihat FROM tbl_hazine WHERE TIM = 'T1'").Rows(0).ItemArray)
        Assert.Equal(400L, Rows("SELECT mablagh FROM tbl_hazine WHERE TIM = 'T2'").Rows(0)(0))

        f.TextBox1.Text = "1"
        ClickRow(f.DataGridView1, 0)
        ' Deleting id 1 also deletes the T1 expense.
        Answer(Sub() f.Button2.PerformClick(), DialogResult.Yes)
        Assert.Equal({2L, 3L}, Rows("SELECT id FROM Tbl_cardex ORDER BY id").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        Assert.Equal({"T2"}, Rows("SELECT TIM FROM tbl_hazine").Rows.Cast(Of DataRow).Select(Function(r) r(0)))

        ' Group delete: every checked row, and its expense by heading and TIM; another expense
        ' of the same heading, date and note stays.
        Rows("INSERT INTO tbl_hazine (sarfasl, tarikh, mablagh, tozihat, sh_fish, TIM) VALUES ('برق', '1400/01/05', 400, 'قبض', '-', 'T9')")
        For Each r As DataGridViewRow In f.DataGridView1.Rows
            ' The checkbox column is named "chk"; every listed row is ticked.
            r.Cells("chk").Value = True
        Next
        Answer(Sub() f.Button3.PerformClick(), DialogResult.Yes)
        Assert.Equal(0, Rows("SELECT * FROM Tbl_cardex").Rows.Count)
        ' The group delete removes T2 but keeps T9.
        Assert.Equal({"T9"}, Rows("SELECT TIM FROM tbl_hazine").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        Assert.Equal(0, Count(f.DataGridView1))
        Assert.Empty(Messages.Where(Function(x) x.Contains(mojtame.msg_str.error_msg)))
    End Sub
End Class
