''' <summary>
''' Totals three grids of figures, shows each total in a text box, and prints any grid with its
''' total as a caption. sums adds column 1 of every row in each grid, with a crossed mapping:
''' DataGridView1 goes to TextBox2, DataGridView2 to TextBox1, and DataGridView3 to TextBox3. Each
''' button copies the matching box's text into PrintOptions.txt and then prints its grid, so sums
''' must run first or the caption is stale. Each box reformats itself as a grouped whole number
''' whenever its text changes.
''' </summary>
Public Class rep_vaziyat_list
    Private Sub rep_vaziyat_list_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
    End Sub
    Public Sub sums()
        Dim s1 As Double = 0
        Dim s2 As Double = 0
        Dim s3 As Double = 0
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            ' Each cell value is converted to Double at run time, and an empty or non-numeric cell
            ' raises an error that nothing here catches.
            s1 = s1 + DataGridView1.Item(1, i).Value
        Next
        For i As Integer = 0 To DataGridView2.Rows.Count - 1
            s2 = s2 + DataGridView2.Item(1, i).Value
        Next
        For i As Integer = 0 To DataGridView3.Rows.Count - 1
            s3 = s3 + DataGridView3.Item(1, i).Value
        Next
        ' These assignments fire the TextChanged handlers, which format each total, so 1234567.8
        ' shows as "1,234,568".
        TextBox1.Text = s2
        TextBox2.Text = s1
        TextBox3.Text = s3
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' TextBox2 holds DataGridView1's total because of the crossed mapping in sums.
        PrintOptions.txt = "مانده: " + TextBox2.Text
        PrintDGV.Print_DataGridView(DataGridView1)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PrintOptions.txt = "مانده: " + TextBox1.Text
        PrintDGV.Print_DataGridView(DataGridView2)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        PrintOptions.txt = "مانده: " + TextBox3.Text
        PrintDGV.Print_DataGridView(DataGridView3)

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Try

            If TextBox3.Text <> "" Then
                ' Setting Text here re-enters this handler once, but formatting text that is
                ' already formatted leaves it the same, so the loop ends. Non-numeric text makes
                ' FormatNumber throw, the error is swallowed, and the text stays as typed.
                TextBox3.Text = FormatNumber(TextBox3.Text, 0)
                ' Replacing Text moves the caret, so it is put back at the end.
                TextBox3.SelectionStart = TextBox3.TextLength
            Else

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try

            If TextBox1.Text <> "" Then
                TextBox1.Text = FormatNumber(TextBox1.Text, 0)
                TextBox1.SelectionStart = TextBox1.TextLength
            Else

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try

            If TextBox2.Text <> "" Then
                TextBox2.Text = FormatNumber(TextBox2.Text, 0)
                TextBox2.SelectionStart = TextBox2.TextLength
            Else

            End If

        Catch ex As Exception

        End Try

    End Sub
End Class
