<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class check_sabt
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.btn_edit = New System.Windows.Forms.Button()
        Me.btn_del = New System.Windows.Forms.Button()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl_sum = New System.Windows.Forms.Label()
        Me.txt_date = New System.Windows.Forms.MaskedTextBox()
        Me.txt_bank = New System.Windows.Forms.TextBox()
        Me.txt_mablagh = New System.Windows.Forms.TextBox()
        Me.txt_sader = New System.Windows.Forms.TextBox()
        Me.txt_daryaft = New System.Windows.Forms.TextBox()
        Me.txt_tozih = New System.Windows.Forms.TextBox()
        Me.lbl_sanad_moshakhasat = New System.Windows.Forms.Label()
        Me.lbl_sanad_id = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(504, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "تاریخ سررسید:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(504, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 21)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "نام بانک/موسسه:"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(504, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 21)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "مبلغ:"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(504, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 21)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "شناسه سند مربوطه:"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(504, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 21)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "صادر کننده چک:"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(504, 163)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 21)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "دریافت کننده چک:"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(504, 193)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 21)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "توضیحات:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(5, 225)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 28
        Me.DataGridView1.Size = New System.Drawing.Size(633, 202)
        Me.DataGridView1.TabIndex = 7
        Me.DataGridView1.TabStop = False
        '
        'btn_edit
        '
        Me.btn_edit.BackgroundImage = My.Resources.Resources.rules_icon
        Me.btn_edit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_edit.Enabled = False
        Me.btn_edit.Location = New System.Drawing.Point(42, 184)
        Me.btn_edit.Name = "btn_edit"
        Me.btn_edit.Size = New System.Drawing.Size(38, 35)
        Me.btn_edit.TabIndex = 18
        Me.btn_edit.UseVisualStyleBackColor = True
        '
        'btn_del
        '
        Me.btn_del.BackgroundImage = My.Resources.Resources.Trash_empty_icon
        Me.btn_del.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_del.Enabled = False
        Me.btn_del.Location = New System.Drawing.Point(5, 184)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(38, 35)
        Me.btn_del.TabIndex = 19
        Me.btn_del.UseVisualStyleBackColor = True
        '
        'btn_save
        '
        Me.btn_save.BackgroundImage = My.Resources.Resources.save_data
        Me.btn_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_save.Location = New System.Drawing.Point(80, 184)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(38, 35)
        Me.btn_save.TabIndex = 17
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(557, 434)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 21)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "جمع مبلغ:"
        '
        'lbl_sum
        '
        Me.lbl_sum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_sum.Location = New System.Drawing.Point(297, 433)
        Me.lbl_sum.Name = "lbl_sum"
        Me.lbl_sum.Size = New System.Drawing.Size(254, 21)
        Me.lbl_sum.TabIndex = 21
        Me.lbl_sum.Text = "000"
        '
        'txt_date
        '
        Me.txt_date.Location = New System.Drawing.Point(386, 40)
        Me.txt_date.Mask = "0000/00/00"
        Me.txt_date.Name = "txt_date"
        Me.txt_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_date.Size = New System.Drawing.Size(115, 28)
        Me.txt_date.TabIndex = 1
        Me.txt_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_bank
        '
        Me.txt_bank.Location = New System.Drawing.Point(275, 70)
        Me.txt_bank.Name = "txt_bank"
        Me.txt_bank.Size = New System.Drawing.Size(226, 28)
        Me.txt_bank.TabIndex = 2
        '
        'txt_mablagh
        '
        Me.txt_mablagh.Location = New System.Drawing.Point(275, 100)
        Me.txt_mablagh.Name = "txt_mablagh"
        Me.txt_mablagh.Size = New System.Drawing.Size(226, 28)
        Me.txt_mablagh.TabIndex = 3
        '
        'txt_sader
        '
        Me.txt_sader.Location = New System.Drawing.Point(275, 131)
        Me.txt_sader.Name = "txt_sader"
        Me.txt_sader.Size = New System.Drawing.Size(226, 28)
        Me.txt_sader.TabIndex = 4
        '
        'txt_daryaft
        '
        Me.txt_daryaft.Location = New System.Drawing.Point(275, 161)
        Me.txt_daryaft.Name = "txt_daryaft"
        Me.txt_daryaft.Size = New System.Drawing.Size(226, 28)
        Me.txt_daryaft.TabIndex = 5
        '
        'txt_tozih
        '
        Me.txt_tozih.Location = New System.Drawing.Point(124, 191)
        Me.txt_tozih.Name = "txt_tozih"
        Me.txt_tozih.Size = New System.Drawing.Size(377, 28)
        Me.txt_tozih.TabIndex = 6
        '
        'lbl_sanad_moshakhasat
        '
        Me.lbl_sanad_moshakhasat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_sanad_moshakhasat.Location = New System.Drawing.Point(-2, 9)
        Me.lbl_sanad_moshakhasat.Name = "lbl_sanad_moshakhasat"
        Me.lbl_sanad_moshakhasat.Size = New System.Drawing.Size(402, 17)
        Me.lbl_sanad_moshakhasat.TabIndex = 30
        Me.lbl_sanad_moshakhasat.Text = "-"
        '
        'lbl_sanad_id
        '
        Me.lbl_sanad_id.Location = New System.Drawing.Point(434, 6)
        Me.lbl_sanad_id.Name = "lbl_sanad_id"
        Me.lbl_sanad_id.Size = New System.Drawing.Size(67, 28)
        Me.lbl_sanad_id.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(403, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(29, 23)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'check_sabt
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(642, 460)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lbl_sanad_id)
        Me.Controls.Add(Me.lbl_sanad_moshakhasat)
        Me.Controls.Add(Me.txt_tozih)
        Me.Controls.Add(Me.txt_sader)
        Me.Controls.Add(Me.txt_daryaft)
        Me.Controls.Add(Me.txt_mablagh)
        Me.Controls.Add(Me.txt_bank)
        Me.Controls.Add(Me.txt_date)
        Me.Controls.Add(Me.lbl_sum)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btn_edit)
        Me.Controls.Add(Me.btn_del)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("B Mitra", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximumSize = New System.Drawing.Size(658, 499)
        Me.MinimumSize = New System.Drawing.Size(658, 499)
        Me.Name = "check_sabt"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ثبت اطلاعات چک ها"
        Me.TopMost = True
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btn_edit As System.Windows.Forms.Button
    Friend WithEvents btn_del As System.Windows.Forms.Button
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_sum As System.Windows.Forms.Label
    Friend WithEvents txt_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_bank As System.Windows.Forms.TextBox
    Friend WithEvents txt_mablagh As System.Windows.Forms.TextBox
    Friend WithEvents txt_sader As System.Windows.Forms.TextBox
    Friend WithEvents txt_daryaft As System.Windows.Forms.TextBox
    Friend WithEvents txt_tozih As System.Windows.Forms.TextBox
    Friend WithEvents lbl_sanad_moshakhasat As System.Windows.Forms.Label
    Friend WithEvents lbl_sanad_id As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
