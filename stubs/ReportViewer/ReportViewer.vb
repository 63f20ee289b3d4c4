' Stand-in for the ReportViewer control of namespace Microsoft.Reporting.WinForms, which no package
' registry serves. It has only the members the program's report forms use.
' RefreshReport reads the report definition named by LocalReport.ReportEmbeddedResource from the
' resources of the loaded assemblies and shows, for each data source, a caption with its name and a
' read-only grid named after it (Controls(name)) whose DataSource is a DataTable holding the rows
' the data source had at that moment. A missing definition, or a data source that is not a DataSet
' of the definition, shows only a label named "error" with the reason. Nothing else is rendered.
Imports System.ComponentModel
Imports System.Configuration
Imports System.IO
Imports System.Xml

Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly report As New LocalReport

        Public Sub New()
            AutoScroll = True
        End Sub

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return report
            End Get
        End Property

        Public Property ZoomMode As ZoomMode = ZoomMode.PageWidth

        Public Property DocumentMapWidth As Integer

        ' The page layout is not drawn here, so the mode changes nothing.
        Public Sub SetDisplayMode(mode As DisplayMode)
        End Sub

        Public Sub RefreshReport()
            Dim old = Controls.Cast(Of Control)().ToList()
            Controls.Clear()
            For Each c In old
                c.Dispose()
            Next
            Dim err = CheckDefinition()
            Dim y = 0
            If err IsNot Nothing Then
                Place(New Label With {.Name = "error", .Text = err, .ForeColor = Color.Red}, y, 60)
                Return
            End If
            For Each source In report.DataSources
                Place(New Label With {.Text = source.Name}, y, 24)
                Dim rows = RowsOf(source.Value)
                Dim grid As New DataGridView With {.Name = source.Name, .ReadOnly = True,
                    .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .DataSource = rows}
                Place(grid, y, grid.ColumnHeadersHeight + Math.Max(rows.Rows.Count, 1) * grid.RowTemplate.Height + 4)
            Next
        End Sub

        Private Sub Place(c As Control, ByRef y As Integer, height As Integer)
            c.SetBounds(0, y, ClientSize.Width, height)
            c.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
            Controls.Add(c)
            y += height
        End Sub

        ' Nothing when the definition is there and declares every data source's name as a DataSet.
        Private Function CheckDefinition() As String
            Dim name = report.ReportEmbeddedResource
            Dim definition As Stream = Nothing
            If Not String.IsNullOrEmpty(name) Then
                For Each asm In AppDomain.CurrentDomain.GetAssemblies()
                    If Not asm.IsDynamic Then definition = asm.GetManifestResourceStream(name)
                    If definition IsNot Nothing Then Exit For
                Next
            End If
            If definition Is Nothing Then Return "The report definition '" & name & "' is not among the program's resources."
            Dim dataSets As List(Of String)
            Try
                Using definition
                    dataSets = XDocument.Load(definition).Descendants().Where(Function(e) e.Name.LocalName = "DataSet").
                        Select(Function(e) CStr(e.Attribute("Name"))).ToList()
                End Using
            Catch ex As XmlException
                Return "The report definition '" & name & "' cannot be read: " & ex.Message
            End Try
            For Each source In report.DataSources
                If Not dataSets.Contains(source.Name) Then
                    Return "The data source '" & source.Name & "' is not a DataSet of the report definition '" & name & "'."
                End If
            Next
            Return Nothing
        End Function

        ' The current rows of a data source: a list (a BindingSource over a DataSet table, a DataTable,
        ' ...) gives a row per item; settings (My.Settings, directly or through a BindingSource) give
        ' one row with a column per setting.
        Private Shared Function RowsOf(value As Object) As DataTable
            Dim rows As New DataTable
            Dim bs = TryCast(value, BindingSource)
            Dim settings = TryCast(If(bs IsNot Nothing, bs.DataSource, value), ApplicationSettingsBase)
            If settings IsNot Nothing Then
                Dim values As New List(Of Object)
                For Each p As PropertyDescriptor In TypeDescriptor.GetProperties(settings)
                    If settings.Properties(p.Name) IsNot Nothing Then
                        rows.Columns.Add(p.Name, If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
                        values.Add(If(p.GetValue(settings), DBNull.Value))
                    End If
                Next
                rows.Rows.Add(values.ToArray())
                Return rows
            End If
            Dim list = TryCast(ListBindingHelper.GetList(value), IEnumerable)
            If list Is Nothing Then Return rows
            Dim props = ListBindingHelper.GetListItemProperties(list).Cast(Of PropertyDescriptor)().ToList()
            For Each p In props
                rows.Columns.Add(p.Name, If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
            Next
            For Each item In list
                rows.Rows.Add(props.Select(Function(p) If(p.GetValue(item), DBNull.Value)).ToArray())
            Next
            Return rows
        End Function
    End Class

    Public Class LocalReport
        Private ReadOnly sources As New ReportDataSourceCollection

        Public ReadOnly Property DataSources As ReportDataSourceCollection
            Get
                Return sources
            End Get
        End Property

        Public Property ReportEmbeddedResource As String

        Public Property DisplayName As String
    End Class

    Public Class ReportDataSource
        Public Property Name As String

        Public Property Value As Object
    End Class

    Public Class ReportDataSourceCollection
        Inherits ObjectModel.Collection(Of ReportDataSource)
    End Class

End Namespace
