Imports mojtame.My

Public Class StartTests
    <Fact>
    Public Sub Sign_in_refuses_a_wrong_password_and_opens_main_with_the_right_one()
        ' FreshDb also closes forms left open by earlier tests.
        FreshDb()
        Dim login = MyProject.Forms.login
        login.Show()
        login.txt_pass.Text = "x"
        Answer(Sub() login.Button1.PerformClick())
        Assert.Equal("رمز ورود صحیح نمی باشد ، لطفا مجددا تلاش نمایید", login.lbl_payam.Text)
        Assert.Equal(Color.LightPink, login.txt_pass.BackColor)
        Assert.False(MyProject.Forms.main.Visible)

        ' This is the password the fresh database accepts.
        login.txt_pass.Text = "1234"
        Answer(Sub() login.Button1.PerformClick())
        Dim main = MyProject.Forms.main
        Assert.True(main.Visible)
        Dim pc As New Globalization.PersianCalendar
        ' The date label uses the Persian calendar, with a four-digit year and two-digit month and
        ' day.
        Assert.Equal(String.Format("{0:0000}/{1:00}/{2:00}", pc.GetYear(Now), pc.GetMonth(Now), pc.GetDayOfMonth(Now)), main.lbl_date.Text)
        Assert.Equal("مجتمع نمونه", main.lbl_name_mojtame.Text)
        Assert.Equal("نسخه رایگان", main.lbl_noskhe.Text)
        ' After one refused and one accepted attempt, vorood reads 1.
        Assert.Equal(1L, CLng(Rows("SELECT vorood FROM tbl_act").Rows(0)(0)))
    End Sub
End Class
