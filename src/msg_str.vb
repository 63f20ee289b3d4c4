''' <summary>
''' The captions and texts of the program's message boxes.
''' </summary>
Module msg_str
    Public title_msg_info As String = "پیام سیستم"
    Public title_msg_buzz As String = "هشدار"
    Public error_msg As String = "خطایی رخ داده است"
    Public save_msg As String = "اطلاعات با موفقیت ثبت شد"
    Public edit_msg As String = "اطلاعات با موفقیت ویرایش شد"
    Public del_msg As String = "آیا از حذف اطلاعات اطمینان دارید؟"
    Public del_ok As String = "اطلاعات با موفقیت حذف شد"
End Module
