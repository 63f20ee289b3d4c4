<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class heyat_modire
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
        Me.txt_name = New System.Windows.Forms.TextBox()
        Me.txt_sen = New System.Windows.Forms.TextBox()
        Me.txt_phone = New System.Windows.Forms.TextBox()
        Me.Combo_tahsilat = New System.Windows.Forms.ComboBox()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.btn_del = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txt_tozih = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_name
        '
        Me.txt_name.Location = New System.Drawing.Point(590, 12)
        Me.txt_name.Name = "txt_name"
        Me.txt_name.Size = New System.Drawing.Size(169, 24)
        Me.txt_name.TabIndex = 0
        '
        'txt_sen
        '
        Me.txt_sen.Location = New System.Drawing.Point(395, 12)
        Me.txt_sen.Name = "txt_sen"
        Me.txt_sen.Size = New System.Drawing.Size(57, 24)
        Me.txt_sen.TabIndex = 2
        '
        'txt_phone
        '
        Me.txt_phone.Location = New System.Drawing.Point(249, 12)
        Me.txt_phone.Name = "txt_phone"
        Me.txt_phone.Size = New System.Drawing.Size(144, 24)
        Me.txt_phone.TabIndex = 3
        '
        'Combo_tahsilat
        '
        Me.Combo_tahsilat.FormattingEnabled = True
        Me.Combo_tahsilat.Items.AddRange(New Object() {"-", "دیپلم", "فوق دیپلم", "لیسانس", "فوق لیسانس", "دکتری غیر پزشکی", "دکتری پزشکی", "تحصیلات حوزوی"})
        Me.Combo_tahsilat.Location = New System.Drawing.Point(454, 12)
        Me.Combo_tahsilat.Name = "Combo_tahsilat"
        Me.Combo_tahsilat.Size = New System.Drawing.Size(134, 24)
        Me.Combo_tahsilat.TabIndex = 1
        '
        'btn_save
        '
        Me.btn_save.BackgroundImage = My.Resources.Resources.save_data
        Me.btn_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_save.Location = New System.Drawing.Point(67, 5)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(32, 31)
        Me.btn_save.TabIndex = 15
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'btn_del
        '
        Me.btn_del.BackgroundImage = My.Resources.Resources.Trash_empty_icon
        Me.btn_del.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_del.Enabled = False
        Me.btn_del.Location = New System.Drawing.Point(3, 5)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(32, 31)
        Me.btn_del.TabIndex = 16
        Me.btn_del.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(2, 46)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Red
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Size = New System.Drawing.Size(757, 335)
        Me.DataGridView1.TabIndex = 17
        Me.DataGridView1.TabStop = False
        '
        'txt_tozih
        '
        Me.txt_tozih.Location = New System.Drawing.Point(103, 11)
        Me.txt_tozih.Name = "txt_tozih"
        Me.txt_tozih.Size = New System.Drawing.Size(144, 24)
        Me.txt_tozih.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.rules_icon
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(35, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 31)
        Me.Button1.TabIndex = 18
        Me.Button1.UseVisualStyleBackColor = True
        '
        'heyat_modire
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(763, 383)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txt_tozih)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btn_del)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.Combo_tahsilat)
        Me.Controls.Add(Me.txt_phone)
        Me.Controls.Add(Me.txt_sen)
        Me.Controls.Add(Me.txt_name)
        Me.Font = New System.Drawing.Font("B Mitra", 10.25!, System.Drawing.FontStyle.Bold)
        Me.ForeColor = System.Drawing.Color.Purple
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "heyat_modire"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "هیات مدیره مجتمع"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_name As System.Windows.Forms.TextBox
    Friend WithEvents txt_sen As System.Windows.Forms.TextBox
    Friend WithEvents txt_phone As System.Windows.Forms.TextBox
    Friend WithEvents Combo_tahsilat As System.Windows.Forms.ComboBox
    Friend WithEvents btn_del As System.Windows.Forms.Button
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txt_tozih As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
