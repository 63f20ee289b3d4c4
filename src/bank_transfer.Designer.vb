<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bank_transfer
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
        Me.txt_mablagh = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lbl_hesab_1 = New System.Windows.Forms.Label()
        Me.lbl_hesab_2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.lbl_hesab_select = New System.Windows.Forms.Label()
        Me.lbl_hesab_id_1 = New System.Windows.Forms.Label()
        Me.lbl_hesab_id_2 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.lbl_mande = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_tozihat = New System.Windows.Forms.TextBox()
        Me.txt_date = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_sh_fish = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_mablagh
        '
        Me.txt_mablagh.Location = New System.Drawing.Point(375, 13)
        Me.txt_mablagh.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_mablagh.Name = "txt_mablagh"
        Me.txt_mablagh.Size = New System.Drawing.Size(171, 28)
        Me.txt_mablagh.TabIndex = 0
        Me.txt_mablagh.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(548, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 21)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "مبلغ:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(548, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 21)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "از حساب:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(548, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 21)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "به حساب:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(471, 74)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 26)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "انتخاب"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(471, 107)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 26)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "انتخاب"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.btn_1
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(161, 200)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(273, 37)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "انجام انتقال"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lbl_hesab_1
        '
        Me.lbl_hesab_1.Location = New System.Drawing.Point(176, 79)
        Me.lbl_hesab_1.Name = "lbl_hesab_1"
        Me.lbl_hesab_1.Size = New System.Drawing.Size(260, 17)
        Me.lbl_hesab_1.TabIndex = 7
        Me.lbl_hesab_1.Text = "---"
        '
        'lbl_hesab_2
        '
        Me.lbl_hesab_2.Location = New System.Drawing.Point(9, 112)
        Me.lbl_hesab_2.Name = "lbl_hesab_2"
        Me.lbl_hesab_2.Size = New System.Drawing.Size(427, 17)
        Me.lbl_hesab_2.TabIndex = 8
        Me.lbl_hesab_2.Text = "---"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.bank_icon
        Me.PictureBox1.Location = New System.Drawing.Point(-2, -5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 86)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Location = New System.Drawing.Point(440, 209)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(86, 25)
        Me.CheckBox1.TabIndex = 10
        Me.CheckBox1.Text = "انجام انتقال"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'lbl_hesab_select
        '
        Me.lbl_hesab_select.AutoSize = True
        Me.lbl_hesab_select.Location = New System.Drawing.Point(105, 9)
        Me.lbl_hesab_select.Name = "lbl_hesab_select"
        Me.lbl_hesab_select.Size = New System.Drawing.Size(17, 21)
        Me.lbl_hesab_select.TabIndex = 11
        Me.lbl_hesab_select.Text = "1"
        '
        'lbl_hesab_id_1
        '
        Me.lbl_hesab_id_1.Location = New System.Drawing.Point(441, 79)
        Me.lbl_hesab_id_1.Name = "lbl_hesab_id_1"
        Me.lbl_hesab_id_1.Size = New System.Drawing.Size(25, 17)
        Me.lbl_hesab_id_1.TabIndex = 12
        Me.lbl_hesab_id_1.Text = "---"
        '
        'lbl_hesab_id_2
        '
        Me.lbl_hesab_id_2.Location = New System.Drawing.Point(441, 112)
        Me.lbl_hesab_id_2.Name = "lbl_hesab_id_2"
        Me.lbl_hesab_id_2.Size = New System.Drawing.Size(25, 17)
        Me.lbl_hesab_id_2.TabIndex = 13
        Me.lbl_hesab_id_2.Text = "---"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(625, 16)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(166, 150)
        Me.DataGridView1.TabIndex = 14
        Me.DataGridView1.TabStop = False
        '
        'lbl_mande
        '
        Me.lbl_mande.Location = New System.Drawing.Point(3, 79)
        Me.lbl_mande.Name = "lbl_mande"
        Me.lbl_mande.Size = New System.Drawing.Size(127, 17)
        Me.lbl_mande.TabIndex = 15
        Me.lbl_mande.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(136, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 21)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "مانده:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(548, 141)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 21)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "توضیحات:"
        '
        'Txt_tozihat
        '
        Me.Txt_tozihat.Location = New System.Drawing.Point(3, 139)
        Me.Txt_tozihat.MaxLength = 115
        Me.Txt_tozihat.Name = "Txt_tozihat"
        Me.Txt_tozihat.Size = New System.Drawing.Size(543, 28)
        Me.Txt_tozihat.TabIndex = 18
        '
        'txt_date
        '
        Me.txt_date.Location = New System.Drawing.Point(449, 44)
        Me.txt_date.Mask = "0000/00/00"
        Me.txt_date.Name = "txt_date"
        Me.txt_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_date.Size = New System.Drawing.Size(97, 28)
        Me.txt_date.TabIndex = 19
        Me.txt_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(548, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 21)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "تاریخ:"
        '
        'txt_sh_fish
        '
        Me.txt_sh_fish.Location = New System.Drawing.Point(3, 170)
        Me.txt_sh_fish.MaxLength = 115
        Me.txt_sh_fish.Name = "txt_sh_fish"
        Me.txt_sh_fish.Size = New System.Drawing.Size(543, 28)
        Me.txt_sh_fish.TabIndex = 22
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(548, 172)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 21)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "ش فیش:"
        '
        'bank_transfer
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(616, 240)
        Me.Controls.Add(Me.txt_sh_fish)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txt_date)
        Me.Controls.Add(Me.Txt_tozihat)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbl_mande)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.lbl_hesab_id_2)
        Me.Controls.Add(Me.lbl_hesab_id_1)
        Me.Controls.Add(Me.lbl_hesab_select)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lbl_hesab_2)
        Me.Controls.Add(Me.lbl_hesab_1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_mablagh)
        Me.Font = New System.Drawing.Font("B Mitra", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximumSize = New System.Drawing.Size(632, 279)
        Me.MinimumSize = New System.Drawing.Size(632, 279)
        Me.Name = "bank_transfer"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "انتقال وجه بین حساب های بانکی صندوق"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_mablagh As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lbl_hesab_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_hesab_2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_hesab_select As System.Windows.Forms.Label
    Friend WithEvents lbl_hesab_id_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_hesab_id_2 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_mande As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Txt_tozihat As System.Windows.Forms.TextBox
    Friend WithEvents txt_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_sh_fish As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
