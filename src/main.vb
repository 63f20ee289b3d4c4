' Main window of a building-complex accounting program. On load it shows today's Persian-calendar
' date, a background image, the complex name and the complex's running balance. Its menu items,
' toolbar buttons and picture boxes open other forms through their default instances. Each
' database routine calls connect to rebuild the shared con field from connectiondb.con_str, then
' opens it, runs one command and closes it again. The date label supplies the backup file names
' and the date saved to My.Settings before report forms open, so main_Load must fill it before
' those handlers run.
Imports System.Data.OleDb
Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by every query method. connect replaces it with a new, unopened connection on each
    ''' call, so each method must call connect before it assigns cmd.Connection.
    ''' </summary>
    Dim con As OleDb.OleDbConnection
    Friend WithEvents lbl_date As System.Windows.Forms.Label
    Friend WithEvents lbl_name_mojtame As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

    Private Sub connect()
        ' Builds a new connection object on every call instead of reusing the old one, so a method
        ' always starts from a closed connection.
        con = New OleDbConnection(connectiondb.con_str)
    End Sub

    Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ' Reads every column of the building table, though only nam from the first row is used
            ' below.
            cmd.CommandText = "SELECT * From tbl_sakhteman"
            cmd.Connection = con
            da.SelectCommand = cmd
            con.Open()
            ' Names the filled table tbl_sakhteman. Because the DataSet is new, that table is also
            ' Tables(0), which the next lines index.
            da.Fill(ds, "tbl_sakhteman")
            ' Closed right after the fill, because the DataSet keeps its rows without a live
            ' connection.
            con.Close()
            ' Takes nam from the first row only. If tbl_sakhteman has no rows, Rows(0) throws, the
            ' catch shows the error text, and the label keeps whatever text it had before.
            lbl_name_mojtame.Text = ds.Tables(0).Rows(0)("nam").ToString
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
        End Try
    End Sub

    ''' <summary>
    ''' The complex's balance as variz_bardasht totals it: the residents' payments and the rows of
    ''' the complex's own account (vahed_id 999999), deposits minus withdrawals.
    ''' </summary>
    Sub mohasebe_mande()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter
            connect()
            ' Resident rows count only when hazine is 0, so each adds its variz. Rows of account
            ' 999999 add variz minus hazine when both are non-negative. Example: a resident row
            ' with variz 500 and hazine 0 adds 500, a resident row with hazine 200 is skipped, and
            ' a 999999 row with variz 0 and hazine 300 subtracts 300, for a total of 200. A 999999
            ' row also meets the first test, but OR counts a row only once.
            cmd.CommandText = "SELECT Sum(Tbl_cardex.variz - Tbl_cardex.hazine) FROM Tbl_cardex WHERE (((Tbl_cardex.vahed_id)>0) AND ((Tbl_cardex.hazine)=0)) OR (((Tbl_cardex.vahed_id)=999999) AND ((Tbl_cardex.hazine)>=0) AND ((Tbl_cardex.variz)>=0))"
            cmd.Connection = con
            da.SelectCommand = cmd
            con.Open()
            da.Fill(ds, "Tbl_cardex")
            con.Close()
            ' When no row matches, Sum returns Null. Val gives 0 for text with no leading number,
            ' so the label then shows 0. FormatNumber with 0 decimals rounds and groups digits by
            ' culture, so 1234567.6 shows as 1,234,568 with a comma grouping.
            Label2.Text = FormatNumber(Val(ds.Tables(0).Rows(0)(0).ToString), 0)
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
        End Try
    End Sub

    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim pc As New Globalization.PersianCalendar
        ' Formats the date as year/month/day in the Persian calendar. Month and day are
        ' zero-padded, so month 7 and day 5 become 07 and 05, while the year is not padded. The
        ' backup routines reuse this text with its slashes removed.
        lbl_date.Text = pc.GetYear(Now) & "/" & Format(pc.GetMonth(Now), "00") & "/" & Format(pc.GetDayOfMonth(Now), "00")
        Try
            ' If the saved path is missing, empty or not an image, FromFile throws and the
            ' built-in resource image is used instead.
            Me.BackgroundImage = Image.FromFile(My.Settings.background)
        Catch ex As Exception
            Me.BackgroundImage = My.Resources.main_copy
        End Try
        ' Loads the name first and the balance second. Each catches its own errors, so a failed
        ' name query does not stop the balance from loading.
        load_data()
        mohasebe_mande()
    End Sub

    ''' <summary>
    ''' Copies data.mdb into the auto-backup folder, when one is set, and ends the program (its
    ''' main form is the hidden login).
    ''' </summary>
    Private Sub main_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' An empty masir turns auto-backup off. The copy is named from the date label, so
            ' closing again on the same day overwrites that day's copy. Any copy error is
            ' swallowed so that closing still goes on.
            If My.Settings.masir <> "" Then IO.File.Copy(IO.Path.Combine(My.Application.Info.DirectoryPath, "data.mdb"), IO.Path.Combine(My.Settings.masir, Replace(lbl_date.Text, "/", "") & ".mdb"), True)
        Catch ex As Exception
        End Try
        login.Close()
    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs)
        ' Report forms take the complex name and the date from My.Settings, so both are saved
        ' before the report opens.
        My.Settings.name = lbl_name_mojtame.Text
        My.Settings.tarikh = lbl_date.Text
        My.Settings.Save()

        ' Show on a default form instance creates the form on first use, and Focus brings an
        ' already open one to the front.
        rep_movaghat.Show()
        rep_movaghat.Focus()
    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs)
        reminder.Show()
        reminder.Focus()
    End Sub

    Private Sub چاپرسیدواریزوبدهکاریToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub جلساتتشکیلشدهToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        mande_bank.Show()
        mande_bank.Focus()
    End Sub

    Private Sub انتقالوجهبینحسابهایبانکیToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub معرفیحسابهایبانکیToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Runs during closing, before the FormClosed backup. It does its work only when the
    ''' ToolStripButton12 caption equals the fixed Persian text compared below. The update has no
    ''' WHERE clause, so it writes the three values into every row of tbl_act, and the mee setting
    ''' is then reset to 0. Outer errors are swallowed so closing continues.
    ''' </summary>
    Private Sub login_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If ToolStripButton12.Text = "فعال شده با قفل" Then
                MessageBox.Show("قفل شناخته شد و نرم افزار فعال شد", msg_str.title_msg_info)
                Try
                    Dim cmd As New OleDbCommand
                    Dim ds As New DataSet
                    Dim da As New OleDbDataAdapter
                    ' OleDb binds parameters by position, not by name, so the Add calls below must
                    ' stay in the same order as the placeholders in this text.
                    cmd.CommandText = "update tbl_act set vorood=@vorood,cod=@cod,vaziyat=@vaziyat"
                    cmd.Parameters.Clear()
                    cmd.Parameters.Add("@vorood", OleDbType.WChar).Value = "0"
                    cmd.Parameters.Add("@cod", OleDbType.WChar).Value = "1111"
                    cmd.Parameters.Add("@vaziyat", OleDbType.WChar).Value = "22"
                    connect()
                    cmd.Connection = con
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    ' A failed update is only shown. It does not stop mee from being reset below.
                    MessageBox.Show(ex.Message)
                End Try

                My.Settings.mee = 0
                My.Settings.Save()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ثبتدرآمدهایساختمانToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub پرداختوبدهیگروهیToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub کانالتلگرامjallemex2ToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub لیستهزینههایمجتمعToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ریزدرآمدهایمجتمهToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub گزارشوضعیتکلیمجتمعToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub لیستدرآمدهایمجتمعToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub لیستهزینههایمجتمعToolStripMenuItem1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub اصلاحچکهاToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub لیستچکهاToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub انتقالوجهبینحسابساکنینToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub کلToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub لیستبدهکارانToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub لیستبستانکارانToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ToolStripMenuItem18_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem18.Click
        heyat_modire.Show()
        heyat_modire.Focus()
    End Sub

    Private Sub ToolStripMenuItem27_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem27.Click
        base_data.Show()
        base_data.Focus()
    End Sub

    Private Sub ToolStripMenuItem26_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem26.Click
        sms_setting.Show()
        sms_setting.Focus()
    End Sub

    Private Sub ToolStripMenuItem19_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem19.Click
        banks.Show()
        banks.Focus()
    End Sub

    Private Sub ToolStripMenuItem20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        Try
            Dim save As New SaveFileDialog()
            With save
                ' The preset name is the date label without slashes, matching the auto-backup name
                ' used at closing.
                .FileName = Replace(lbl_date.Text, "/", "") & ".mdb"
                .Title = "ذخیره فایل پشتیبان"
            End With
            ' The dialog result is not read. On cancel, FileName keeps the preset name, which has
            ' no directory separator, so the Like test takes the "no path" branch. A confirmed
            ' choice is a full path and always contains one.
            save.ShowDialog()
            If save.FileName Like "*" & IO.Path.DirectorySeparatorChar & "*" Then
                ' Overwrites any existing file at the chosen path.
                IO.File.Copy(My.Application.Info.DirectoryPath & "\data.mdb", save.FileName, True)
                MessageBox.Show("فایل پشتیبان با موفقیت ایجاد شد", msg_str.title_msg_info)
            Else
                MessageBox.Show("مسیری انتخاب نشد!", msg_str.error_msg, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        Try
            Dim opn As New OpenFileDialog()
            With opn
                .Title = "انتخاب فایل پشتیبان"
                .Multiselect = False
                .Filter = "BackUp files (*.mdb)|*.mdb"
                ' The dialog result is not read. On cancel FileName is empty, File.Copy throws,
                ' and the catch reports failure without touching data.mdb.
                .ShowDialog()
            End With
            ' Overwrites the live database with the chosen file. The reload below then shows the
            ' restored file's complex name and balance.
            IO.File.Copy(opn.FileName, My.Application.Info.DirectoryPath & "/data.mdb", True)
            MessageBox.Show("عملیات با موفقیت انجام شد")
            ' Same order as at startup. Each call opens a new connection, so both read the copied
            ' file.
            Call load_data()
            Call mohasebe_mande()
        Catch ex As Exception
            MessageBox.Show("عملیات با شکست مواجه شد" & ex.Message, msg_str.title_msg_info)
        End Try
    End Sub

    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        Try
            Dim fld As New FolderBrowserDialog()
            fld.ShowDialog()
            ' A chosen folder path contains a separator. Cancel leaves SelectedPath empty, and
            ' that turns auto-backup off instead of keeping the old folder.
            If fld.SelectedPath Like "*" & IO.Path.DirectorySeparatorChar & "*" Then
                My.Settings.masir = fld.SelectedPath
                MessageBox.Show("مسیر فایل پشتیبان اتوماتیک ذخیره شد")
            Else
                My.Settings.masir = ""
                MessageBox.Show("مسیر فایل پشتیبان اتوماتیک حذف شد")
            End If
            ' Saved in both branches, so the new folder or the cleared setting applies at the next
            ' close.
            My.Settings.Save()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        change_pass.Show()
        change_pass.Focus()
    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        ' The same button's caption is what login_FormClosing compares before its activation
        ' update.
        add_users.Show()
        add_users.Focus()
    End Sub

    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        update_software.Show()
        update_software.Focus()
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        about.Show()
        about.Focus()
    End Sub

    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        ' Process.Start hands the address to the shell, which opens it with the default handler.
        Process.Start("http://t.me/sample_channel")
    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        Process.Start(My.Application.Info.DirectoryPath & "\learning.pdf")
    End Sub

    Private Sub معرفیسرفصلهایشارژساختمانToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles معرفیسرفصلهایشارژساختمانToolStripMenuItem1.Click
        sarfasl.Show()
        sarfasl.Focus()
    End Sub

    Private Sub معرفیواحدهایمسکونیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles معرفیواحدهایمسکونیToolStripMenuItem.Click
        saheban.Show()
        saheban.Focus()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        pardakht.Show()
        pardakht.Focus()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        pardakht_grp.Show()
        pardakht_grp.Focus()
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        charge.Show()
        charge.Focus()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        hazine_ha.Show()
        hazine_ha.Focus()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        daramadha.Show()
        daramadha.Focus()
    End Sub

    Private Sub واریزوبرداشتازحسابمجتمعToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles واریزوبرداشتازحسابمجتمعToolStripMenuItem.Click
        variz_bardasht.Show()
        variz_bardasht.Focus()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        send_sms.Show()
        send_sms.Focus()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        reminder.Show()
        reminder.Focus()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        jalasat.Show()
        jalasat.Focus()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        eslah_kol.Show()
        eslah_kol.Focus()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        check_sabt.Show()
        check_sabt.Focus()
        ' The colour is set on the shared default instance, so it stays for later openings until
        ' something changes it.
        check_sabt.BackColor = Color.Khaki
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        bank_transfer.Show()
        bank_transfer.Focus()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        aza_transfer.Show()
        aza_transfer.Focus()
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        My.Settings.name = lbl_name_mojtame.Text
        My.Settings.tarikh = lbl_date.Text
        My.Settings.Save()

        ' Label2 on the report form carries the report mode: 0 here, 1 in ToolStripMenuItem8. The
        ' title and checkbox text are set to match before the form is shown.
        rep_movaghat.Label2.Text = 0
        rep_movaghat.Text = "لیست بدهکاران"
        rep_movaghat.CheckBox1.Text = "فقط بدهکاری از تاریخ:"
        rep_movaghat.Show()
        rep_movaghat.Focus()
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        My.Settings.name = lbl_name_mojtame.Text
        My.Settings.tarikh = lbl_date.Text
        My.Settings.Save()

        ' Title and checkbox text are set on the same shared instance, so they stay on the form
        ' until the debtors item sets them back.
        rep_movaghat.Label2.Text = 1
        rep_movaghat.Text = "لیست بستانکاران"
        rep_movaghat.CheckBox1.Text = "فقط بستانکاری ازتاریخ:"
        rep_movaghat.Show()
        rep_movaghat.Focus()
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        My.Settings.name = lbl_name_mojtame.Text
        My.Settings.tarikh = lbl_date.Text
        My.Settings.Save()

        ' Saves the name and date first, like the other report items, because the report reads
        ' them from settings.
        rep_hazine.Show()
        rep_hazine.Focus()
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        rep_list_hazine.Show()
        rep_list_hazine.Focus()
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        rep_daramad.Show()
        rep_daramad.Focus()
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        rep_list_daramad.Show()
        rep_list_daramad.Focus()
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        rep_vaziyat.Show()
        rep_vaziyat.Focus()
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        My.Settings.name = lbl_name_mojtame.Text
        My.Settings.tarikh = lbl_date.Text
        My.Settings.Save()

        rep_variz_kol.Show()
        rep_variz_kol.Focus()
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        ' Unlike its neighbours, this handler neither saves settings nor calls Focus, so an
        ' already open instance may stay behind other windows.
        rep_cardex_kol.Show()
    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        My.Settings.name = lbl_name_mojtame.Text
        My.Settings.tarikh = lbl_date.Text
        My.Settings.Save()
        rep_cardex.Show()
        rep_cardex.Focus()
    End Sub

    Private Sub مشاهدهکارتکسساختمانToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles مشاهدهکارتکسساختمانToolStripMenuItem.Click
        ' Sets tarikh without calling Save, so the value is held in the in-memory settings until a
        ' later Save writes it.
        My.Settings.tarikh = lbl_date.Text
        rep_cardex_sakhteman.Show()
        rep_cardex_sakhteman.Focus()
    End Sub

    Private Sub لیستساکنینمجتمعToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستساکنینمجتمعToolStripMenuItem.Click
        My.Settings.name = lbl_name_mojtame.Text
        My.Settings.tarikh = lbl_date.Text
        My.Settings.Save()
        ' The residents list gets the same saved name and date as the other reports.
        rep_vahed_ha.Show()
        rep_vahed_ha.Focus()
    End Sub

    Private Sub چاپرسیدواریزبدهکاریToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles چاپرسیدواریزبدهکاریToolStripMenuItem.Click
        rep_resid_pardakht.Show()
        rep_resid_pardakht.Focus()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        rep_list_chek.Show()
        rep_list_chek.Focus()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        rep_taghsim.Show()
        rep_taghsim.Focus()
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        rep_heyat_modire.Show()
        rep_heyat_modire.Focus()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' The three panels act as mutually exclusive pop-ups: each picture box shows one panel and
        ' hides the other two, and the Button handlers below close one of them.
        Panel1.Visible = True
        Panel2.Visible = False
        Panel3.Visible = False
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Panel1.Visible = False
        Panel2.Visible = True
        Panel3.Visible = False
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Panel1.Visible = False
        Panel2.Visible = False
        Panel3.Visible = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hides only Panel3 and leaves the other panels as they are.
        Panel3.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        reminder.Show()
        reminder.Focus()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Panel1.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Unlike the menu items, this button opens the report without setting its mode label,
        ' title or checkbox text and without saving settings, so the report keeps whatever values
        ' it had.
        rep_movaghat.Show()
        rep_movaghat.Focus()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Panel2.Visible = False
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        rep_vaziyat.Show()
        rep_vaziyat.Focus()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Try
            Dim open As New OpenFileDialog()
            With open
                .Title = "انتخاب تصویر پس زمینه"
                .Multiselect = False
                ' The dialog result is not read, so cancel goes on with an empty FileName.
                .ShowDialog()
            End With
            ' The path is saved before it is loaded. If it is empty or not an image, FromFile
            ' throws and the catch shows the resource image, but the bad path stays saved, so
            ' main_Load falls back the same way at the next start.
            My.Settings.background = open.FileName
            My.Settings.Save()
            Me.BackgroundImage = Image.FromFile(My.Settings.background)
        Catch ex As Exception
            Me.BackgroundImage = My.Resources.main_copy
        End Try
    End Sub

    Private Sub lbl_up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_up.Click
        update_software.Show()
        update_software.Focus()
    End Sub

    Private Sub lbl_noskhe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_noskhe.Click

    End Sub

    Private Sub ماندهحسابهایبانکیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ماندهحسابهایبانکیToolStripMenuItem.Click
        mande_bank.Show()
        mande_bank.Focus()
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        ' Opens the same help file as ToolStripMenuItem25, through the shell's default handler for
        ' the file type.
        Process.Start(My.Application.Info.DirectoryPath & "\learning.pdf")
    End Sub
End Class
