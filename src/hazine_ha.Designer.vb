<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class hazine_ha
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_sarfasl = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_sahm_darsad = New System.Windows.Forms.Label()
        Me.txt_date = New System.Windows.Forms.MaskedTextBox()
        Me.txt_tozihat = New System.Windows.Forms.TextBox()
        Me.txt_mablagh = New System.Windows.Forms.TextBox()
        Me.btn_mohasebe = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.lbl_sum_s = New System.Windows.Forms.Label()
        Me.lbl_sum_p = New System.Windows.Forms.Label()
        Me.lbl_p = New System.Windows.Forms.Label()
        Me.lbl_k = New System.Windows.Forms.Label()
        Me.lbl_s_p = New System.Windows.Forms.Label()
        Me.lbl_sk = New System.Windows.Forms.Label()
        Me.lbl_jam_kol = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.lbl_bank_name = New System.Windows.Forms.Label()
        Me.lbl_bank_id = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txt_s_sarfasl = New System.Windows.Forms.TextBox()
        Me.txt_s_date = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_sh_fish = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(843, 6)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 32)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "انتخاب سرفصل"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(576, -19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_sarfasl
        '
        Me.lbl_sarfasl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_sarfasl.Location = New System.Drawing.Point(609, 14)
        Me.lbl_sarfasl.Name = "lbl_sarfasl"
        Me.lbl_sarfasl.Size = New System.Drawing.Size(233, 19)
        Me.lbl_sarfasl.TabIndex = 2
        Me.lbl_sarfasl.Text = "0"
        Me.lbl_sarfasl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(397, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(134, 19)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "0"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(215, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 19)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "0"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_sahm_darsad
        '
        Me.lbl_sahm_darsad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_sahm_darsad.ForeColor = System.Drawing.Color.DimGray
        Me.lbl_sahm_darsad.Location = New System.Drawing.Point(5, 13)
        Me.lbl_sahm_darsad.Name = "lbl_sahm_darsad"
        Me.lbl_sahm_darsad.Size = New System.Drawing.Size(58, 19)
        Me.lbl_sahm_darsad.TabIndex = 6
        Me.lbl_sahm_darsad.Text = "0"
        Me.lbl_sahm_darsad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_date
        '
        Me.txt_date.Location = New System.Drawing.Point(860, 70)
        Me.txt_date.Mask = "0000/00/00"
        Me.txt_date.Name = "txt_date"
        Me.txt_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_date.Size = New System.Drawing.Size(97, 28)
        Me.txt_date.TabIndex = 7
        Me.txt_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_tozihat
        '
        Me.txt_tozihat.Location = New System.Drawing.Point(503, 70)
        Me.txt_tozihat.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_tozihat.MaxLength = 100
        Me.txt_tozihat.Name = "txt_tozihat"
        Me.txt_tozihat.Size = New System.Drawing.Size(207, 28)
        Me.txt_tozihat.TabIndex = 9
        '
        'txt_mablagh
        '
        Me.txt_mablagh.Location = New System.Drawing.Point(713, 70)
        Me.txt_mablagh.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_mablagh.Name = "txt_mablagh"
        Me.txt_mablagh.Size = New System.Drawing.Size(144, 28)
        Me.txt_mablagh.TabIndex = 8
        '
        'btn_mohasebe
        '
        Me.btn_mohasebe.Location = New System.Drawing.Point(271, 68)
        Me.btn_mohasebe.Name = "btn_mohasebe"
        Me.btn_mohasebe.Size = New System.Drawing.Size(75, 26)
        Me.btn_mohasebe.TabIndex = 11
        Me.btn_mohasebe.Text = "محاسبه"
        Me.btn_mohasebe.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DataGridView1.GridColor = System.Drawing.Color.Olive
        Me.DataGridView1.Location = New System.Drawing.Point(8, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 28
        Me.DataGridView1.Size = New System.Drawing.Size(960, 158)
        Me.DataGridView1.TabIndex = 11
        Me.DataGridView1.TabStop = False
        '
        'Column1
        '
        Me.Column1.FillWeight = 30.0!
        Me.Column1.HeaderText = "√"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 30
        '
        'lbl_sum_s
        '
        Me.lbl_sum_s.Location = New System.Drawing.Point(628, 567)
        Me.lbl_sum_s.Name = "lbl_sum_s"
        Me.lbl_sum_s.Size = New System.Drawing.Size(62, 19)
        Me.lbl_sum_s.TabIndex = 13
        Me.lbl_sum_s.Text = "0"
        '
        'lbl_sum_p
        '
        Me.lbl_sum_p.Location = New System.Drawing.Point(593, 184)
        Me.lbl_sum_p.Name = "lbl_sum_p"
        Me.lbl_sum_p.Size = New System.Drawing.Size(88, 19)
        Me.lbl_sum_p.TabIndex = 14
        Me.lbl_sum_p.Text = "0"
        '
        'lbl_p
        '
        Me.lbl_p.Location = New System.Drawing.Point(444, 564)
        Me.lbl_p.Name = "lbl_p"
        Me.lbl_p.Size = New System.Drawing.Size(88, 19)
        Me.lbl_p.TabIndex = 15
        Me.lbl_p.Text = "0"
        '
        'lbl_k
        '
        Me.lbl_k.Location = New System.Drawing.Point(444, 583)
        Me.lbl_k.Name = "lbl_k"
        Me.lbl_k.Size = New System.Drawing.Size(88, 19)
        Me.lbl_k.TabIndex = 16
        Me.lbl_k.Text = "0"
        '
        'lbl_s_p
        '
        Me.lbl_s_p.Location = New System.Drawing.Point(628, 592)
        Me.lbl_s_p.Name = "lbl_s_p"
        Me.lbl_s_p.Size = New System.Drawing.Size(62, 19)
        Me.lbl_s_p.TabIndex = 18
        Me.lbl_s_p.Text = "0"
        '
        'lbl_sk
        '
        Me.lbl_sk.Location = New System.Drawing.Point(628, 566)
        Me.lbl_sk.Name = "lbl_sk"
        Me.lbl_sk.Size = New System.Drawing.Size(62, 19)
        Me.lbl_sk.TabIndex = 19
        Me.lbl_sk.Text = "0"
        '
        'lbl_jam_kol
        '
        Me.lbl_jam_kol.Location = New System.Drawing.Point(8, 175)
        Me.lbl_jam_kol.Name = "lbl_jam_kol"
        Me.lbl_jam_kol.Size = New System.Drawing.Size(144, 21)
        Me.lbl_jam_kol.TabIndex = 17
        Me.lbl_jam_kol.Text = "0"
        Me.lbl_jam_kol.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(532, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 21)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "نوع تقسیم:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(310, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 21)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "محل تقسیم:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(64, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(117, 21)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "درصد سهم واحد خالی:"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(158, 175)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 21)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "جمع:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.lbl_bank_name)
        Me.GroupBox1.Controls.Add(Me.lbl_bank_id)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.lbl_jam_kol)
        Me.GroupBox1.Controls.Add(Me.lbl_sum_p)
        Me.GroupBox1.Location = New System.Drawing.Point(-2, 89)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(974, 266)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"نقدی", "با چک"})
        Me.ComboBox1.Location = New System.Drawing.Point(790, 205)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(85, 29)
        Me.ComboBox1.TabIndex = 50
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(881, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 18)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "نوع پرداخت:"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(690, 209)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(31, 19)
        Me.Button4.TabIndex = 45
        Me.Button4.Text = ":::"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'lbl_bank_name
        '
        Me.lbl_bank_name.Location = New System.Drawing.Point(159, 208)
        Me.lbl_bank_name.Name = "lbl_bank_name"
        Me.lbl_bank_name.Size = New System.Drawing.Size(478, 18)
        Me.lbl_bank_name.TabIndex = 48
        Me.lbl_bank_name.Text = "صندوق"
        '
        'lbl_bank_id
        '
        Me.lbl_bank_id.Location = New System.Drawing.Point(643, 208)
        Me.lbl_bank_id.Name = "lbl_bank_id"
        Me.lbl_bank_id.Size = New System.Drawing.Size(39, 18)
        Me.lbl_bank_id.TabIndex = 47
        Me.lbl_bank_id.Text = "1"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(727, 208)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 18)
        Me.Label17.TabIndex = 46
        Me.Label17.Text = "حساب:"
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.btn_1
        Me.Button3.Enabled = False
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(6, 198)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(147, 36)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "ثبت"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(700, 328)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(133, 21)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "برای حذف دابل کلیک نمایید"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(825, 328)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 21)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "هزینه های ثبت شده:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.Azure
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.GridColor = System.Drawing.Color.Olive
        Me.DataGridView2.Location = New System.Drawing.Point(0, 386)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowTemplate.Height = 28
        Me.DataGridView2.Size = New System.Drawing.Size(969, 171)
        Me.DataGridView2.TabIndex = 25
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label12.ForeColor = System.Drawing.Color.Purple
        Me.Label12.Location = New System.Drawing.Point(893, 53)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "تاریخ"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label13.ForeColor = System.Drawing.Color.Purple
        Me.Label13.Location = New System.Drawing.Point(766, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(27, 13)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "مبلغ"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label14.ForeColor = System.Drawing.Color.Purple
        Me.Label14.Location = New System.Drawing.Point(577, 53)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 13)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "توضیحات"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label15.ForeColor = System.Drawing.Color.Purple
        Me.Label15.Location = New System.Drawing.Point(-2, 36)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(1039, 13)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "____________________________________________________________________________________________________________________________________________________________________________"
        '
        'txt_s_sarfasl
        '
        Me.txt_s_sarfasl.Location = New System.Drawing.Point(766, 357)
        Me.txt_s_sarfasl.Name = "txt_s_sarfasl"
        Me.txt_s_sarfasl.Size = New System.Drawing.Size(152, 28)
        Me.txt_s_sarfasl.TabIndex = 28
        '
        'txt_s_date
        '
        Me.txt_s_date.Location = New System.Drawing.Point(662, 357)
        Me.txt_s_date.Name = "txt_s_date"
        Me.txt_s_date.Size = New System.Drawing.Size(99, 28)
        Me.txt_s_date.TabIndex = 30
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label16.ForeColor = System.Drawing.Color.Purple
        Me.Label16.Location = New System.Drawing.Point(396, 53)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 13)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "ش فیش/چک"
        '
        'txt_sh_fish
        '
        Me.txt_sh_fish.Location = New System.Drawing.Point(353, 70)
        Me.txt_sh_fish.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_sh_fish.MaxLength = 100
        Me.txt_sh_fish.Name = "txt_sh_fish"
        Me.txt_sh_fish.Size = New System.Drawing.Size(147, 28)
        Me.txt_sh_fish.TabIndex = 10
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(117, 68)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(95, 26)
        Me.Button5.TabIndex = 32
        Me.Button5.Text = "انتخاب همه"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(6, 68)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(106, 26)
        Me.Button6.TabIndex = 33
        Me.Button6.Text = "انتخاب هیچکس"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'hazine_ha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(969, 561)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.txt_sh_fish)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txt_s_date)
        Me.Controls.Add(Me.txt_s_sarfasl)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_sk)
        Me.Controls.Add(Me.lbl_s_p)
        Me.Controls.Add(Me.lbl_k)
        Me.Controls.Add(Me.lbl_p)
        Me.Controls.Add(Me.lbl_sum_s)
        Me.Controls.Add(Me.btn_mohasebe)
        Me.Controls.Add(Me.txt_date)
        Me.Controls.Add(Me.txt_tozihat)
        Me.Controls.Add(Me.txt_mablagh)
        Me.Controls.Add(Me.lbl_sahm_darsad)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_sarfasl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("B Mitra", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximumSize = New System.Drawing.Size(985, 600)
        Me.MinimumSize = New System.Drawing.Size(985, 600)
        Me.Name = "hazine_ha"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ثبت هزینه های ساختمان"
        Me.TopMost = True
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_sarfasl As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_sahm_darsad As System.Windows.Forms.Label
    Friend WithEvents txt_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_tozihat As System.Windows.Forms.TextBox
    Friend WithEvents txt_mablagh As System.Windows.Forms.TextBox
    Friend WithEvents btn_mohasebe As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lbl_sum_s As System.Windows.Forms.Label
    Friend WithEvents lbl_sum_p As System.Windows.Forms.Label
    Friend WithEvents lbl_p As System.Windows.Forms.Label
    Friend WithEvents lbl_k As System.Windows.Forms.Label
    Friend WithEvents lbl_s_p As System.Windows.Forms.Label
    Friend WithEvents lbl_sk As System.Windows.Forms.Label
    Friend WithEvents lbl_jam_kol As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txt_s_sarfasl As System.Windows.Forms.TextBox
    Friend WithEvents txt_s_date As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txt_sh_fish As System.Windows.Forms.TextBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents lbl_bank_name As System.Windows.Forms.Label
    Friend WithEvents lbl_bank_id As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
