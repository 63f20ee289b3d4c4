Imports System.IO
Imports System.Reflection
Imports mojtame.My

''' <summary>
''' main's own jobs (backup, restore, the auto-backup folder) and the plain slips that gave wrong
''' results in the forms main opens.
''' </summary>
Public Class MainTests
    ''' <summary>
    ''' Runs an action; each file or folder dialog it opens is given the path and accepted (Mono
    ''' shows them as a modal form that holds its dialog), and each message box is answered.
    ''' </summary>
    Private Sub Choose(action As Action, path As String)
        ' The timer polls every 50 ms while the action's modal dialog blocks this thread. Its Tick
        ' handler runs on the message loop that the modal dialog pumps, so it can fill in and
        ' accept the very dialog the action is waiting on.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' Forms are matched by the type name "DialogForm" because that
                                   ' type is not referenced here. ToList takes a snapshot, since
                                   ' accepting a form closes it and changes OpenForms while the
                                   ' loop runs.
                                   For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "DialogForm").ToList()
                                       ' Reflection takes the first non-public instance field
                                       ' whose type derives from CommonDialog as the dialog the
                                       ' form wraps. First throws when no such field exists, and
                                       ' that fails the test.
                                       Dim dlg = f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).First(Function(x) GetType(CommonDialog).IsAssignableFrom(x.FieldType)).GetValue(f)
                                       ' Folder dialogs take SelectedPath. Any other dialog is
                                       ' cast to FileDialog and given FileName, so a CommonDialog
                                       ' of another kind would throw InvalidCastException.
                                       If TypeOf dlg Is FolderBrowserDialog Then CType(dlg, FolderBrowserDialog).SelectedPath = path Else CType(dlg, FileDialog).FileName = path
                                       ' Setting DialogResult on a modal form closes it, and the
                                       ' waiting ShowDialog returns OK.
                                       f.DialogResult = DialogResult.OK
                                   Next
                               End Sub
        ' The timer is started before Answer so it is already polling when the dialog blocks. It
        ' is disposed afterwards so it cannot fire during later tests.
        timer.Start()
        Answer(action)
        timer.Dispose()
    End Sub

    <Fact>
    Public Sub Backup_copies_data_mdb_restore_brings_it_back_and_the_auto_backup_folder_is_kept()
        ' Backup and restore copy data.mdb of the program's folder: the test's database goes there.
        Dim dir = MyProject.Application.Info.DirectoryPath
        ' The fresh database overwrites any data.mdb a previous test left beside the program; True
        ' permits the overwrite.
        File.Copy(FreshDb(), Path.Combine(dir, "data.mdb"), True)
        ' Connection strings that use |DataDirectory| then resolve to the program folder, so the
        ' forms open the copy made just above.
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        Dim main = MyProject.Forms.main
        main.Show()
        ' The GUID in "N" format (32 hex digits, no hyphens) keeps each backup name unique across
        ' runs.
        Dim backup = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".mdb")
        ' The click opens a file dialog that Choose fills with the backup path. The file existing
        ' afterwards is the only check that the backup ran.
        Choose(Sub() main.ToolStripMenuItem20.PerformClick(), backup)
        Assert.True(File.Exists(backup))

        ' The complex's name is changed in the database and load_data re-reads it. The label
        ' showing the new name proves that the later restore undoes a real change.
        Rows("UPDATE tbl_sakhteman SET nam = 'مجتمع دیگر'")
        main.load_data()
        Assert.Equal("مجتمع دیگر", main.lbl_name_mojtame.Text)
        Choose(Sub() main.ToolStripMenuItem21.PerformClick(), backup)
        ' No load_data call follows the restore, so the restore itself must reload the label for
        ' the seeded name to appear.
        Assert.Equal("مجتمع نمونه", main.lbl_name_mojtame.Text)
        ' Each message is recorded as text, " | ", then the title. The restore's message has an
        ' empty title.
        Assert.Equal({"فایل پشتیبان با موفقیت ایجاد شد | " & mojtame.msg_str.title_msg_info, "عملیات با موفقیت انجام شد | "}, Messages)

        ' The chosen folder is kept, and main's closing copies data.mdb into it.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        ' The folder dialog's choice must be stored in the masir setting.
        Choose(Sub() main.ToolStripMenuItem22.PerformClick(), folder)
        Assert.Equal(folder, MySettings.Default.masir)
        ' Closing main triggers the copy into the kept folder.
        main.Close()
        ' The setting is cleared and saved before the final assert, so a failing check cannot
        ' leave an auto-backup folder configured for later runs.
        MySettings.Default.masir = ""
        MySettings.Default.Save()
        ' The copy is named after the date label with its slashes removed; for example,
        ' "1402/01/05" becomes "14020105.mdb".
        Assert.True(File.Exists(Path.Combine(folder, Replace(main.lbl_date.Text, "/", "") & ".mdb")))
    End Sub

    <Fact>
    Public Sub Pardakht_grp_keeps_the_amount_typed_last_and_zeroes_the_other()
        ' Only the fresh database matters here; the returned path is not used.
        FreshDb()
        Dim g = MyProject.Forms.pardakht_grp
        g.Show()
        g.txt_mablagh.Text = "500"
        g.TextBox2.Text = "1000"
        ' The amount typed last is kept and the other box is set to "0". TextBox2 shows its value
        ' through FormatNumber(1000, 0), so the expected text follows the current culture's digit
        ' grouping.
        Assert.Equal({FormatNumber(1000, 0), "0"}, {g.TextBox2.Text, g.txt_mablagh.Text})
        g.txt_mablagh.Text = "700"
        ' txt_mablagh keeps "700" exactly as typed, with no grouping applied, while TextBox2 is
        ' zeroed.
        Assert.Equal({"700", "0"}, {g.txt_mablagh.Text, g.TextBox2.Text})
    End Sub

    <Fact>
    Public Sub Bank_transfer_keeps_its_to_account_caption()
        FreshDb()
        Dim f = MyProject.Forms.bank_transfer
        f.Show()
        f.CheckBox1.Checked = True
        ' After CheckBox1 is ticked, Label3 must still read "به حساب:".
        Assert.Equal("به حساب:", f.Label3.Text)
    End Sub

    <Fact>
    Public Sub Variz_bardasht_shows_a_refused_withdrawals_account_on_mande_bank()
        FreshDb()
        ' The added account is the second one, so picking grid row 1 later selects account id 2.
        Rows("INSERT INTO tbl_bank_name (bank_name, bank_hesab_no) VALUES ('ملت', '123')")
        MyProject.Forms.main.Show()
        Dim f = MyProject.Forms.variz_bardasht
        f.Show()
        f.Button4.PerformClick()
        ' Column 1 of row 1 is double-clicked (the last argument True) to pick the added account.
        ClickCell(MyProject.Forms.bank_search.DataGridView1, 1, 1, True)
        ' Index 1 is the choice under which a too-large amount is refused in Money2Tests. Here 100
        ' is withdrawn from an account with no rows.
        f.ComboBox1.SelectedIndex = 1
        f.txt_mablagh.Text = "100"
        Answer(Sub() f.btn_sabt.PerformClick())
        Dim mande = MyProject.Forms.mande_bank
        Assert.True(mande.Visible)
        ' lbl_bank_id is looked up through Controls by name, which searches only the form's direct
        ' children.
        Assert.Equal({"2", "ملت"}, {mande.Controls("lbl_bank_id").Text, mande.lbl_bank_name.Text})
    End Sub

    <Fact>
    Public Sub Debtors_item_sets_back_the_title_and_checkbox_the_creditors_item_set()
        FreshDb()
        Dim main = MyProject.Forms.main
        main.Show()
        ' Item 8 is clicked first so that item 7 has to reset the title, the checkbox caption and
        ' Label2 to "0".
        main.ToolStripMenuItem8.PerformClick()
        main.ToolStripMenuItem7.PerformClick()
        Dim r = MyProject.Forms.rep_movaghat
        Assert.Equal({"لیست بدهکاران", "فقط بدهکاری از تاریخ:", "0"}, {r.Text, r.CheckBox1.Text, r.Label2.Text})
    End Sub

    <Fact>
    Public Sub Eslah_kol_keeps_its_columns_after_a_search_so_check_sabt_gets_the_picked_entry()
        FreshDb()
        ' As the first cardex row, this entry gets id 1, which the check below expects.
        Rows("INSERT INTO Tbl_cardex (vahed_id, sarfasl, hazine, variz, tarikh, tozihat) VALUES (999999, 'آب', 900, 0, '1400/01/01', 'قبض')")
        MyProject.Forms.main.Show()
        Dim chk = MyProject.Forms.check_sabt
        chk.Show()
        chk.Button1.PerformClick()
        Dim f = MyProject.Forms.eslah_kol
        f.TextBox1.Text = "1"
        ' Column 0's header and column 8's header must survive the grid being refilled by the
        ' search typed into TextBox1.
        Assert.Equal({"شناسه", "انتخاب"}, {f.DataGridView1.Columns(0).HeaderText, f.DataGridView1.Columns(8).HeaderText})
        ' Picking the row hands check_sabt the entry's id and its heading joined to its note with
        ' "-".
        ClickCell(f.DataGridView1, 2, 0)
        Assert.Equal({"1", "آب-قبض"}, {chk.lbl_sanad_id.Text, chk.lbl_sanad_moshakhasat.Text})
    End Sub

    <Fact>
    Public Sub Help_item_hands_learning_pdf_beside_the_program_to_the_opener_and_main_stays()
        Dim main = ShowMain()
        ' The expected path is learning.pdf in the program's folder, compared with what Opened
        ' reports for the help item's click.
        Assert.Equal(Path.Combine(MyProject.Application.Info.DirectoryPath, "learning.pdf"), Opened(Sub() main.ToolStripMenuItem25.PerformClick()))
        ' Main must stay shown after the help item runs.
        Assert.True(main.Visible)
    End Sub
End Class
