''' <summary>
''' Fills the tbl_heyat_modire table of DataSet1, binds My.Settings to the report's settings source,
''' maximizes the form and titles the report after the form caption, then renders it in print layout
''' at page width.
''' </summary>
Public Class rep_heyat_modire


    Private Sub rep_heyat_modire_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        Me.tbl_heyat_modireTableAdapter.Fill(Me.DataSet1.tbl_heyat_modire)
        Me.MySettingsBindingSource.DataSource = My.Settings

        Me.WindowState = FormWindowState.Maximized
        Me.ReportViewer1.LocalReport.DisplayName = Me.Text

        ReportViewer1.RefreshReport()

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
