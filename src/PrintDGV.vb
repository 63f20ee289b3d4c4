Imports System.Drawing.Printing

''' <summary>
''' The caption printed above a grid by Print_DataGridView.
''' </summary>
Module PrintOptions
    ''' <summary>
    ''' Read again on every printed page, so it must be set before Print_DataGridView is called. It
    ''' is drawn right to left across the full margin width.
    ''' </summary>
    Public txt As String = ""
End Module

''' <summary>
''' Prints a grid's visible columns and rows, under PrintOptions.txt, through a print preview.
''' </summary>
Module PrintDGV
    ''' <summary>
    ''' Kept at module level so the grid survives from one PrintPage event to the next.
    ''' </summary>
    Private grid As DataGridView
    ''' <summary>
    ''' The index of the first grid row not yet printed, which is where the next page starts.
    ''' </summary>
    Private next_row As Integer

    ''' <summary>
    ''' Resets the start row to 0 and shows a modal preview. The preview raises PrintPage once per
    ''' page until HasMorePages is left False.
    ''' </summary>
    Public Sub Print_DataGridView(ByVal dgv As DataGridView)
        grid = dgv
        next_row = 0
        Dim doc As New PrintDocument
        AddHandler doc.PrintPage, AddressOf print_page
        Dim preview As New PrintPreviewDialog
        preview.Document = doc
        preview.ShowDialog()
    End Sub

    Private Sub print_page(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim font As New Font("Tahoma", 9)
        Dim rtl As New StringFormat(StringFormatFlags.DirectionRightToLeft)
        ' The visible columns in display order. Each gets an equal share of the margin width: for
        ' example, 4 columns across 600 units gives 150 each. Max keeps the divisor at 1 when no
        ' column is visible.
        Dim cols = grid.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
        Dim width As Single = e.MarginBounds.Width / Math.Max(cols.Count, 1)
        Dim y As Single = e.MarginBounds.Top
        Dim line As Single = font.GetHeight(e.Graphics) + 6
        e.Graphics.DrawString(PrintOptions.txt, font, Brushes.Black, New RectangleF(e.MarginBounds.Left, y, e.MarginBounds.Width, line), rtl)
        y += line
        ' i = -1 draws the header row, which is repeated on every page. Rows below next_row were
        ' printed on an earlier page, and the grid's new-row placeholder is never printed.
        For i As Integer = -1 To grid.Rows.Count - 1
            If i >= 0 AndAlso i < next_row Then Continue For
            If i >= 0 AndAlso grid.Rows(i).IsNewRow Then Continue For
            ' Cells start at the right margin and step left, to match the right-to-left text.
            Dim x As Single = e.MarginBounds.Right
            For Each c In cols
                x -= width
                Dim cell As RectangleF = New RectangleF(x, y, width, line)
                e.Graphics.DrawRectangle(Pens.Gray, cell.X, cell.Y, cell.Width, cell.Height)
                Dim text As String = If(i = -1, c.HeaderText, Convert.ToString(grid.Rows(i).Cells(c.Index).FormattedValue))
                e.Graphics.DrawString(text, font, Brushes.Black, cell, rtl)
            Next
            y += line
            If i >= 0 Then next_row = i + 1
            ' Ends the page when another line would not fit and rows remain. The next PrintPage
            ' call resumes at next_row.
            If y + line > e.MarginBounds.Bottom AndAlso next_row < grid.Rows.Count Then
                e.HasMorePages = True
                Exit Sub
            End If
        Next
        ' Reached only after the last row, so a second print from the same preview starts again at
        ' the first row.
        next_row = 0
    End Sub
End Module
