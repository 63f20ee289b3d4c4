<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class reminder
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.btn_del = New System.Windows.Forms.Button
        Me.btn_save = New System.Windows.Forms.Button
        Me.txt_date_start = New System.Windows.Forms.MaskedTextBox
        Me.txt_mozoo = New System.Windows.Forms.TextBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.txt_date_end = New System.Windows.Forms.MaskedTextBox
        Me.lbl_id = New System.Windows.Forms.Label
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_del
        '
        Me.btn_del.BackgroundImage = My.Resources.Resources.Trash_empty_icon
        Me.btn_del.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_del.Location = New System.Drawing.Point(10, 6)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(37, 35)
        Me.btn_del.TabIndex = 14
        Me.btn_del.UseVisualStyleBackColor = True
        '
        'btn_save
        '
        Me.btn_save.BackgroundImage = My.Resources.Resources.save_data
        Me.btn_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_save.Location = New System.Drawing.Point(48, 6)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(37, 35)
        Me.btn_save.TabIndex = 13
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'txt_date_start
        '
        Me.txt_date_start.Location = New System.Drawing.Point(202, 13)
        Me.txt_date_start.Mask = "0000/00/00"
        Me.txt_date_start.Name = "txt_date_start"
        Me.txt_date_start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_date_start.Size = New System.Drawing.Size(103, 27)
        Me.txt_date_start.TabIndex = 11
        Me.txt_date_start.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_mozoo
        '
        Me.txt_mozoo.Location = New System.Drawing.Point(309, 13)
        Me.txt_mozoo.MaxLength = 150
        Me.txt_mozoo.Name = "txt_mozoo"
        Me.txt_mozoo.Size = New System.Drawing.Size(451, 27)
        Me.txt_mozoo.TabIndex = 9
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.GridColor = System.Drawing.Color.Olive
        Me.DataGridView1.Location = New System.Drawing.Point(4, 49)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 28
        Me.DataGridView1.Size = New System.Drawing.Size(801, 409)
        Me.DataGridView1.TabIndex = 8
        Me.DataGridView1.TabStop = False
        '
        'txt_date_end
        '
        Me.txt_date_end.Location = New System.Drawing.Point(93, 13)
        Me.txt_date_end.Mask = "0000/00/00"
        Me.txt_date_end.Name = "txt_date_end"
        Me.txt_date_end.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_date_end.Size = New System.Drawing.Size(105, 27)
        Me.txt_date_end.TabIndex = 12
        Me.txt_date_end.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_id
        '
        Me.lbl_id.AutoSize = True
        Me.lbl_id.Location = New System.Drawing.Point(775, 18)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(30, 20)
        Me.lbl_id.TabIndex = 17
        Me.lbl_id.Text = "000"
        '
        'reminder
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(809, 462)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.txt_date_end)
        Me.Controls.Add(Me.btn_del)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.txt_date_start)
        Me.Controls.Add(Me.txt_mozoo)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("B Mitra", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MaximumSize = New System.Drawing.Size(825, 501)
        Me.MinimumSize = New System.Drawing.Size(825, 501)
        Me.Name = "reminder"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "یادآوری"
        Me.TopMost = True
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_del As System.Windows.Forms.Button
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents txt_date_start As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_mozoo As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txt_date_end As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lbl_id As System.Windows.Forms.Label
End Class
