<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mande_bank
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lbl_bank_id = New System.Windows.Forms.Label()
        Me.lbl_bank_name = New System.Windows.Forms.Label()
        Me.btn_bank = New System.Windows.Forms.Button()
        Me.lbl_sh_hesab = New System.Windows.Forms.Label()
        Me.lbl_mande_bank = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btn_sabt = New System.Windows.Forms.Button()
        Me.txt_date = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_bank_id
        '
        Me.lbl_bank_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_bank_id.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_bank_id.Location = New System.Drawing.Point(116, 3)
        Me.lbl_bank_id.Name = "lbl_bank_id"
        Me.lbl_bank_id.Size = New System.Drawing.Size(51, 20)
        Me.lbl_bank_id.TabIndex = 27
        Me.lbl_bank_id.Text = "1"
        '
        'lbl_bank_name
        '
        Me.lbl_bank_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_bank_name.Location = New System.Drawing.Point(274, 42)
        Me.lbl_bank_name.Name = "lbl_bank_name"
        Me.lbl_bank_name.Size = New System.Drawing.Size(283, 18)
        Me.lbl_bank_name.TabIndex = 26
        Me.lbl_bank_name.Text = "حساب پیش فرض"
        '
        'btn_bank
        '
        Me.btn_bank.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_bank.Location = New System.Drawing.Point(716, 36)
        Me.btn_bank.Name = "btn_bank"
        Me.btn_bank.Size = New System.Drawing.Size(149, 28)
        Me.btn_bank.TabIndex = 25
        Me.btn_bank.Text = "جستجوی حساب"
        Me.btn_bank.UseVisualStyleBackColor = True
        '
        'lbl_sh_hesab
        '
        Me.lbl_sh_hesab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_sh_hesab.Location = New System.Drawing.Point(563, 42)
        Me.lbl_sh_hesab.Name = "lbl_sh_hesab"
        Me.lbl_sh_hesab.Size = New System.Drawing.Size(141, 18)
        Me.lbl_sh_hesab.TabIndex = 28
        Me.lbl_sh_hesab.Text = "0"
        '
        'lbl_mande_bank
        '
        Me.lbl_mande_bank.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_mande_bank.Location = New System.Drawing.Point(504, 453)
        Me.lbl_mande_bank.Name = "lbl_mande_bank"
        Me.lbl_mande_bank.Size = New System.Drawing.Size(279, 24)
        Me.lbl_mande_bank.TabIndex = 30
        Me.lbl_mande_bank.Text = "0"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("B Mitra", 10.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(3, 67)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 40
        Me.DataGridView1.Size = New System.Drawing.Size(866, 383)
        Me.DataGridView1.TabIndex = 29
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(789, 455)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 18)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "مانده کل:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.Location = New System.Drawing.Point(294, 456)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 18)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = " تعداد تراکنش:"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.Location = New System.Drawing.Point(163, 454)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 20)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "0"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(3, 36)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 28)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "چاپ"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Location = New System.Drawing.Point(557, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(305, 18)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "مانده حساب از تاریخ:                                تا تاریخ:"
        '
        'btn_sabt
        '
        Me.btn_sabt.BackgroundImage = My.Resources.Resources.btn_1
        Me.btn_sabt.Location = New System.Drawing.Point(80, 36)
        Me.btn_sabt.Name = "btn_sabt"
        Me.btn_sabt.Size = New System.Drawing.Size(49, 28)
        Me.btn_sabt.TabIndex = 45
        Me.btn_sabt.Text = "تایید"
        Me.btn_sabt.UseVisualStyleBackColor = True
        '
        'txt_date
        '
        Me.txt_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_date.Location = New System.Drawing.Point(444, 6)
        Me.txt_date.Mask = "0000/00/00"
        Me.txt_date.Name = "txt_date"
        Me.txt_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_date.Size = New System.Drawing.Size(115, 28)
        Me.txt_date.TabIndex = 44
        Me.txt_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaskedTextBox1.Location = New System.Drawing.Point(615, 6)
        Me.MaskedTextBox1.Mask = "0000/00/00"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaskedTextBox1.Size = New System.Drawing.Size(115, 28)
        Me.MaskedTextBox1.TabIndex = 46
        Me.MaskedTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mande_bank
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(871, 480)
        Me.Controls.Add(Me.MaskedTextBox1)
        Me.Controls.Add(Me.btn_sabt)
        Me.Controls.Add(Me.txt_date)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_mande_bank)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.lbl_sh_hesab)
        Me.Controls.Add(Me.lbl_bank_id)
        Me.Controls.Add(Me.lbl_bank_name)
        Me.Controls.Add(Me.btn_bank)
        Me.Font = New System.Drawing.Font("B Mitra", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(466, 376)
        Me.Name = "mande_bank"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مانده بانک"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_bank_id As System.Windows.Forms.Label
    Friend WithEvents lbl_bank_name As System.Windows.Forms.Label
    Friend WithEvents btn_bank As System.Windows.Forms.Button
    Friend WithEvents lbl_sh_hesab As System.Windows.Forms.Label
    Friend WithEvents lbl_mande_bank As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btn_sabt As System.Windows.Forms.Button
    Friend WithEvents txt_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
End Class
