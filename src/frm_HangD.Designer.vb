<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_HangD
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_HangD))
        Me.TgConLai = New System.Windows.Forms.Label()
        Me.Lal_Giay = New System.Windows.Forms.Label()
        Me.Lal_Phut = New System.Windows.Forms.Label()
        Me.pic_CauHoi = New System.Windows.Forms.PictureBox()
        Me.lab_KetThuc = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Lab_VetSang = New System.Windows.Forms.Label()
        Me.Lab_GhiChu = New System.Windows.Forms.Label()
        Me.Lab_Kg = New System.Windows.Forms.Label()
        Me.Lab_Sai = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lab_Dung = New System.Windows.Forms.Label()
        Me.Lab_KgTL = New System.Windows.Forms.Label()
        Me.Lab_SoSai = New System.Windows.Forms.Label()
        Me.Lab_SoDung = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lab_Khung = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Lab_TenCSDT = New System.Windows.Forms.Label()
        Me.PicBox_Logo = New System.Windows.Forms.PictureBox()
        Me.PicBox_Ten = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        CType(Me.pic_CauHoi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_Ten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TgConLai
        '
        Me.TgConLai.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TgConLai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TgConLai.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TgConLai.Location = New System.Drawing.Point(698, 16)
        Me.TgConLai.Name = "TgConLai"
        Me.TgConLai.Size = New System.Drawing.Size(206, 34)
        Me.TgConLai.TabIndex = 51
        Me.TgConLai.Text = "Thời gian làm bài còn lại"
        Me.TgConLai.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lal_Giay
        '
        Me.Lal_Giay.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Lal_Giay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lal_Giay.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_Giay.ForeColor = System.Drawing.Color.Red
        Me.Lal_Giay.Location = New System.Drawing.Point(958, 16)
        Me.Lal_Giay.Name = "Lal_Giay"
        Me.Lal_Giay.Size = New System.Drawing.Size(50, 34)
        Me.Lal_Giay.TabIndex = 50
        Me.Lal_Giay.Text = "00"
        Me.Lal_Giay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lal_Phut
        '
        Me.Lal_Phut.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Lal_Phut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lal_Phut.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_Phut.ForeColor = System.Drawing.Color.Red
        Me.Lal_Phut.Location = New System.Drawing.Point(906, 16)
        Me.Lal_Phut.Name = "Lal_Phut"
        Me.Lal_Phut.Size = New System.Drawing.Size(50, 34)
        Me.Lal_Phut.TabIndex = 49
        Me.Lal_Phut.Text = "26"
        Me.Lal_Phut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic_CauHoi
        '
        Me.pic_CauHoi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_CauHoi.Location = New System.Drawing.Point(8, 8)
        Me.pic_CauHoi.Name = "pic_CauHoi"
        Me.pic_CauHoi.Size = New System.Drawing.Size(680, 532)
        Me.pic_CauHoi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_CauHoi.TabIndex = 48
        Me.pic_CauHoi.TabStop = False
        '
        'lab_KetThuc
        '
        Me.lab_KetThuc.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lab_KetThuc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lab_KetThuc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_KetThuc.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_KetThuc.ForeColor = System.Drawing.Color.Red
        Me.lab_KetThuc.Location = New System.Drawing.Point(698, 618)
        Me.lab_KetThuc.Name = "lab_KetThuc"
        Me.lab_KetThuc.Size = New System.Drawing.Size(310, 34)
        Me.lab_KetThuc.TabIndex = 54
        Me.lab_KetThuc.Text = "Kết thúc bài thi"
        Me.lab_KetThuc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Lab_VetSang
        '
        Me.Lab_VetSang.BackColor = System.Drawing.Color.Red
        Me.Lab_VetSang.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_VetSang.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_VetSang.ForeColor = System.Drawing.Color.Yellow
        Me.Lab_VetSang.Location = New System.Drawing.Point(698, 56)
        Me.Lab_VetSang.Name = "Lab_VetSang"
        Me.Lab_VetSang.Size = New System.Drawing.Size(100, 34)
        Me.Lab_VetSang.TabIndex = 67
        Me.Lab_VetSang.Text = "Vet sang"
        Me.Lab_VetSang.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_GhiChu
        '
        Me.Lab_GhiChu.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_GhiChu.ForeColor = System.Drawing.Color.Blue
        Me.Lab_GhiChu.Location = New System.Drawing.Point(510, 631)
        Me.Lab_GhiChu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lab_GhiChu.Name = "Lab_GhiChu"
        Me.Lab_GhiChu.Size = New System.Drawing.Size(172, 22)
        Me.Lab_GhiChu.TabIndex = 88
        Me.Lab_GhiChu.Text = "Câu liệt nền cam"
        Me.Lab_GhiChu.Visible = False
        '
        'Lab_Kg
        '
        Me.Lab_Kg.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Kg.ForeColor = System.Drawing.Color.Red
        Me.Lab_Kg.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lab_Kg.Location = New System.Drawing.Point(656, 598)
        Me.Lab_Kg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lab_Kg.Name = "Lab_Kg"
        Me.Lab_Kg.Size = New System.Drawing.Size(26, 20)
        Me.Lab_Kg.TabIndex = 86
        Me.Lab_Kg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_Sai
        '
        Me.Lab_Sai.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Sai.ForeColor = System.Drawing.Color.Red
        Me.Lab_Sai.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lab_Sai.Location = New System.Drawing.Point(656, 576)
        Me.Lab_Sai.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lab_Sai.Name = "Lab_Sai"
        Me.Lab_Sai.Size = New System.Drawing.Size(26, 20)
        Me.Lab_Sai.TabIndex = 85
        Me.Lab_Sai.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 570)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(270, 22)
        Me.Label4.TabIndex = 84
        Me.Label4.Text = " (chọn ý 3 bấm phím số 3)"
        '
        'Lab_Dung
        '
        Me.Lab_Dung.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Dung.ForeColor = System.Drawing.Color.Red
        Me.Lab_Dung.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lab_Dung.Location = New System.Drawing.Point(656, 556)
        Me.Lab_Dung.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lab_Dung.Name = "Lab_Dung"
        Me.Lab_Dung.Size = New System.Drawing.Size(26, 20)
        Me.Lab_Dung.TabIndex = 83
        Me.Lab_Dung.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_KgTL
        '
        Me.Lab_KgTL.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_KgTL.ForeColor = System.Drawing.Color.Blue
        Me.Lab_KgTL.Location = New System.Drawing.Point(510, 599)
        Me.Lab_KgTL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lab_KgTL.Name = "Lab_KgTL"
        Me.Lab_KgTL.Size = New System.Drawing.Size(108, 20)
        Me.Lab_KgTL.TabIndex = 82
        Me.Lab_KgTL.Text = "- Số câu trắng:"
        Me.Lab_KgTL.Visible = False
        '
        'Lab_SoSai
        '
        Me.Lab_SoSai.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_SoSai.ForeColor = System.Drawing.Color.Blue
        Me.Lab_SoSai.Location = New System.Drawing.Point(510, 577)
        Me.Lab_SoSai.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lab_SoSai.Name = "Lab_SoSai"
        Me.Lab_SoSai.Size = New System.Drawing.Size(96, 20)
        Me.Lab_SoSai.TabIndex = 81
        Me.Lab_SoSai.Text = "- Số câu sai:"
        Me.Lab_SoSai.Visible = False
        '
        'Lab_SoDung
        '
        Me.Lab_SoDung.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_SoDung.ForeColor = System.Drawing.Color.Blue
        Me.Lab_SoDung.Location = New System.Drawing.Point(510, 556)
        Me.Lab_SoDung.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lab_SoDung.Name = "Lab_SoDung"
        Me.Lab_SoDung.Size = New System.Drawing.Size(108, 20)
        Me.Lab_SoDung.TabIndex = 80
        Me.Lab_SoDung.Text = "- Số câu đúng: "
        Me.Lab_SoDung.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 598)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 22)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "- Muốn kết thúc làm bài:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 550)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(329, 22)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "- Trả lời ý nào bấm phím số tương ứng ý đó"
        '
        'Lab_Khung
        '
        Me.Lab_Khung.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Khung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_Khung.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lab_Khung.Location = New System.Drawing.Point(501, 546)
        Me.Lab_Khung.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lab_Khung.Name = "Lab_Khung"
        Me.Lab_Khung.Size = New System.Drawing.Size(187, 112)
        Me.Lab_Khung.TabIndex = 87
        Me.Lab_Khung.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Snow
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(692, 8)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(323, 650)
        Me.Label3.TabIndex = 92
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(8, 546)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(680, 112)
        Me.Label5.TabIndex = 93
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 617)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(233, 22)
        Me.Label6.TabIndex = 94
        Me.Label6.Text = "bấm phím ESC --> phím ENTER"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(353, 628)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 24)
        Me.Label7.TabIndex = 97
        Me.Label7.Text = "- Đáp án:"
        Me.Label7.Visible = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(353, 593)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 24)
        Me.Label8.TabIndex = 96
        Me.Label8.Text = "- Chọn sai:"
        Me.Label8.Visible = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(353, 558)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(99, 24)
        Me.Label9.TabIndex = 95
        Me.Label9.Text = "- Chọn đúng: "
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Enabled = False
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(348, 546)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(154, 112)
        Me.Label10.TabIndex = 98
        Me.Label10.Visible = False
        '
        'Lab_TenCSDT
        '
        Me.Lab_TenCSDT.BackColor = System.Drawing.Color.White
        Me.Lab_TenCSDT.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_TenCSDT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lab_TenCSDT.Location = New System.Drawing.Point(8, 662)
        Me.Lab_TenCSDT.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Lab_TenCSDT.Name = "Lab_TenCSDT"
        Me.Lab_TenCSDT.Size = New System.Drawing.Size(1007, 70)
        Me.Lab_TenCSDT.TabIndex = 122
        Me.Lab_TenCSDT.Text = "TRUNG TÂM ĐÀO TẠO VÀ SÁT HẠCH LÁI XE"
        Me.Lab_TenCSDT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Lab_TenCSDT.Visible = False
        '
        'PicBox_Logo
        '
        Me.PicBox_Logo.Image = CType(resources.GetObject("PicBox_Logo.Image"), System.Drawing.Image)
        Me.PicBox_Logo.Location = New System.Drawing.Point(149, 662)
        Me.PicBox_Logo.Name = "PicBox_Logo"
        Me.PicBox_Logo.Size = New System.Drawing.Size(70, 70)
        Me.PicBox_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBox_Logo.TabIndex = 123
        Me.PicBox_Logo.TabStop = False
        Me.PicBox_Logo.Visible = False
        '
        'PicBox_Ten
        '
        Me.PicBox_Ten.Image = CType(resources.GetObject("PicBox_Ten.Image"), System.Drawing.Image)
        Me.PicBox_Ten.Location = New System.Drawing.Point(315, 686)
        Me.PicBox_Ten.Name = "PicBox_Ten"
        Me.PicBox_Ten.Size = New System.Drawing.Size(378, 46)
        Me.PicBox_Ten.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBox_Ten.TabIndex = 124
        Me.PicBox_Ten.TabStop = False
        Me.PicBox_Ten.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Blue
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Location = New System.Drawing.Point(455, 628)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 16)
        Me.Label14.TabIndex = 143
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Red
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Yellow
        Me.Label13.Location = New System.Drawing.Point(455, 593)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 16)
        Me.Label13.TabIndex = 142
        Me.Label13.Text = "X"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.Visible = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Location = New System.Drawing.Point(477, 560)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 16)
        Me.Label12.TabIndex = 141
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.Visible = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(455, 560)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 16)
        Me.Label11.TabIndex = 140
        Me.Label11.Text = "X"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.Visible = False
        '
        'frm_HangD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1032, 669)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PicBox_Ten)
        Me.Controls.Add(Me.PicBox_Logo)
        Me.Controls.Add(Me.Lab_TenCSDT)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Lab_GhiChu)
        Me.Controls.Add(Me.Lab_Kg)
        Me.Controls.Add(Me.Lab_Sai)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Lab_Dung)
        Me.Controls.Add(Me.Lab_KgTL)
        Me.Controls.Add(Me.Lab_SoSai)
        Me.Controls.Add(Me.Lab_SoDung)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Lab_Khung)
        Me.Controls.Add(Me.Lab_VetSang)
        Me.Controls.Add(Me.lab_KetThuc)
        Me.Controls.Add(Me.TgConLai)
        Me.Controls.Add(Me.Lal_Giay)
        Me.Controls.Add(Me.Lal_Phut)
        Me.Controls.Add(Me.pic_CauHoi)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label5)
        Me.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Green
        Me.Name = "frm_HangD"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.pic_CauHoi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_Ten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TgConLai As Label
    Friend WithEvents Lal_Giay As Label
    Friend WithEvents Lal_Phut As Label
    Friend WithEvents pic_CauHoi As PictureBox
    Friend WithEvents lab_KetThuc As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Lab_VetSang As Label
    Friend WithEvents Lab_GhiChu As Label
    Friend WithEvents Lab_Kg As Label
    Friend WithEvents Lab_Sai As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Lab_Dung As Label
    Friend WithEvents Lab_KgTL As Label
    Friend WithEvents Lab_SoSai As Label
    Friend WithEvents Lab_SoDung As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Lab_Khung As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Lab_TenCSDT As Label
    Friend WithEvents PicBox_Logo As PictureBox
    Friend WithEvents PicBox_Ten As PictureBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
End Class
