<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class variz_bardasht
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lbl_s_hazine = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txt_date = New System.Windows.Forms.MaskedTextBox()
        Me.txt_tozihat = New System.Windows.Forms.TextBox()
        Me.txt_mablagh = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btn_sabt = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.lbl_bank_name = New System.Windows.Forms.Label()
        Me.lbl_bank_id = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lbl_vahed = New System.Windows.Forms.Label()
        Me.lbl_vahed_id = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_s_hazine
        '
        Me.lbl_s_hazine.ForeColor = System.Drawing.Color.Maroon
        Me.lbl_s_hazine.Location = New System.Drawing.Point(4, 397)
        Me.lbl_s_hazine.Name = "lbl_s_hazine"
        Me.lbl_s_hazine.Size = New System.Drawing.Size(155, 23)
        Me.lbl_s_hazine.TabIndex = 41
        Me.lbl_s_hazine.Text = "0"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(737, 123)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 18)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "توضیحات:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(737, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 18)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "مبلغ:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(736, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 18)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "تاریخ:"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(165, 397)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 23)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "جمع:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.GridColor = System.Drawing.Color.Olive
        Me.DataGridView1.Location = New System.Drawing.Point(2, 178)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 28
        Me.DataGridView1.Size = New System.Drawing.Size(850, 218)
        Me.DataGridView1.TabIndex = 37
        Me.DataGridView1.TabStop = False
        '
        'txt_date
        '
        Me.txt_date.Location = New System.Drawing.Point(567, 36)
        Me.txt_date.Mask = "0000/00/00"
        Me.txt_date.Name = "txt_date"
        Me.txt_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_date.Size = New System.Drawing.Size(163, 28)
        Me.txt_date.TabIndex = 34
        Me.txt_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_tozihat
        '
        Me.txt_tozihat.Location = New System.Drawing.Point(567, 120)
        Me.txt_tozihat.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_tozihat.MaxLength = 100
        Me.txt_tozihat.Name = "txt_tozihat"
        Me.txt_tozihat.Size = New System.Drawing.Size(163, 28)
        Me.txt_tozihat.TabIndex = 37
        '
        'txt_mablagh
        '
        Me.txt_mablagh.Location = New System.Drawing.Point(567, 64)
        Me.txt_mablagh.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_mablagh.Name = "txt_mablagh"
        Me.txt_mablagh.Size = New System.Drawing.Size(163, 28)
        Me.txt_mablagh.TabIndex = 35
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(4, 147)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(133, 21)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "برای حذف دابل کلیک نمایید"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"واریز", "برداشت"})
        Me.ComboBox1.Location = New System.Drawing.Point(567, 91)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(163, 29)
        Me.ComboBox1.TabIndex = 36
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(739, 94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 18)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "نوع تراکنش:"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.Printer_icon
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Location = New System.Drawing.Point(374, 137)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(35, 34)
        Me.Button1.TabIndex = 46
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btn_sabt
        '
        Me.btn_sabt.BackgroundImage = My.Resources.Resources.btn_1
        Me.btn_sabt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sabt.Location = New System.Drawing.Point(415, 137)
        Me.btn_sabt.Name = "btn_sabt"
        Me.btn_sabt.Size = New System.Drawing.Size(105, 35)
        Me.btn_sabt.TabIndex = 43
        Me.btn_sabt.Text = "ثبت"
        Me.btn_sabt.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(737, 153)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 18)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "ش فیش/چک:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(567, 150)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.MaxLength = 100
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(163, 28)
        Me.TextBox1.TabIndex = 38
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(699, 10)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(31, 19)
        Me.Button4.TabIndex = 49
        Me.Button4.Text = ":::"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'lbl_bank_name
        '
        Me.lbl_bank_name.Location = New System.Drawing.Point(407, 9)
        Me.lbl_bank_name.Name = "lbl_bank_name"
        Me.lbl_bank_name.Size = New System.Drawing.Size(239, 18)
        Me.lbl_bank_name.TabIndex = 52
        Me.lbl_bank_name.Text = "صندوق"
        '
        'lbl_bank_id
        '
        Me.lbl_bank_id.Location = New System.Drawing.Point(652, 9)
        Me.lbl_bank_id.Name = "lbl_bank_id"
        Me.lbl_bank_id.Size = New System.Drawing.Size(39, 18)
        Me.lbl_bank_id.TabIndex = 51
        Me.lbl_bank_id.Text = "1"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(736, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 18)
        Me.Label12.TabIndex = 50
        Me.Label12.Text = "حساب:"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(408, 66)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(135, 25)
        Me.CheckBox1.TabIndex = 53
        Me.CheckBox1.Text = "تاثیردر حساب ساکنین"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(375, 67)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(31, 19)
        Me.Button2.TabIndex = 54
        Me.Button2.Text = ":::"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lbl_vahed
        '
        Me.lbl_vahed.Enabled = False
        Me.lbl_vahed.Location = New System.Drawing.Point(2, 67)
        Me.lbl_vahed.Name = "lbl_vahed"
        Me.lbl_vahed.Size = New System.Drawing.Size(328, 18)
        Me.lbl_vahed.TabIndex = 56
        Me.lbl_vahed.Text = "صندوق"
        '
        'lbl_vahed_id
        '
        Me.lbl_vahed_id.Enabled = False
        Me.lbl_vahed_id.Location = New System.Drawing.Point(338, 67)
        Me.lbl_vahed_id.Name = "lbl_vahed_id"
        Me.lbl_vahed_id.Size = New System.Drawing.Size(36, 18)
        Me.lbl_vahed_id.TabIndex = 55
        Me.lbl_vahed_id.Text = "1"
        '
        'variz_bardasht
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(853, 423)
        Me.Controls.Add(Me.lbl_vahed)
        Me.Controls.Add(Me.lbl_vahed_id)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.lbl_bank_name)
        Me.Controls.Add(Me.lbl_bank_id)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.btn_sabt)
        Me.Controls.Add(Me.lbl_s_hazine)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.txt_date)
        Me.Controls.Add(Me.txt_tozihat)
        Me.Controls.Add(Me.txt_mablagh)
        Me.Controls.Add(Me.Label11)
        Me.Font = New System.Drawing.Font("B Mitra", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximumSize = New System.Drawing.Size(869, 462)
        Me.MinimumSize = New System.Drawing.Size(869, 462)
        Me.Name = "variz_bardasht"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "واریز و برداشت از حساب مجتمع"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_sabt As System.Windows.Forms.Button
    Friend WithEvents lbl_s_hazine As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txt_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_tozihat As System.Windows.Forms.TextBox
    Friend WithEvents txt_mablagh As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents lbl_bank_name As System.Windows.Forms.Label
    Friend WithEvents lbl_bank_id As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lbl_vahed As System.Windows.Forms.Label
    Friend WithEvents lbl_vahed_id As System.Windows.Forms.Label
End Class
