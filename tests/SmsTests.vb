Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports mojtame.My

''' <summary>
''' send_sms against the SMS service's stand-in (stubs/sms-gateway), started for each test on a
''' free loopback port for the account u / p with a credit of 100, and stopped after it.
''' </summary>
Public Class SmsTests
    Implements IDisposable

    ' System's Process, reached through its type: the program's own Process (stubs/Opener) shares its name.
    Private ReadOnly gateway As Object
    ''' <summary>
    ''' The gateway writes one line per accepted message to this file, with tab-separated fields,
    ''' and Sent reads it back; it lives beside each test's own database, so tests never share it.
    ''' </summary>
    Private ReadOnly outbox As String
    ''' <summary>
    ''' This is read by the field initializer, before the constructor sets sms_panel to "1", so
    ''' Dispose can put the previous value back.
    ''' </summary>
    Private ReadOnly panel As String = MySettings.Default.sms_panel

    ''' <summary>
    ''' FreshDb must come first: it sets the data directory that the outbox path and every Rows call
    ''' below depend on.
    ''' </summary>
    Public Sub New()
        outbox = Path.Combine(Path.GetDirectoryName(FreshDb()), "outbox.txt")
        ' Binding to port 0 lets the OS choose a free loopback port; the listener is stopped so
        ' the gateway can bind that port itself.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        ' The gateway arguments are the port, the account u / p, a credit of 100 and the outbox
        ' path; standard output is redirected so the next line can wait on it.
        gateway = GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process").GetMethod("Start", {GetType(ProcessStartInfo)}).Invoke(Nothing, {New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sms-gateway.exe") & """ " & port & " u p 100 """ & outbox & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}})
        ' This blocks until the gateway prints its first line, so no request is sent before it is
        ' listening.
        gateway.StandardOutput.ReadLine() ' "sms-gateway listening on ..." once it listens
        ' Both web service addresses go to the one gateway port, so either panel choice reaches
        ' it.
        MySettings.Default("mojtame_fara_api_Send") = "http://127.0.0.1:" & port & "/post/send.asmx"
        MySettings.Default("mojtame_WebReference_Send") = "http://127.0.0.1:" & port & "/webservice/send.php"
        MySettings.Default.sms_panel = "1"
        ' These credentials match those given to the gateway; the number becomes the second field
        ' of every outbox line.
        Rows("UPDATE tbl_sms_panel SET p_user = 'u', p_pass = 'p', p_number = '30001234'")
        ' Grid rows 0, 1 and 2 are these three units; each outbox line begins with the mobile
        ' number.
        Rows("INSERT INTO tbl_vahed_ha (nam, tabaghe, vahed_no, noe_tamlik, mobile, block) VALUES ('علی', 1, 1, 'مالک', '09120000001', 'A'), ('رضا', 1, 2, 'مستاجر', '09120000002', 'A'), ('حسن', 2, 3, 'مالک', '09120000003', 'B')")
    End Sub

    ''' <summary>
    ''' The test waits for the gateway to exit, so the next test's gateway never overlaps it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        gateway.Kill()
        gateway.WaitForExit()
        MySettings.Default.sms_panel = panel
    End Sub

    ''' <summary>Opens send_sms from main's toolbar and checks the given grid rows.</summary>
    Private Function Open(ByVal ParamArray checked() As Integer) As send_sms
        MyProject.Forms.main.Show()
        Answer(Sub() MyProject.Forms.main.ToolStripButton3.PerformClick())
        Dim f = MyProject.Forms.send_sms
        For Each r In checked
            ' Column 0 is the grid's check box; only the checked rows are sent.
            f.DataGridView1.Item(0, r).Value = True
        Next
        Return f
    End Function

    Private Function Sent() As String()
        ' An empty array when the gateway wrote nothing lets Assert.Empty check that nothing was
        ' sent.
        Return If(File.Exists(outbox), File.ReadAllLines(outbox), New String() {})
    End Function

    <Fact>
    Public Sub Free_text_goes_to_the_checked_units_and_the_credit_shows()
        ' Checking rows 0 and 2 gives a count of 2, and the credit 100 comes from the gateway.
        Dim f = Open(0, 2)
        Assert.Equal("100", f.lbl_sharge.Text)
        Assert.Equal("2", f.LBL_TEDAD.Text)
        f.TextBox1.Text = "جلسه" & vbCrLf & "ساعت ۱۸"
        Answer(Sub() f.Button1.PerformClick())
        ' The outbox shows the line break as \n.
        Assert.Equal({"09120000001" & vbTab & "30001234" & vbTab & "جلسه\nساعت ۱۸", "09120000003" & vbTab & "30001234" & vbTab & "جلسه\nساعت ۱۸"}, Sent())
        ' Column 8 holds each row's result: "1" for sent rows and Nothing for the unchecked row.
        Assert.Equal({"1", Nothing, "1"}, {f.DataGridView1.Item(8, 0).Value, f.DataGridView1.Item(8, 1).Value, f.DataGridView1.Item(8, 2).Value})
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Debt_mode_sends_a_debtor_its_debt_and_marks_a_unit_without_debt()
        ' Unit 1 owes 250000 - 0 = 250000, and unit 2 owes 100000 - 100000 = 0.
        Rows("INSERT INTO Tbl_cardex (vahed_id, sarfasl, hazine, variz, tarikh, tbl_bank_name_id) VALUES (1, 'شارژ', 250000, 0, '1403/01/01', 1), (2, 'شارژ', 100000, 100000, '1403/01/01', 1)")
        Dim f = Open(0, 1)
        f.RadioButton2.Checked = True
        Answer(Sub() f.Button1.PerformClick())
        Dim line = Assert.Single(Sent())
        Assert.StartsWith("09120000001" & vbTab & "30001234" & vbTab & "مجتمع نمونه\nصاحبخانه محترم واحد شماره1\n", line)
        Assert.EndsWith(" مبلغ بدهکاری حق شارژ شما تا اکنون 250000 میباشد", line)
        Assert.Equal("1", f.DataGridView1.Item(8, 0).Value)
        Assert.Equal("این واحد بدهکار نمی باشد", f.DataGridView1.Item(8, 1).Value)
    End Sub

    <Fact>
    Public Sub Wrong_panel_password_is_refused_on_both_services()
        ' With the password no longer matching, the gateway refuses, the credit reads "0" and one
        ' message box with an empty caption is recorded.
        Rows("UPDATE tbl_sms_panel SET p_pass = 'x'")
        Dim f = Open(0)
        Assert.Equal("0", f.lbl_sharge.Text)
        Assert.Equal({"نام کاربری یا رمز عبور پنل پیام کوتاه اشتباه است | "}, Messages)
        f.TextBox1.Text = "سلام"
        Answer(Sub() f.Button1.PerformClick())
        Assert.Equal("0", f.DataGridView1.Item(8, 0).Value)
        MySettings.Default.sms_panel = "2"
        ' The panel 1 address is made unreachable, so any refusal must come from the gateway's
        ' panel 2 endpoint.
        MySettings.Default("mojtame_fara_api_Send") = "http://127.0.0.1:1/" ' panel 2 is WebReference's
        f.DataGridView1.Item(0, 0).Value = False
        f.DataGridView1.Item(0, 1).Value = True
        Answer(Sub() f.Button1.PerformClick())
        Assert.Equal("0", f.DataGridView1.Item(8, 1).Value)
        Assert.Empty(Sent())
    End Sub
End Class
