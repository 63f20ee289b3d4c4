<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class aza_transfer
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
        Me.lbl_select = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lbl_name = New System.Windows.Forms.Label()
        Me.lbl_vahed_id = New System.Windows.Forms.Label()
        Me.lbl_name2 = New System.Windows.Forms.Label()
        Me.lbl_vahed_id2 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.lbl_bank_name = New System.Windows.Forms.Label()
        Me.lbl_bank_id = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_date = New System.Windows.Forms.MaskedTextBox()
        Me.txt_tozihat = New System.Windows.Forms.TextBox()
        Me.txt_mablagh = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lbl_select
        '
        Me.lbl_select.AutoSize = True
        Me.lbl_select.Location = New System.Drawing.Point(2, 11)
        Me.lbl_select.Name = "lbl_select"
        Me.lbl_select.Size = New System.Drawing.Size(17, 21)
        Me.lbl_select.TabIndex = 0
        Me.lbl_select.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(780, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 21)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "از حساب:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(780, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 21)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "به حساب:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(743, 26)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(31, 20)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = ":::"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(743, 83)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(31, 20)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = ":::"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.btn_1
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(12, 229)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 41)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "ثبت"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lbl_name
        '
        Me.lbl_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_name.Location = New System.Drawing.Point(10, 26)
        Me.lbl_name.Name = "lbl_name"
        Me.lbl_name.Size = New System.Drawing.Size(680, 18)
        Me.lbl_name.TabIndex = 7
        Me.lbl_name.Text = "-"
        '
        'lbl_vahed_id
        '
        Me.lbl_vahed_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_vahed_id.Location = New System.Drawing.Point(696, 26)
        Me.lbl_vahed_id.Name = "lbl_vahed_id"
        Me.lbl_vahed_id.Size = New System.Drawing.Size(39, 18)
        Me.lbl_vahed_id.TabIndex = 6
        Me.lbl_vahed_id.Text = "-"
        '
        'lbl_name2
        '
        Me.lbl_name2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_name2.Location = New System.Drawing.Point(10, 83)
        Me.lbl_name2.Name = "lbl_name2"
        Me.lbl_name2.Size = New System.Drawing.Size(680, 18)
        Me.lbl_name2.TabIndex = 9
        Me.lbl_name2.Text = "-"
        '
        'lbl_vahed_id2
        '
        Me.lbl_vahed_id2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_vahed_id2.Location = New System.Drawing.Point(696, 83)
        Me.lbl_vahed_id2.Name = "lbl_vahed_id2"
        Me.lbl_vahed_id2.Size = New System.Drawing.Size(39, 18)
        Me.lbl_vahed_id2.TabIndex = 8
        Me.lbl_vahed_id2.Text = "-"
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Location = New System.Drawing.Point(743, 141)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(31, 19)
        Me.Button4.TabIndex = 45
        Me.Button4.Text = ":::"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'lbl_bank_name
        '
        Me.lbl_bank_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_bank_name.Location = New System.Drawing.Point(451, 140)
        Me.lbl_bank_name.Name = "lbl_bank_name"
        Me.lbl_bank_name.Size = New System.Drawing.Size(239, 18)
        Me.lbl_bank_name.TabIndex = 54
        Me.lbl_bank_name.Text = "صندوق"
        '
        'lbl_bank_id
        '
        Me.lbl_bank_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_bank_id.Location = New System.Drawing.Point(696, 140)
        Me.lbl_bank_id.Name = "lbl_bank_id"
        Me.lbl_bank_id.Size = New System.Drawing.Size(39, 18)
        Me.lbl_bank_id.TabIndex = 53
        Me.lbl_bank_id.Text = "1"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.Location = New System.Drawing.Point(780, 140)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 18)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "حساب:"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Location = New System.Drawing.Point(781, 232)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 18)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "توضیحات:"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Location = New System.Drawing.Point(781, 201)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 18)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "مبلغ:"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Location = New System.Drawing.Point(780, 171)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 18)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "تاریخ:"
        '
        'txt_date
        '
        Me.txt_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_date.Location = New System.Drawing.Point(611, 169)
        Me.txt_date.Mask = "0000/00/00"
        Me.txt_date.Name = "txt_date"
        Me.txt_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_date.Size = New System.Drawing.Size(163, 28)
        Me.txt_date.TabIndex = 46
        Me.txt_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_tozihat
        '
        Me.txt_tozihat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_tozihat.Location = New System.Drawing.Point(611, 229)
        Me.txt_tozihat.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_tozihat.MaxLength = 100
        Me.txt_tozihat.Name = "txt_tozihat"
        Me.txt_tozihat.Size = New System.Drawing.Size(163, 28)
        Me.txt_tozihat.TabIndex = 48
        Me.txt_tozihat.Text = "-"
        '
        'txt_mablagh
        '
        Me.txt_mablagh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_mablagh.Location = New System.Drawing.Point(611, 199)
        Me.txt_mablagh.Margin = New System.Windows.Forms.Padding(4)
        Me.txt_mablagh.Name = "txt_mablagh"
        Me.txt_mablagh.Size = New System.Drawing.Size(163, 28)
        Me.txt_mablagh.TabIndex = 47
        '
        'aza_transfer
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LavenderBlush
        Me.ClientSize = New System.Drawing.Size(856, 279)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.lbl_bank_name)
        Me.Controls.Add(Me.lbl_bank_id)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_date)
        Me.Controls.Add(Me.txt_tozihat)
        Me.Controls.Add(Me.txt_mablagh)
        Me.Controls.Add(Me.lbl_name2)
        Me.Controls.Add(Me.lbl_vahed_id2)
        Me.Controls.Add(Me.lbl_name)
        Me.Controls.Add(Me.lbl_vahed_id)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_select)
        Me.Font = New System.Drawing.Font("B Mitra", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximumSize = New System.Drawing.Size(872, 318)
        Me.MinimumSize = New System.Drawing.Size(872, 318)
        Me.Name = "aza_transfer"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "انتقال وجه بین حساب ساکنین"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_select As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lbl_name As System.Windows.Forms.Label
    Friend WithEvents lbl_vahed_id As System.Windows.Forms.Label
    Friend WithEvents lbl_name2 As System.Windows.Forms.Label
    Friend WithEvents lbl_vahed_id2 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents lbl_bank_name As System.Windows.Forms.Label
    Friend WithEvents lbl_bank_id As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_tozihat As System.Windows.Forms.TextBox
    Friend WithEvents txt_mablagh As System.Windows.Forms.TextBox
End Class
