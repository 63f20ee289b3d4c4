<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daramadha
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
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Me.Button1 = New System.Windows.Forms.Button
    Me.Button5 = New System.Windows.Forms.Button
    Me.lbl_sarfasl = New System.Windows.Forms.Label
    Me.Button4 = New System.Windows.Forms.Button
    Me.lbl_bank_name = New System.Windows.Forms.Label
    Me.lbl_bank_id = New System.Windows.Forms.Label
    Me.Label12 = New System.Windows.Forms.Label
    Me.Label3 = New System.Windows.Forms.Label
    Me.txt_sh_fish = New System.Windows.Forms.TextBox
    Me.btn_sabt = New System.Windows.Forms.Button
    Me.lbl_s_hazine = New System.Windows.Forms.Label
    Me.Label5 = New System.Windows.Forms.Label
    Me.Label7 = New System.Windows.Forms.Label
    Me.Label8 = New System.Windows.Forms.Label
    Me.DataGridView1 = New System.Windows.Forms.DataGridView
    Me.txt_date = New System.Windows.Forms.MaskedTextBox
    Me.txt_mablagh = New System.Windows.Forms.TextBox
    Me.Label6 = New System.Windows.Forms.Label
    Me.txt_tozihat = New System.Windows.Forms.TextBox
    CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Button1
    '
    Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button1.Location = New System.Drawing.Point(648, 12)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(111, 32)
    Me.Button1.TabIndex = 0
    Me.Button1.Text = "انتخاب سرفصل"
    Me.Button1.UseVisualStyleBackColor = True
    '
    'Button5
    '
    Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button5.BackgroundImage = My.Resources.Resources.add_icon
    Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
    Me.Button5.Font = New System.Drawing.Font("Tahoma", 8.0!)
    Me.Button5.Location = New System.Drawing.Point(765, 15)
    Me.Button5.Name = "Button5"
    Me.Button5.Size = New System.Drawing.Size(27, 27)
    Me.Button5.TabIndex = 51
    Me.Button5.TabStop = False
    Me.Button5.UseVisualStyleBackColor = True
    '
    'lbl_sarfasl
    '
    Me.lbl_sarfasl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lbl_sarfasl.Location = New System.Drawing.Point(5, 20)
    Me.lbl_sarfasl.Name = "lbl_sarfasl"
    Me.lbl_sarfasl.Size = New System.Drawing.Size(637, 21)
    Me.lbl_sarfasl.TabIndex = 52
    Me.lbl_sarfasl.Text = "---"
    '
    'Button4
    '
    Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button4.Location = New System.Drawing.Point(728, 54)
    Me.Button4.Name = "Button4"
    Me.Button4.Size = New System.Drawing.Size(31, 19)
    Me.Button4.TabIndex = 1
    Me.Button4.Text = ":::"
    Me.Button4.UseVisualStyleBackColor = True
    '
    'lbl_bank_name
    '
    Me.lbl_bank_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lbl_bank_name.Location = New System.Drawing.Point(436, 53)
    Me.lbl_bank_name.Name = "lbl_bank_name"
    Me.lbl_bank_name.Size = New System.Drawing.Size(239, 18)
    Me.lbl_bank_name.TabIndex = 71
    Me.lbl_bank_name.Text = "صندوق"
    '
    'lbl_bank_id
    '
    Me.lbl_bank_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lbl_bank_id.Location = New System.Drawing.Point(681, 53)
    Me.lbl_bank_id.Name = "lbl_bank_id"
    Me.lbl_bank_id.Size = New System.Drawing.Size(39, 18)
    Me.lbl_bank_id.TabIndex = 70
    Me.lbl_bank_id.Text = "1"
    '
    'Label12
    '
    Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label12.Location = New System.Drawing.Point(765, 53)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(53, 18)
    Me.Label12.TabIndex = 69
    Me.Label12.Text = "حساب:"
    '
    'Label3
    '
    Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label3.Location = New System.Drawing.Point(766, 169)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(92, 18)
    Me.Label3.TabIndex = 67
    Me.Label3.Text = "ش فیش/چک:"
    '
    'txt_sh_fish
    '
    Me.txt_sh_fish.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txt_sh_fish.Location = New System.Drawing.Point(596, 166)
    Me.txt_sh_fish.Margin = New System.Windows.Forms.Padding(4)
    Me.txt_sh_fish.MaxLength = 100
    Me.txt_sh_fish.Name = "txt_sh_fish"
    Me.txt_sh_fish.Size = New System.Drawing.Size(163, 28)
    Me.txt_sh_fish.TabIndex = 5
    '
    'btn_sabt
    '
    Me.btn_sabt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btn_sabt.BackgroundImage = My.Resources.Resources.btn_1
    Me.btn_sabt.Location = New System.Drawing.Point(444, 159)
    Me.btn_sabt.Name = "btn_sabt"
    Me.btn_sabt.Size = New System.Drawing.Size(105, 35)
    Me.btn_sabt.TabIndex = 6
    Me.btn_sabt.Text = "ثبت"
    Me.btn_sabt.UseVisualStyleBackColor = True
    '
    'lbl_s_hazine
    '
    Me.lbl_s_hazine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.lbl_s_hazine.ForeColor = System.Drawing.Color.Maroon
    Me.lbl_s_hazine.Location = New System.Drawing.Point(7, 446)
    Me.lbl_s_hazine.Name = "lbl_s_hazine"
    Me.lbl_s_hazine.Size = New System.Drawing.Size(155, 18)
    Me.lbl_s_hazine.TabIndex = 63
    Me.lbl_s_hazine.Text = "0"
    '
    'Label5
    '
    Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label5.Location = New System.Drawing.Point(766, 110)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(41, 18)
    Me.Label5.TabIndex = 61
    Me.Label5.Text = "مبلغ:"
    '
    'Label7
    '
    Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label7.Location = New System.Drawing.Point(765, 82)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(41, 18)
    Me.Label7.TabIndex = 60
    Me.Label7.Text = "تاریخ:"
    '
    'Label8
    '
    Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.Label8.ForeColor = System.Drawing.Color.Maroon
    Me.Label8.Location = New System.Drawing.Point(168, 446)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(45, 18)
    Me.Label8.TabIndex = 54
    Me.Label8.Text = "جمع:"
    '
    'DataGridView1
    '
    Me.DataGridView1.AllowUserToAddRows = False
    Me.DataGridView1.AllowUserToDeleteRows = False
    DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(130, Byte), Integer))
    Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
    Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
    Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(183, Byte), Integer))
    Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DataGridView1.Location = New System.Drawing.Point(5, 200)
    Me.DataGridView1.Name = "DataGridView1"
    Me.DataGridView1.ReadOnly = True
    Me.DataGridView1.RowTemplate.Height = 28
    Me.DataGridView1.Size = New System.Drawing.Size(850, 243)
    Me.DataGridView1.TabIndex = 58
    Me.DataGridView1.TabStop = False
    '
    'txt_date
    '
    Me.txt_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txt_date.Location = New System.Drawing.Point(596, 80)
    Me.txt_date.Mask = "0000/00/00"
    Me.txt_date.Name = "txt_date"
    Me.txt_date.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txt_date.Size = New System.Drawing.Size(163, 28)
    Me.txt_date.TabIndex = 2
    Me.txt_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'txt_mablagh
    '
    Me.txt_mablagh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txt_mablagh.Location = New System.Drawing.Point(596, 108)
    Me.txt_mablagh.Margin = New System.Windows.Forms.Padding(4)
    Me.txt_mablagh.Name = "txt_mablagh"
    Me.txt_mablagh.Size = New System.Drawing.Size(163, 28)
    Me.txt_mablagh.TabIndex = 3
    '
    'Label6
    '
    Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label6.Location = New System.Drawing.Point(766, 140)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(65, 18)
    Me.Label6.TabIndex = 73
    Me.Label6.Text = "توضیحات:"
    '
    'txt_tozihat
    '
    Me.txt_tozihat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txt_tozihat.Location = New System.Drawing.Point(596, 137)
    Me.txt_tozihat.Margin = New System.Windows.Forms.Padding(4)
    Me.txt_tozihat.MaxLength = 100
    Me.txt_tozihat.Name = "txt_tozihat"
    Me.txt_tozihat.Size = New System.Drawing.Size(163, 28)
    Me.txt_tozihat.TabIndex = 4
    '
    'daramadha
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 21.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(198, Byte), Integer))
    Me.ClientSize = New System.Drawing.Size(862, 469)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.txt_tozihat)
    Me.Controls.Add(Me.Button4)
    Me.Controls.Add(Me.lbl_bank_name)
    Me.Controls.Add(Me.lbl_bank_id)
    Me.Controls.Add(Me.Label12)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.txt_sh_fish)
    Me.Controls.Add(Me.btn_sabt)
    Me.Controls.Add(Me.lbl_s_hazine)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.Label8)
    Me.Controls.Add(Me.DataGridView1)
    Me.Controls.Add(Me.txt_date)
    Me.Controls.Add(Me.txt_mablagh)
    Me.Controls.Add(Me.lbl_sarfasl)
    Me.Controls.Add(Me.Button5)
    Me.Controls.Add(Me.Button1)
    Me.Font = New System.Drawing.Font("B Mitra", 10.25!, System.Drawing.FontStyle.Bold)
    Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Name = "daramadha"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "ثبت درآمد های دارای سرفصل"
    CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents Button5 As System.Windows.Forms.Button
  Friend WithEvents lbl_sarfasl As System.Windows.Forms.Label
  Friend WithEvents Button4 As System.Windows.Forms.Button
  Friend WithEvents lbl_bank_name As System.Windows.Forms.Label
  Friend WithEvents lbl_bank_id As System.Windows.Forms.Label
  Friend WithEvents Label12 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents txt_sh_fish As System.Windows.Forms.TextBox
  Friend WithEvents btn_sabt As System.Windows.Forms.Button
  Friend WithEvents lbl_s_hazine As System.Windows.Forms.Label
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
  Friend WithEvents txt_date As System.Windows.Forms.MaskedTextBox
  Friend WithEvents txt_mablagh As System.Windows.Forms.TextBox
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents txt_tozihat As System.Windows.Forms.TextBox
End Class
