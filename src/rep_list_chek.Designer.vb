<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rep_list_chek
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lbl_sanad_id = New System.Windows.Forms.TextBox()
        Me.txt_tozih = New System.Windows.Forms.TextBox()
        Me.txt_sader = New System.Windows.Forms.TextBox()
        Me.txt_daryaft = New System.Windows.Forms.TextBox()
        Me.txt_mablagh = New System.Windows.Forms.TextBox()
        Me.txt_bank = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txt_date = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_sanad_id
        '
        Me.lbl_sanad_id.Location = New System.Drawing.Point(842, 27)
        Me.lbl_sanad_id.Name = "lbl_sanad_id"
        Me.lbl_sanad_id.Size = New System.Drawing.Size(67, 24)
        Me.lbl_sanad_id.TabIndex = 7
        '
        'txt_tozih
        '
        Me.txt_tozih.Location = New System.Drawing.Point(3, 27)
        Me.txt_tozih.Name = "txt_tozih"
        Me.txt_tozih.Size = New System.Drawing.Size(151, 24)
        Me.txt_tozih.TabIndex = 13
        '
        'txt_sader
        '
        Me.txt_sader.Location = New System.Drawing.Point(300, 27)
        Me.txt_sader.Name = "txt_sader"
        Me.txt_sader.Size = New System.Drawing.Size(141, 24)
        Me.txt_sader.TabIndex = 11
        '
        'txt_daryaft
        '
        Me.txt_daryaft.Location = New System.Drawing.Point(156, 27)
        Me.txt_daryaft.Name = "txt_daryaft"
        Me.txt_daryaft.Size = New System.Drawing.Size(141, 24)
        Me.txt_daryaft.TabIndex = 12
        '
        'txt_mablagh
        '
        Me.txt_mablagh.Location = New System.Drawing.Point(443, 27)
        Me.txt_mablagh.Name = "txt_mablagh"
        Me.txt_mablagh.Size = New System.Drawing.Size(141, 24)
        Me.txt_mablagh.TabIndex = 10
        '
        'txt_bank
        '
        Me.txt_bank.Location = New System.Drawing.Point(586, 27)
        Me.txt_bank.Name = "txt_bank"
        Me.txt_bank.Size = New System.Drawing.Size(141, 24)
        Me.txt_bank.TabIndex = 9
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(3, 57)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 42
        Me.DataGridView1.Size = New System.Drawing.Size(967, 357)
        Me.DataGridView1.TabIndex = 14
        Me.DataGridView1.TabStop = False
        '
        'txt_date
        '
        Me.txt_date.Location = New System.Drawing.Point(729, 27)
        Me.txt_date.Name = "txt_date"
        Me.txt_date.Size = New System.Drawing.Size(111, 24)
        Me.txt_date.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(282, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "برای ویرایش چک بر روی آن کلیک مضاعف (دابل کلیک) نمایید"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.Printer_icon
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Location = New System.Drawing.Point(3, 416)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(44, 40)
        Me.Button1.TabIndex = 16
        Me.Button1.UseVisualStyleBackColor = True
        '
        'rep_list_chek
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(974, 457)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_date)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.lbl_sanad_id)
        Me.Controls.Add(Me.txt_tozih)
        Me.Controls.Add(Me.txt_sader)
        Me.Controls.Add(Me.txt_daryaft)
        Me.Controls.Add(Me.txt_mablagh)
        Me.Controls.Add(Me.txt_bank)
        Me.Font = New System.Drawing.Font("B Mitra", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Name = "rep_list_chek"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "لیست چک های مجتمع"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_sanad_id As System.Windows.Forms.TextBox
    Friend WithEvents txt_tozih As System.Windows.Forms.TextBox
    Friend WithEvents txt_sader As System.Windows.Forms.TextBox
    Friend WithEvents txt_daryaft As System.Windows.Forms.TextBox
    Friend WithEvents txt_mablagh As System.Windows.Forms.TextBox
    Friend WithEvents txt_bank As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txt_date As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
