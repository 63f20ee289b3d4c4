' Records building expenses and splits each one across residential units. load_data and
' load_hazine_ha fill two grids through the one form-level connection, which connect points at
' connectiondb.con_str before every open. DataGridView1 lists units with a selection flag in
' column 0 and a share in column 13, and DataGridView2 lists saved expenses. The calculate button
' reads the split mode from Label3.Text, writes each selected unit's share, and then nudges shares
' by whole units until they add up to the entered amount; that calculation is what enables
' Button3. Saving writes an expense row plus ledger rows that carry one TIM stamp, and deleting an
' expense removes them all by sarfasl and TIM.
Imports System.Data.OleDb
Public Class hazine_ha

    ''' <summary>
    ''' Every query on the form shares this connection. Each query opens it just before running and
    ''' closes it right after, in the catch blocks too, so the next query can open it again.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' Reassigns the connection string on every call; each caller does this while the connection is
    ''' closed, just before opening it.
    ''' </summary>
    Private Sub connect()
        '----ارتباط با پایگاه داده
        con.ConnectionString = connectiondb.con_str

    End Sub
    ''' <summary>
    ''' Refreshes both grids after a save. The expense list comes back unfiltered with the newest
    ''' date first, and the unit list is filtered by the ownership view shown in Label4. Every unit
    ''' comes back checked with a zero share, so an earlier calculation does not carry over.
    ''' </summary>
    Public Sub load_data()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter

            connect()

            ds.Clear()

            ' Unlike load_hazine_ha, this ignores the two search boxes and sets only four headers.
            cmd.CommandText = "SELECT * From tbl_hazine order by tarikh desc"
            cmd.Parameters.Clear()
            cmd.Connection = con
            da.SelectCommand = cmd
            da.SelectCommand.Connection = con
            con.Open()
            da.Fill(ds, "tbl_hazine")
            con.Close()
            ' DataSource plus DataMember selects which table inside the DataSet the grid shows.
            DataGridView2.DataSource = ds
            DataGridView2.DataMember = "tbl_hazine"
            With DataGridView2
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "سرفصل"
                .Columns(2).HeaderText = "تاریخ"
                .Columns(3).HeaderText = "مبلغ"
                .Columns(4).HeaderText = "توضیحات"
            End With
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try


        Try
            DataGridView1.DataBindings.Clear()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Dim tab As String
        ' Label4.Text chooses the unit filter. The other two texts map to the noe_tamlik values
        ' "مالک" and "مستاجر" stored in tbl_vahed_ha.
        If Label4.Text = "همه واحد ها" Then

            Try
                Dim ds3 As New DataSet
                Dim cmd3 As New OleDbCommand
                Dim da3 As New OleDbDataAdapter

                connect()

                ds3.Clear()

                ' This column order fixes the grid indexes the whole form relies on: id lands at
                ' 1, nam 2, tabaghe 3, vahed_no 4, masahat 5, tedad 6, op1 7, op2 8, noe_tamlik 9,
                ' vaziyat 10, mobile 11, tozihat 12, charge 13 and block 14. Index 0 is a grid
                ' column outside the query that holds the selection flag.
                cmd3.CommandText = "SELECT id, nam, tabaghe, vahed_no, masahat, tedad, op1, op2, noe_tamlik, vaziyat, mobile, tozihat, charge, block From tbl_vahed_ha order by block, tabaghe, vahed_no "

                cmd3.Parameters.Clear()

                cmd3.Connection = con
                da3.SelectCommand = cmd3
                da3.SelectCommand.Connection = con
                con.Open()
                da3.Fill(ds3, "tbl_vahed_ha")
                con.Close()
                DataGridView1.DataSource = ds3
                DataGridView1.DataMember = "tbl_vahed_ha"

            Catch ex As Exception
                MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
                con.Close()
            End Try
        Else
            If Label4.Text = "واحد های تملکی" Then
                tab = "مالک"
            End If
            If Label4.Text = "واحد های اجاره ای" Then
                tab = "مستاجر"
            End If
            Try
                Dim ds3 As New DataSet
                Dim cmd3 As New OleDbCommand
                Dim da3 As New OleDbDataAdapter

                connect()

                ds3.Clear()

                cmd3.CommandText = "SELECT id, nam, tabaghe, vahed_no, masahat, tedad, op1, op2, noe_tamlik, vaziyat, mobile, tozihat, charge, block From tbl_vahed_ha where noe_tamlik=@noe_tamlik order by block, tabaghe, vahed_no"

                cmd3.Parameters.Clear()
                ' OleDb binds parameters by position, not by name, so this single value only has
                ' to line up with the one placeholder.
                cmd3.Parameters.Add("@noe_tamlik", OleDbType.WChar).Value = tab.ToString



                cmd3.Connection = con
                da3.SelectCommand = cmd3
                da3.SelectCommand.Connection = con
                con.Open()
                da3.Fill(ds3, "tbl_vahed_ha")
                con.Close()
                DataGridView1.DataSource = ds3
                DataGridView1.DataMember = "tbl_vahed_ha"

            Catch ex As Exception
                MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
                con.Close()
            End Try


        End If
        ' This runs after either branch, so the full list and the filtered list get the same
        ' headers and widths. Column 13, labelled as the charge amount, is reused as the per-unit
        ' share that the calculation fills and the save writes.
        With DataGridView1
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "نام صاحبخانه"
            .Columns(3).HeaderText = "طبقه"
            .Columns(4).HeaderText = "شماره واحد"
            .Columns(5).HeaderText = "مساحت"
            .Columns(6).HeaderText = "تعداد ساکنین"
            .Columns(7).HeaderText = "دلخواه1"
            .Columns(8).HeaderText = "دلخواه2"
            .Columns(9).HeaderText = "نوع مالکیت"
            .Columns(10).HeaderText = "وضعیت سکونت"
            .Columns(11).HeaderText = "تلفن همراه"
            .Columns(12).HeaderText = "توضیحات"
            .Columns(13).HeaderText = "مبلغ شارژ"
            .Columns(14).HeaderText = "بلوک"
            .Columns(2).Width = 90
            .Columns(3).Width = 48
            .Columns(4).Width = 48
            .Columns(5).Width = 48
            .Columns(6).Width = 48
            .Columns(7).Width = 48
            .Columns(8).Width = 48
            .Columns(9).Width = 80
            .Columns(10).Width = 80
            .Columns(11).Width = 80
            .Columns(12).Width = 90
            .Columns(14).Width = 60

        End With


        ' Every listed unit starts checked with a zero share.
        For I = 0 To DataGridView1.RowCount - 1
            DataGridView1.Item(0, I).Value = (True)
            DataGridView1.Rows.Item(I).Cells(13).Value = 0

        Next

        ' N0 changes only the display to grouped whole numbers; the cells keep the values written
        ' to them, fractions included.
        DataGridView1.Columns(13).DefaultCellStyle.Format = "N0"


    End Sub
    ''' <summary>
    ''' Fills the expense grid filtered by the two search boxes. It runs on load, after a delete,
    ''' and on every keystroke in either box.
    ''' </summary>
    Private Sub load_hazine_ha()
        Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter

            connect()

            ds.Clear()

            ' Each pattern wraps the box text in % wildcards. An empty box therefore matches every
            ' non-null value, and a typed fragment matches anywhere in the field.
            cmd.CommandText = "SELECT * From tbl_hazine where sarfasl like '%' + @sarfasl + '%' and tarikh like '%' + @tarikh + '%' order by tarikh desc ,id desc"

            cmd.Parameters.Clear()
            ' These two Adds must stay in this order, because OleDb matches them to the
            ' placeholders by position.
            cmd.Parameters.Add("@sarfasl", OleDbType.VarChar).Value = txt_s_sarfasl.Text
            cmd.Parameters.Add("@tarikh", OleDbType.VarChar).Value = txt_s_date.Text

            cmd.Connection = con
            da.SelectCommand = cmd
            da.SelectCommand.Connection = con
            con.Open()
            da.Fill(ds, "tbl_hazine")
            con.Close()
            DataGridView2.DataSource = ds
            DataGridView2.DataMember = "tbl_hazine"
            With DataGridView2
                .Columns(0).Visible = False
                ' Column 6 holds TIM. It is hidden here, but the delete handler still reads it to
                ' find all the rows of one save.
                .Columns(6).Visible = False
                .Columns(1).HeaderText = "سرفصل"
                .Columns(2).HeaderText = "تاریخ"
                .Columns(3).HeaderText = "مبلغ"
                .Columns(4).HeaderText = "توضیحات"
                .Columns(5).HeaderText = "ش فیش/چک"
                .Columns(3).DefaultCellStyle.Format = "N0"
                .Columns(1).Width = 152
                .Columns(2).Width = 100
                .Columns(3).Width = 120
                .Columns(4).Width = 350
                .Columns(5).Width = 150

            End With
        Catch ex As Exception
            MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
        End Try

    End Sub
   
    ''' <summary>
    ''' The entry date is copied from lbl_date on the main form, and the expense list is loaded
    ''' before any search text exists.
    ''' </summary>
    Private Sub hazine_ha_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        txt_date.Text = main.lbl_date.Text
        load_hazine_ha()
        ComboBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Shows the sarfasl_search form and gives it focus; the save later reads the expense heading
    ''' from lbl_sarfasl.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        sarfasl_search.Show()
        sarfasl_search.Focus()
    End Sub

    ''' <summary>
    ''' Splits the amount in txt_mablagh over the checked units according to the mode text in Label3
    ''' and writes each share into column 13. It totals the checked rows first, runs the chosen
    ''' split, then corrects rounding in two stages so the shares add up to the amount.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles btn_mohasebe.Click
        Dim sarfasl_price As Integer
        Dim sarfasl_Each_unit As Double

        ' Running totals over checked rows only: area in column 5, residents in 6, op1 in 7 and
        ' op2 in 8.
        Dim beit_sum As Double = 0
        Dim p_sum As Double = 0
        Dim s_sum As Double = 0
        Dim k_sum As Double = 0

        Try
            ' p counts checked units whose status in column 10 is not "پر", and k_c sums their
            ' area. p_c counts units whose status is "پر", and k sums their area.
            Dim p = 0
            Dim k = 0
            Dim p_c = 0
            Dim k_c = 0

            For i = 0 To DataGridView1.RowCount - 1


                ' Unchecked rows add nothing to any total.
                If DataGridView1.Item(0, i).Value = True Then
                    beit_sum = beit_sum + DataGridView1.Item(5, i).Value
                    p_sum = p_sum + DataGridView1.Item(6, i).Value
                    s_sum = s_sum + DataGridView1.Item(7, i).Value
                    k_sum = k_sum + DataGridView1.Item(8, i).Value
                    If DataGridView1.Item(10, i).Value = "پر" Then
                        p_c = p_c + 1
                        k = k + DataGridView1.Item(5, i).Value
                    Else
                        p = p + 1
                        k_c = k_c + DataGridView1.Item(5, i).Value

                    End If
                End If


            Next

            ' These labels carry the totals into the split modes below. lbl_sum_s is total area
            ' and lbl_sum_p total residents. lbl_p and lbl_k are the unit counts, and lbl_s_p and
            ' lbl_sk the area sums, for "پر" units and for the rest.
            lbl_sum_s.Text = beit_sum
            lbl_sum_p.Text = p_sum
            lbl_p.Text = p_c
            lbl_k.Text = p
            lbl_s_p.Text = k
            lbl_sk.Text = k_c


        Catch ex As Exception

        End Try


        'تقسیم به تعداد نفرات
        If Label3.Text = "تقسیم به تعداد نفرات" Then
            ' Both the ASCII and the Arabic comma are stripped, because the amount box is
            ' regrouped on every change.
            Dim sarfasl1 As Double = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "")
            ' The per-person rate is the amount divided by the residents of checked units. For
            ' 1,200,000 over 6 residents the rate is 200,000, so a checked unit with 2 residents
            ' gets 400,000. Unchecked units get 0.
            Dim sh_noe_b As Integer = lbl_sum_p.Text
            sarfasl_Each_unit = sarfasl1 / sh_noe_b
            For I = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Item(0, I).Value = (True) Then
                    DataGridView1.Item(13, I).Value = DataGridView1.Item(6, I).Value * sarfasl_Each_unit
                Else
                    DataGridView1.Item(13, I).Value = 0
                End If
            Next
        End If
        'تقسیم دلخواه1
        If Label3.Text = "تقسیم دلخواه1" Then
            Dim sarfasl1 As Double = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "")
            ' Same proportional split as the residents mode, weighted by op1 in column 7 and
            ' divided by its checked total s_sum, held here in an Integer.
            Dim sh_noe_d As Integer = s_sum
            sarfasl_Each_unit = sarfasl1 / sh_noe_d
            For I = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Item(0, I).Value = (True) Then
                    DataGridView1.Item(13, I).Value = DataGridView1.Item(7, I).Value * sarfasl_Each_unit
                Else
                    DataGridView1.Item(13, I).Value = 0
                End If
            Next
        End If
        'تقسیم دلخواه2
        If Label3.Text = "تقسیم دلخواه2" Then
            Dim sarfasl1 As Double = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "")
            ' Same proportional split again, weighted by op2 in column 8 against k_sum.
            Dim sh_noe_j As Integer = k_sum
            sarfasl_Each_unit = sarfasl1 / sh_noe_j
            For I = 0 To DataGridView1.RowCount - 1

                If DataGridView1.Item(0, I).Value = (True) Then
                    DataGridView1.Item(13, I).Value = DataGridView1.Item(8, I).Value * sarfasl_Each_unit
                Else
                    DataGridView1.Item(13, I).Value = 0
                End If
            Next
        End If
        'تقسیم به مساحت
        If Label3.Text = "تقسیم به مساحت واحدمسکونی" Then
            ' In area mode each unit that is not "پر" counts as lbl_sahm_darsad percent of a "پر"
            ' unit. The amount is first divided between the two groups by weighted count, and then
            ' each group's part is spread over that group's area.
            Dim beit_mah, sarfasl_price_1, p_mahsotat, k_mahsotat, sahm_masahat, sahm_p, sahm_k, sahm_darsad As Double

            beit_mah = lbl_sum_s.Text


            sarfasl_price_1 = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "")
            p_mahsotat = lbl_p.Text
            k_mahsotat = lbl_k.Text
            sahm_darsad = lbl_sahm_darsad.Text / 100
            ' Example: amount 1,000,000, three "پر" units, two other units, 50 percent. The
            ' weighted count is 3 + 2 × 0.5 = 4, so sahm_p = 250,000 and sahm_k = (1,000,000 −
            ' 750,000) / 2 = 125,000.
            sahm_masahat = p_mahsotat + k_mahsotat * sahm_darsad
            sahm_p = sarfasl_price_1 / sahm_masahat
            sahm_k = (sarfasl_price_1 - (sahm_p * p_mahsotat)) / k_mahsotat
            ' Continuing the example, 300 of "پر" area gives p_each = 750,000 / 300 = 2,500 per
            ' unit of area. 200 of other area gives k_each = 250,000 / 200 = 1,250. A "پر" unit of
            ' area 100 then gets 250,000.
            Dim p_each As Double = sahm_p * p_mahsotat / lbl_s_p.Text
            Dim k_each As Double = sahm_k * k_mahsotat / lbl_sk.Text

            For I = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Item(0, I).Value = (True) Then
                    If DataGridView1.Item(10, I).Value = "پر" Then
                        DataGridView1.Item(13, I).Value = p_each * DataGridView1.Item(5, I).Value
                    Else
                        ' At 100 percent the two groups are weighted alike, so the other units are
                        ' charged at the "پر" area rate too.
                        If lbl_sahm_darsad.Text = 100 Then
                            DataGridView1.Item(13, I).Value = p_each * DataGridView1.Item(5, I).Value
                        Else
                            DataGridView1.Item(13, I).Value = k_each * DataGridView1.Item(5, I).Value
                        End If

                    End If
                Else
                    DataGridView1.Item(13, I).Value = 0
                End If
            Next
        End If
        'تقسیم به تعداد واحد ها
        If Label3.Text = "تقسیم به تعداد واحد ها" Then

            ' Count mode reuses the weighted split from area mode, but each unit gets its group's
            ' flat share. In the same example every "پر" unit gets 250,000 and every other unit
            ' 125,000.
            Dim sarfasl_price_1 As Double, h_kol As Integer, p_each, k_each As Double
            sarfasl_price_1 = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "")
            h_kol = DataGridView1.RowCount
            Dim p_mahsotat, k_mahsotat, sahm_masahat, sahm_p, sahm_k, sahm_darsad As Double
            p_mahsotat = lbl_p.Text
            k_mahsotat = lbl_k.Text
            sahm_darsad = lbl_sahm_darsad.Text / 100
            sahm_masahat = p_mahsotat + k_mahsotat * sahm_darsad
            sahm_p = sarfasl_price_1 / sahm_masahat
            sahm_k = (sarfasl_price_1 - (sahm_p * p_mahsotat)) / k_mahsotat


            For I = 0 To DataGridView1.RowCount - 1

                If DataGridView1.Item(0, I).Value = (True) Then
                    If DataGridView1.Item(10, I).Value = "پر" Then
                        DataGridView1.Item(13, I).Value = sahm_p
                    Else
                        DataGridView1.Item(13, I).Value = sahm_k
                    End If
                Else
                    DataGridView1.Item(13, I).Value = 0

                End If

            Next
        End If

        ' The raw total of all shares goes to lbl_jam_kol, and this is the only place the save
        ' button is enabled.
        Try
            Dim jam_kol1 As Double
            jam_kol1 = 0
            For I = 0 To DataGridView1.RowCount - 1
                jam_kol1 = jam_kol1 + DataGridView1.Item(13, I).Value
            Next
            lbl_jam_kol.Text = jam_kol1
            Button3.Enabled = True

        Catch ex As Exception

        End Try

        'عملیات تقریب ارقام

        Try
            ' First rounding stage. jam is the gap between the amount and the total, divided over
            ' every row, checked or not, and rounded by CInt.
            Dim jam As Double
            Dim jam_all As Double
            jam_all = 0
            For I = 0 To DataGridView1.RowCount - 1
                jam_all = jam_all + DataGridView1.Item(13, I).Value
            Next
            lbl_jam_kol.Text = jam_all
            If jam_all = txt_mablagh.Text Then

            Else
                If txt_mablagh.Text > lbl_jam_kol.Text Then
                    ' Example: amount 1,000,000, total 999,990 and 4 rows give jam = CInt(2.5) =
                    ' 2, because CInt rounds halves to even. A gap of 20 would give jam = 5.
                    jam = CInt((txt_mablagh.Text - lbl_jam_kol.Text) / DataGridView1.RowCount)
                End If
                If txt_mablagh.Text < lbl_jam_kol.Text Then
                    jam = CInt((lbl_jam_kol.Text - txt_mablagh.Text) / DataGridView1.RowCount)
                End If

                If jam_all = txt_mablagh.Text Then

                Else
                    ' jam_all is not recomputed inside this loop, so every checked row moves the
                    ' same way in one pass. Each moves up by jam when jam exceeds RowCount − 1,
                    ' otherwise up by 1, or down by 1 when the total was above the amount. With 4
                    ' rows, jam 2 adds 1 to each row and jam 5 adds 5.
                    For i = 0 To DataGridView1.RowCount - 1
                        lbl_jam_kol.Text = jam_all
                        If jam_all < txt_mablagh.Text Then
                            If DataGridView1.Item(0, i).Value = (True) Then
                                If jam > (DataGridView1.RowCount - 1) Then
                                    DataGridView1.Item(13, i).Value = DataGridView1.Item(13, i).Value + jam
                                Else
                                    DataGridView1.Item(13, i).Value = DataGridView1.Item(13, i).Value + 1
                                End If

                            End If
                        Else
                            If DataGridView1.Item(0, i).Value = (True) Then
                                DataGridView1.Item(13, i).Value = DataGridView1.Item(13, i).Value - 1
                            End If
                        End If
                    Next
                End If

            End If
        Catch ex As Exception

        End Try


        'عملیات تقریب بصورت یک به یک
        If DataGridView1.Visible = True Then

            ' Fi caps the passes: it is 2 on the first pass and the loop exits at 100, so at most
            ' 98 passes run. A pass that ends with the total still off repeats through Continue
            ' Do. A matching total, or an exception, leaves through Exit Do.
            Dim Fi As Integer = 1
            Do
                Fi = Fi + 1
                If Fi = 100 Then
                    Exit Do
                End If
                Try
                    For i = 0 To DataGridView1.RowCount - 1
                        Dim jam_n As Double
                        jam_n = 0
                        For j = 0 To DataGridView1.RowCount - 1

                            jam_n = jam_n + DataGridView1.Item(13, j).Value
                        Next
                        lbl_jam_kol.Text = jam_n
                        If jam_n = txt_mablagh.Text Then
                        Else


                            If jam_n < txt_mablagh.Text Then
                                If DataGridView1.Item(0, i).Value = (True) Then
                                    DataGridView1.Item(13, i).Value = DataGridView1.Item(13, i).Value + 1

                                End If

                            Else
                                If DataGridView1.Item(0, i).Value = (True) Then
                                    DataGridView1.Item(13, i).Value = DataGridView1.Item(13, i).Value - 1

                                End If

                            End If
                        End If
                    Next


                    Try
                        Dim jam_nn As Double
                        jam_nn = 0
                        For j = 0 To DataGridView1.RowCount - 1

                            jam_nn = jam_nn + DataGridView1.Item(13, j).Value

                        Next
                        lbl_jam_kol.Text = jam_nn

                        ' Both texts pass through FormatNumber with no decimals, lbl_jam_kol
                        ' through its TextChanged handler and txt_mablagh through its own. The
                        ' test therefore compares rounded, grouped totals rather than the raw
                        ' Double.
                        If lbl_jam_kol.Text = txt_mablagh.Text Then

                            Exit Do


                        End If

                        If lbl_jam_kol.Text <> txt_mablagh.Text Then

                            Continue Do


                        End If

                    Catch ex As Exception

                    End Try

                Catch ex As Exception

                End Try
                Exit Do
            Loop


        End If

        ' One calculation per entry, besides select-all's; the button stays disabled after this.
        btn_mohasebe.Enabled = False


    End Sub

    ''' <summary>
    ''' Regroups the amount with thousands separators on every edit and moves the caret to the end,
    ''' because replacing Text would otherwise leave it at the start. Text that FormatNumber cannot
    ''' convert stays as typed, since the exception is swallowed.
    ''' </summary>
    Private Sub txt_mablagh_TextChanged(sender As Object, e As EventArgs) Handles txt_mablagh.TextChanged
        Try

            If txt_mablagh.Text <> "" Then
                txt_mablagh.Text = FormatNumber(txt_mablagh.Text, 0)
                txt_mablagh.SelectionStart = txt_mablagh.TextLength
            Else

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Saves the calculated expense: one tbl_hazine row, then Tbl_cardex ledger rows, then
    ''' optionally the check_sabt form, then a reload of both grids.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim s_price As String
        Dim tim, year, month, day, hour, min, sec As String


        year = Now.Year
        month = Now.Month.ToString("00")
        day = Now.Day.ToString("00")
        hour = Now.Hour.ToString("00")
        min = Now.Minute.ToString("00")
        sec = Now.Second.ToString("00")
        ' The year, month, day, hour, minute and second are joined, each part but the year padded
        ' to two digits. For example, 9:05:07 on 3 February 2024 gives "20240203090507". This
        ' value is written as TIM on the expense row and on every ledger row of the same save.
        ' The delete handler finds all of them by sarfasl plus TIM.
        tim = year & month & day & hour & min & sec

        ' sanad_id receives the id read back after the complex-side ledger row and is passed to
        ' check_sabt. It stays 0 if that read fails.
        Dim sanad_id As Integer
        sanad_id = 0


        ' A blank tozihat or sh_fish stops the save, and the message asks the user to type a dash
        ' for a field meant to be empty.
        If txt_tozihat.Text = "" Or txt_sh_fish.Text = "" Then
            MessageBox.Show("لطفا مبلغ و توضیحات و شماره فیش/چک را وارد نمایید" & Environment.NewLine & "درصورت تمایل به خالی بودن فیلد های ذکر شده از علامت خط تیره استفاده نمایید")
        Else
            Try


            Dim ds4 As New DataSet
            Dim cmd4 As New OleDbCommand
            Dim da4 As New OleDbDataAdapter

            cmd4.CommandText = "insert into tbl_hazine ( sarfasl, tarikh, mablagh, tozihat, sh_fish,TIM) values (@sarfasl,@tarikh,@mablagh,@tozihat,@sh_fish,@TIM)"
            cmd4.Parameters.Clear()
            cmd4.Parameters.Add("@sarfasl", OleDbType.WChar).Value = lbl_sarfasl.Text.ToString
            cmd4.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
            ' The amount is stored without group separators; both comma forms are stripped.
            cmd4.Parameters.Add("@mablagh", OleDbType.WChar).Value = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "").ToString
            cmd4.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozihat.Text.ToString
            cmd4.Parameters.Add("@sh_fish", OleDbType.WChar).Value = txt_sh_fish.Text.ToString
            cmd4.Parameters.Add("@TIM", OleDbType.WChar).Value = tim
            connect()
            cmd4.Connection = con
            con.Open()
            cmd4.ExecuteNonQuery()

            con.Close()

        Catch ex As Exception
                ' A failed expense insert ends the save here, so no ledger rows are written
                ' without their expense row.
                MessageBox.Show("2011" & msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
            con.Close()
            Exit Sub
        End Try

            ' In the direct-withdrawal mode the single complex-side ledger row is the only one
            ' written; no per-unit rows follow.
            If Label3.Text = "برداشت مستقیم از حساب مجتمع" Then

                Try


                    Dim ds123 As New DataSet
                    Dim cmd123 As New OleDbCommand
                    Dim da123 As New OleDbDataAdapter

                    cmd123.CommandText = "insert into Tbl_cardex ( vahed_id, sarfasl, hazine, variz, tarikh, tozihat, sh_fish, tbl_bank_name_id, TIM ) values (@vahed_id,@sarfasl,@hazine,@variz,@tarikh,@tozihat,@sh_fish,@tbl_bank_name_id,@TIM )"
                    cmd123.Parameters.Clear()
                    ' Complex-side ledger rows use the fixed vahed_id "999999" instead of a unit
                    ' id. hazine carries the full amount and variz is zero.
                    cmd123.Parameters.Add("@vahed_id", OleDbType.WChar).Value = "999999"
                    cmd123.Parameters.Add("@sarfasl", OleDbType.WChar).Value = lbl_sarfasl.Text.ToString
                    cmd123.Parameters.Add("@hazine", OleDbType.WChar).Value = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "").ToString
                    cmd123.Parameters.Add("@variz", OleDbType.WChar).Value = "0"
                    cmd123.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
                    cmd123.Parameters.Add("@tozihat", OleDbType.WChar).Value = "پرداخت از محل حق شارژ-" & lbl_sarfasl.Text & "-" & txt_tozihat.Text.ToString
                    cmd123.Parameters.Add("@sh_fish", OleDbType.WChar).Value = txt_sh_fish.Text.ToString
                    cmd123.Parameters.Add("@tbl_bank_name_id", OleDbType.WChar).Value = lbl_bank_id.Text.ToString
                    cmd123.Parameters.Add("@TIM", OleDbType.WChar).Value = tim
                    connect()
                    cmd123.Connection = con
                    con.Open()
                    cmd123.ExecuteNonQuery()

                    con.Close()
                    MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
                Catch ex As Exception
                    MessageBox.Show("2090" & msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
                    con.Close()
                End Try
                Try
                    Dim ds34 As New DataSet
                    Dim cmd34 As New OleDbCommand
                    Dim da34 As New OleDbDataAdapter

                    connect()

                    ds34.Clear()

                    ' Reads every ledger id in descending order and keeps the first one, the
                    ' largest, as the row just inserted.
                    cmd34.CommandText = "SELECT id From Tbl_cardex order by id desc"

                    cmd34.Parameters.Clear()

                    cmd34.Connection = con
                    da34.SelectCommand = cmd34
                    da34.SelectCommand.Connection = con
                    con.Open()
                    da34.Fill(ds34, "Tbl_cardex")
                    con.Close()
                    sanad_id = ds34.Tables(0).Rows(0).Item(0)


                Catch ex As Exception

                End Try
            Else
                ' In every split mode the full amount is written once against "999999", without
                ' sh_fish, and one row per unit follows.
                Try


                    Dim ds12 As New DataSet
                    Dim cmd12 As New OleDbCommand
                    Dim da12 As New OleDbDataAdapter

                    cmd12.CommandText = "insert into Tbl_cardex ( vahed_id, sarfasl, hazine, variz, tarikh, tozihat, tbl_bank_name_id,TIM ) values (@vahed_id,@sarfasl,@hazine,@variz,@tarikh,@tozihat,@tbl_bank_name_id,@TIM )"
                    cmd12.Parameters.Clear()
                    cmd12.Parameters.Add("@vahed_id", OleDbType.WChar).Value = "999999"
                    cmd12.Parameters.Add("@sarfasl", OleDbType.WChar).Value = lbl_sarfasl.Text.ToString
                    cmd12.Parameters.Add("@hazine", OleDbType.WChar).Value = Replace(Replace(txt_mablagh.Text, ",", ""), "،", "").ToString
                    cmd12.Parameters.Add("@variz", OleDbType.WChar).Value = "0"
                    cmd12.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
                    cmd12.Parameters.Add("@tozihat", OleDbType.WChar).Value = lbl_sarfasl.Text & "-" & txt_tozihat.Text.ToString

                    cmd12.Parameters.Add("@tbl_bank_name_id", OleDbType.WChar).Value = lbl_bank_id.Text.ToString
                    cmd12.Parameters.Add("@TIM", OleDbType.WChar).Value = tim
                    connect()
                    cmd12.Connection = con
                    con.Open()
                    cmd12.ExecuteNonQuery()

                    con.Close()
                    MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
                Catch ex As Exception
                    MessageBox.Show("2091" & msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
                    con.Close()
                End Try
                Try
                    Dim ds34 As New DataSet
                    Dim cmd34 As New OleDbCommand
                    Dim da34 As New OleDbDataAdapter

                    connect()

                    ds34.Clear()

                    cmd34.CommandText = "SELECT id From Tbl_cardex order by id desc"

                    cmd34.Parameters.Clear()

                    cmd34.Connection = con
                    da34.SelectCommand = cmd34
                    da34.SelectCommand.Connection = con
                    con.Open()
                    da34.Fill(ds34, "Tbl_cardex")
                    con.Close()
                    ' This is read before the per-unit rows are inserted, so sanad_id points at
                    ' the "999999" row and not at any unit's row.
                    sanad_id = ds34.Tables(0).Rows(0).Item(0)


                Catch ex As Exception

                End Try
                Try


                    ' Every row of the unit grid is written, checked or not; unchecked units carry
                    ' the 0 share the calculation gave them. A failure part-way leaves the rows
                    ' already inserted in place.
                    For i = 0 To DataGridView1.RowCount - 1
                        Dim ds13 As New DataSet
                        Dim cmd13 As New OleDbCommand
                        Dim da13 As New OleDbDataAdapter

                        cmd13.CommandText = "insert into Tbl_cardex ( vahed_id, sarfasl, hazine, variz, tarikh, tozihat, sh_fish, TIM ) values (@vahed_id,@sarfasl,@hazine,@variz,@tarikh,@tozihat,@sh_fish,@TIM )"
                        cmd13.Parameters.Clear()
                        ' Column 1 is the hidden unit id from tbl_vahed_ha.
                        cmd13.Parameters.Add("@vahed_id", OleDbType.WChar).Value = DataGridView1.Item(1, i).Value.ToString
                        cmd13.Parameters.Add("@sarfasl", OleDbType.WChar).Value = lbl_sarfasl.Text.ToString
                        ' The share is written as the text of the cell value, which may carry a
                        ' fraction; N0 affects only the display.
                        cmd13.Parameters.Add("@hazine", OleDbType.WChar).Value = Replace(Replace(DataGridView1.Item(13, i).Value, ",", ""), "،", "").ToString
                        cmd13.Parameters.Add("@variz", OleDbType.WChar).Value = "0"
                        cmd13.Parameters.Add("@tarikh", OleDbType.WChar).Value = txt_date.Text.ToString
                        cmd13.Parameters.Add("@tozihat", OleDbType.WChar).Value = txt_tozihat.Text.ToString
                        cmd13.Parameters.Add("@sh_fish", OleDbType.WChar).Value = txt_sh_fish.Text.ToString
                        cmd13.Parameters.Add("@TIM", OleDbType.WChar).Value = tim

                        connect()
                        cmd13.Connection = con
                        con.Open()
                        cmd13.ExecuteNonQuery()

                        con.Close()

                    Next

                    MessageBox.Show(msg_str.save_msg, msg_str.title_msg_info)
                Catch ex As Exception
                    MessageBox.Show("2092" & msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
                    con.Close()
                End Try
            End If

            ' Index 1 of ComboBox1 passes the save to check_sabt, prefilled with the complex name,
            ' the date, a heading-and-amount caption and sanad_id.
            If ComboBox1.SelectedIndex = 1 Then
                check_sabt.Show()
                check_sabt.Focus()
                check_sabt.txt_sader.Text = main.lbl_name_mojtame.Text
                check_sabt.txt_date.Text = txt_date.Text
                check_sabt.lbl_sanad_moshakhasat.Text = lbl_sarfasl.Text & " به مبلغ:" & txt_mablagh.Text
                check_sabt.lbl_sanad_id.Text = sanad_id
            End If

            ' Reloads with every unit checked and every share zeroed, ready for the next entry.
            load_data()
        End If
    End Sub

    ''' <summary>
    ''' Runs on double-click despite its name. After confirmation it deletes the expense, then every
    ''' ledger row stamped with the same sarfasl and TIM. That covers the "999999" row and all
    ''' per-unit rows of that save.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellDoubleClick
        Dim row_index As Integer
        row_index = DataGridView2.CurrentRow.Index
        Dim mybuton As Integer

        mybuton = MsgBox("آیا مایل به حذف اطلاعات سرفصل " & DataGridView2.Item(1, row_index).Value & " مورخ " & DataGridView2.Item(2, row_index).Value & " میباشید؟ ", MsgBoxStyle.OkCancel, msg_str.title_msg_buzz)
        If mybuton = MsgBoxResult.Ok Then
            Try
            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim da As New OleDbDataAdapter

            ' One command object serves both deletes. Parameters.Clear between them keeps the
            ' positional order matching each statement.
            cmd.CommandText = "DELETE from tbl_hazine  where sarfasl=@sarfasl and TIM=@TIM"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = DataGridView2.Item(1, row_index).Value.ToString
            cmd.Parameters.Add("@TIM", OleDbType.WChar).Value = DataGridView2.Item(6, row_index).Value.ToString
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()

            con.Close()

            cmd.CommandText = "DELETE from Tbl_cardex  where sarfasl=@sarfasl and TIM=@TIM"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@sarfasl", OleDbType.WChar).Value = DataGridView2.Item(1, row_index).Value.ToString
            cmd.Parameters.Add("@TIM", OleDbType.WChar).Value = DataGridView2.Item(6, row_index).Value.ToString
            connect()
            cmd.Connection = con
            con.Open()
            cmd.ExecuteNonQuery()

            con.Close()
            MessageBox.Show(msg_str.del_ok, msg_str.title_msg_info)

            load_hazine_ha()
            Catch ex As Exception
                MessageBox.Show(msg_str.error_msg & Environment.NewLine & ex.Message, msg_str.title_msg_info)
                con.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Each keystroke in either search box queries the database again.
    ''' </summary>
    Private Sub txt_s_sarfasl_TextChanged(sender As Object, e As EventArgs) Handles txt_s_sarfasl.TextChanged
        load_hazine_ha()
    End Sub

    Private Sub txt_s_date_TextChanged(sender As Object, e As EventArgs) Handles txt_s_date.TextChanged
        load_hazine_ha()
    End Sub

    ''' <summary>
    ''' Shows the bank_search form and gives it focus; the save reads the bank id from lbl_bank_id.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        bank_search.Show()
        bank_search.Focus()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        For I = 0 To DataGridView1.RowCount - 1
            DataGridView1.Item(0, I).Value = (True)
            DataGridView1.Rows.Item(I).Cells(13).Value = 0
        Next
        Try
            ' This checks every unit and recalculates at once. Button6 only unchecks units and
            ' zeroes shares, without recalculating. A calculation disabled the button, and
            ' PerformClick does nothing on a disabled button.
            btn_mohasebe.Enabled = True
            btn_mohasebe.PerformClick()
        Catch ex As Exception

        End Try

        
    End Sub

    ''' <summary>
    ''' Unchecks every unit and zeroes its share without recalculating.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        For I = 0 To DataGridView1.RowCount - 1
            DataGridView1.Item(0, I).Value = (False)
            DataGridView1.Rows.Item(I).Cells(13).Value = 0
        Next
    End Sub

    ''' <summary>
    ''' Handles TextChanged despite its name. Every total written to lbl_jam_kol is redisplayed as a
    ''' grouped whole number, which the rounding loop relies on when it compares texts.
    ''' </summary>
    Private Sub lbl_jam_kol_Click(sender As Object, e As EventArgs) Handles lbl_jam_kol.TextChanged
        lbl_jam_kol.Text = FormatNumber(lbl_jam_kol.Text, 0)
    End Sub
End Class
