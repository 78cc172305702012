<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_NhapSBD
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_NhapSBD))
        Me.Txt_SBD = New System.Windows.Forms.TextBox()
        Me.Lab_Hang = New System.Windows.Forms.Label()
        Me.Lab_HoTen = New System.Windows.Forms.Label()
        Me.Lab_NgaySinh = New System.Windows.Forms.Label()
        Me.Lab_CMT = New System.Windows.Forms.Label()
        Me.Lab_DiaChi = New System.Windows.Forms.Label()
        Me.But_DangNhap = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Txt_SBD
        '
        Me.Txt_SBD.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_SBD.Location = New System.Drawing.Point(135, 199)
        Me.Txt_SBD.Name = "Txt_SBD"
        Me.Txt_SBD.Size = New System.Drawing.Size(92, 29)
        Me.Txt_SBD.TabIndex = 0
        '
        'Lab_Hang
        '
        Me.Lab_Hang.BackColor = System.Drawing.SystemColors.Info
        Me.Lab_Hang.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Hang.ForeColor = System.Drawing.Color.Blue
        Me.Lab_Hang.Location = New System.Drawing.Point(246, 263)
        Me.Lab_Hang.Name = "Lab_Hang"
        Me.Lab_Hang.Size = New System.Drawing.Size(218, 28)
        Me.Lab_Hang.TabIndex = 1
        Me.Lab_Hang.Text = "B2"
        Me.Lab_Hang.Visible = False
        '
        'Lab_HoTen
        '
        Me.Lab_HoTen.BackColor = System.Drawing.SystemColors.Info
        Me.Lab_HoTen.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_HoTen.ForeColor = System.Drawing.Color.Blue
        Me.Lab_HoTen.Location = New System.Drawing.Point(246, 293)
        Me.Lab_HoTen.Name = "Lab_HoTen"
        Me.Lab_HoTen.Size = New System.Drawing.Size(218, 28)
        Me.Lab_HoTen.TabIndex = 2
        Me.Lab_HoTen.Text = "LÊ THỊ BÌNH"
        Me.Lab_HoTen.Visible = False
        '
        'Lab_NgaySinh
        '
        Me.Lab_NgaySinh.BackColor = System.Drawing.SystemColors.Info
        Me.Lab_NgaySinh.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NgaySinh.ForeColor = System.Drawing.Color.Blue
        Me.Lab_NgaySinh.Location = New System.Drawing.Point(246, 322)
        Me.Lab_NgaySinh.Name = "Lab_NgaySinh"
        Me.Lab_NgaySinh.Size = New System.Drawing.Size(218, 28)
        Me.Lab_NgaySinh.TabIndex = 3
        Me.Lab_NgaySinh.Text = "31/06/1970"
        Me.Lab_NgaySinh.Visible = False
        '
        'Lab_CMT
        '
        Me.Lab_CMT.BackColor = System.Drawing.SystemColors.Info
        Me.Lab_CMT.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_CMT.ForeColor = System.Drawing.Color.Blue
        Me.Lab_CMT.Location = New System.Drawing.Point(246, 352)
        Me.Lab_CMT.Name = "Lab_CMT"
        Me.Lab_CMT.Size = New System.Drawing.Size(218, 28)
        Me.Lab_CMT.TabIndex = 4
        Me.Lab_CMT.Text = "0123456789"
        Me.Lab_CMT.Visible = False
        '
        'Lab_DiaChi
        '
        Me.Lab_DiaChi.BackColor = System.Drawing.SystemColors.Info
        Me.Lab_DiaChi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_DiaChi.ForeColor = System.Drawing.Color.Blue
        Me.Lab_DiaChi.Location = New System.Drawing.Point(246, 382)
        Me.Lab_DiaChi.Name = "Lab_DiaChi"
        Me.Lab_DiaChi.Size = New System.Drawing.Size(218, 28)
        Me.Lab_DiaChi.TabIndex = 5
        Me.Lab_DiaChi.Text = "12 Đường Mẫu"
        Me.Lab_DiaChi.Visible = False
        '
        'But_DangNhap
        '
        Me.But_DangNhap.BackColor = System.Drawing.Color.Transparent
        Me.But_DangNhap.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.But_DangNhap.Location = New System.Drawing.Point(211, 424)
        Me.But_DangNhap.Name = "But_DangNhap"
        Me.But_DangNhap.Size = New System.Drawing.Size(154, 43)
        Me.But_DangNhap.TabIndex = 6
        Me.But_DangNhap.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(477, 426)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(115, 42)
        Me.Button1.TabIndex = 7
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(18, 260)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(87, 116)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(276, 197)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(136, 57)
        Me.Button2.TabIndex = 10
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(607, 90)
        Me.Label1.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(160, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(420, 23)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(160, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(420, 31)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(9, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(160, 50)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(420, 35)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 15
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'Frm_NhapSBD
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(613, 484)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.But_DangNhap)
        Me.Controls.Add(Me.Lab_DiaChi)
        Me.Controls.Add(Me.Lab_CMT)
        Me.Controls.Add(Me.Lab_NgaySinh)
        Me.Controls.Add(Me.Lab_HoTen)
        Me.Controls.Add(Me.Lab_Hang)
        Me.Controls.Add(Me.Txt_SBD)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_NhapSBD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nhập số báo danh"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Txt_SBD As System.Windows.Forms.TextBox
    Friend WithEvents Lab_Hang As System.Windows.Forms.Label
    Friend WithEvents Lab_HoTen As System.Windows.Forms.Label
    Friend WithEvents Lab_NgaySinh As System.Windows.Forms.Label
    Friend WithEvents Lab_CMT As System.Windows.Forms.Label
    Friend WithEvents Lab_DiaChi As System.Windows.Forms.Label
    Friend WithEvents But_DangNhap As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
End Class
