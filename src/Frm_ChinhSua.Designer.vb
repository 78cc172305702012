<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_ChinhSua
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_ChinhSua))
        Me.Lab_60Rot = New System.Windows.Forms.Label()
        Me.lab_20 = New System.Windows.Forms.Label()
        Me.lab_19 = New System.Windows.Forms.Label()
        Me.lab_18 = New System.Windows.Forms.Label()
        Me.lab_17 = New System.Windows.Forms.Label()
        Me.lab_16 = New System.Windows.Forms.Label()
        Me.lab_15 = New System.Windows.Forms.Label()
        Me.lab_14 = New System.Windows.Forms.Label()
        Me.lab_13 = New System.Windows.Forms.Label()
        Me.lab_12 = New System.Windows.Forms.Label()
        Me.lab_11 = New System.Windows.Forms.Label()
        Me.lab_10 = New System.Windows.Forms.Label()
        Me.lab_09 = New System.Windows.Forms.Label()
        Me.lab_08 = New System.Windows.Forms.Label()
        Me.lab_07 = New System.Windows.Forms.Label()
        Me.lab_06 = New System.Windows.Forms.Label()
        Me.lab_05 = New System.Windows.Forms.Label()
        Me.lab_04 = New System.Windows.Forms.Label()
        Me.lab_03 = New System.Windows.Forms.Label()
        Me.lab_02 = New System.Windows.Forms.Label()
        Me.lab_01 = New System.Windows.Forms.Label()
        Me.lab_OnSH = New System.Windows.Forms.Label()
        Me.lab_20DeOn = New System.Windows.Forms.Label()
        Me.lab_600Cau = New System.Windows.Forms.Label()
        Me.Khung_1 = New System.Windows.Forms.Label()
        Me.Lab_TenCSDT = New System.Windows.Forms.Label()
        Me.CbBox_ChonHangThi = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PicBox_Logo = New System.Windows.Forms.PictureBox()
        Me.PicBox_Ten = New System.Windows.Forms.PictureBox()
        Me.Lab_VP1 = New System.Windows.Forms.Label()
        Me.Lab_VP2 = New System.Windows.Forms.Label()
        Me.Lab_VP3 = New System.Windows.Forms.Label()
        Me.Lab_FaceBook = New System.Windows.Forms.Label()
        Me.Lab_Zalo = New System.Windows.Forms.Label()
        Me.Lab_DT = New System.Windows.Forms.Label()
        Me.Lab_TenLogo = New System.Windows.Forms.Label()
        Me.PicBox_LogoHG = New System.Windows.Forms.PictureBox()
        Me.Lab_FB_HG = New System.Windows.Forms.Label()
        Me.PicBox_LogoTD = New System.Windows.Forms.PictureBox()
        Me.PicBox_LogoTP = New System.Windows.Forms.PictureBox()
        Me.Pic_Logo_ObveDex = New System.Windows.Forms.PictureBox()
        CType(Me.PicBox_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_Ten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_LogoHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_LogoTD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_LogoTP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Logo_ObveDex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lab_60Rot
        '
        Me.Lab_60Rot.BackColor = System.Drawing.Color.White
        Me.Lab_60Rot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lab_60Rot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lab_60Rot.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_60Rot.ForeColor = System.Drawing.Color.Black
        Me.Lab_60Rot.Location = New System.Drawing.Point(338, 375)
        Me.Lab_60Rot.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Lab_60Rot.Name = "Lab_60Rot"
        Me.Lab_60Rot.Size = New System.Drawing.Size(260, 30)
        Me.Lab_60Rot.TabIndex = 115
        Me.Lab_60Rot.Text = "60 câu hỏi điểm liệt"
        Me.Lab_60Rot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_20
        '
        Me.lab_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_20.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_20.ForeColor = System.Drawing.Color.Red
        Me.lab_20.Location = New System.Drawing.Point(544, 574)
        Me.lab_20.Name = "lab_20"
        Me.lab_20.Size = New System.Drawing.Size(40, 40)
        Me.lab_20.TabIndex = 114
        Me.lab_20.Text = "20"
        Me.lab_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_19
        '
        Me.lab_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_19.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_19.ForeColor = System.Drawing.Color.Red
        Me.lab_19.Location = New System.Drawing.Point(503, 574)
        Me.lab_19.Name = "lab_19"
        Me.lab_19.Size = New System.Drawing.Size(40, 40)
        Me.lab_19.TabIndex = 113
        Me.lab_19.Text = "19"
        Me.lab_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_18
        '
        Me.lab_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_18.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_18.ForeColor = System.Drawing.Color.Red
        Me.lab_18.Location = New System.Drawing.Point(462, 574)
        Me.lab_18.Name = "lab_18"
        Me.lab_18.Size = New System.Drawing.Size(40, 40)
        Me.lab_18.TabIndex = 112
        Me.lab_18.Text = "18"
        Me.lab_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_17
        '
        Me.lab_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_17.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_17.ForeColor = System.Drawing.Color.Red
        Me.lab_17.Location = New System.Drawing.Point(421, 574)
        Me.lab_17.Name = "lab_17"
        Me.lab_17.Size = New System.Drawing.Size(40, 40)
        Me.lab_17.TabIndex = 111
        Me.lab_17.Text = "17"
        Me.lab_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_16
        '
        Me.lab_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_16.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_16.ForeColor = System.Drawing.Color.Red
        Me.lab_16.Location = New System.Drawing.Point(380, 574)
        Me.lab_16.Name = "lab_16"
        Me.lab_16.Size = New System.Drawing.Size(40, 40)
        Me.lab_16.TabIndex = 110
        Me.lab_16.Text = "16"
        Me.lab_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_15
        '
        Me.lab_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_15.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_15.ForeColor = System.Drawing.Color.Red
        Me.lab_15.Location = New System.Drawing.Point(544, 534)
        Me.lab_15.Name = "lab_15"
        Me.lab_15.Size = New System.Drawing.Size(40, 40)
        Me.lab_15.TabIndex = 109
        Me.lab_15.Text = "15"
        Me.lab_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_14
        '
        Me.lab_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_14.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_14.ForeColor = System.Drawing.Color.Red
        Me.lab_14.Location = New System.Drawing.Point(503, 534)
        Me.lab_14.Name = "lab_14"
        Me.lab_14.Size = New System.Drawing.Size(40, 40)
        Me.lab_14.TabIndex = 108
        Me.lab_14.Text = "14"
        Me.lab_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_13
        '
        Me.lab_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_13.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_13.ForeColor = System.Drawing.Color.Red
        Me.lab_13.Location = New System.Drawing.Point(462, 534)
        Me.lab_13.Name = "lab_13"
        Me.lab_13.Size = New System.Drawing.Size(40, 40)
        Me.lab_13.TabIndex = 107
        Me.lab_13.Text = "13"
        Me.lab_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_12
        '
        Me.lab_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_12.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_12.ForeColor = System.Drawing.Color.Red
        Me.lab_12.Location = New System.Drawing.Point(421, 534)
        Me.lab_12.Name = "lab_12"
        Me.lab_12.Size = New System.Drawing.Size(40, 40)
        Me.lab_12.TabIndex = 106
        Me.lab_12.Text = "12"
        Me.lab_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_11
        '
        Me.lab_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_11.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_11.ForeColor = System.Drawing.Color.Red
        Me.lab_11.Location = New System.Drawing.Point(380, 534)
        Me.lab_11.Name = "lab_11"
        Me.lab_11.Size = New System.Drawing.Size(40, 40)
        Me.lab_11.TabIndex = 105
        Me.lab_11.Text = "11"
        Me.lab_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_10
        '
        Me.lab_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_10.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_10.ForeColor = System.Drawing.Color.Red
        Me.lab_10.Location = New System.Drawing.Point(544, 493)
        Me.lab_10.Name = "lab_10"
        Me.lab_10.Size = New System.Drawing.Size(40, 40)
        Me.lab_10.TabIndex = 104
        Me.lab_10.Text = "10"
        Me.lab_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_09
        '
        Me.lab_09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_09.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_09.ForeColor = System.Drawing.Color.Red
        Me.lab_09.Location = New System.Drawing.Point(503, 493)
        Me.lab_09.Name = "lab_09"
        Me.lab_09.Size = New System.Drawing.Size(40, 40)
        Me.lab_09.TabIndex = 103
        Me.lab_09.Text = "09"
        Me.lab_09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_08
        '
        Me.lab_08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_08.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_08.ForeColor = System.Drawing.Color.Red
        Me.lab_08.Location = New System.Drawing.Point(462, 493)
        Me.lab_08.Name = "lab_08"
        Me.lab_08.Size = New System.Drawing.Size(40, 40)
        Me.lab_08.TabIndex = 102
        Me.lab_08.Text = "08"
        Me.lab_08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_07
        '
        Me.lab_07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_07.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_07.ForeColor = System.Drawing.Color.Red
        Me.lab_07.Location = New System.Drawing.Point(421, 493)
        Me.lab_07.Name = "lab_07"
        Me.lab_07.Size = New System.Drawing.Size(40, 40)
        Me.lab_07.TabIndex = 101
        Me.lab_07.Text = "07"
        Me.lab_07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_06
        '
        Me.lab_06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_06.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_06.ForeColor = System.Drawing.Color.Red
        Me.lab_06.Location = New System.Drawing.Point(380, 493)
        Me.lab_06.Name = "lab_06"
        Me.lab_06.Size = New System.Drawing.Size(40, 40)
        Me.lab_06.TabIndex = 100
        Me.lab_06.Text = "06"
        Me.lab_06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_05
        '
        Me.lab_05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_05.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_05.ForeColor = System.Drawing.Color.Red
        Me.lab_05.Location = New System.Drawing.Point(544, 454)
        Me.lab_05.Name = "lab_05"
        Me.lab_05.Size = New System.Drawing.Size(40, 40)
        Me.lab_05.TabIndex = 99
        Me.lab_05.Text = "05"
        Me.lab_05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_04
        '
        Me.lab_04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_04.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_04.ForeColor = System.Drawing.Color.Red
        Me.lab_04.Location = New System.Drawing.Point(503, 454)
        Me.lab_04.Name = "lab_04"
        Me.lab_04.Size = New System.Drawing.Size(40, 40)
        Me.lab_04.TabIndex = 98
        Me.lab_04.Text = "04"
        Me.lab_04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_03
        '
        Me.lab_03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_03.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_03.ForeColor = System.Drawing.Color.Red
        Me.lab_03.Location = New System.Drawing.Point(462, 454)
        Me.lab_03.Name = "lab_03"
        Me.lab_03.Size = New System.Drawing.Size(40, 40)
        Me.lab_03.TabIndex = 97
        Me.lab_03.Text = "03"
        Me.lab_03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_02
        '
        Me.lab_02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_02.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_02.ForeColor = System.Drawing.Color.Red
        Me.lab_02.Location = New System.Drawing.Point(421, 454)
        Me.lab_02.Name = "lab_02"
        Me.lab_02.Size = New System.Drawing.Size(40, 40)
        Me.lab_02.TabIndex = 96
        Me.lab_02.Text = "02"
        Me.lab_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_01
        '
        Me.lab_01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_01.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_01.ForeColor = System.Drawing.Color.Red
        Me.lab_01.Location = New System.Drawing.Point(380, 454)
        Me.lab_01.Name = "lab_01"
        Me.lab_01.Size = New System.Drawing.Size(40, 40)
        Me.lab_01.TabIndex = 95
        Me.lab_01.Text = "01"
        Me.lab_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_OnSH
        '
        Me.lab_OnSH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_OnSH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_OnSH.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_OnSH.ForeColor = System.Drawing.Color.Blue
        Me.lab_OnSH.Location = New System.Drawing.Point(347, 644)
        Me.lab_OnSH.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lab_OnSH.Name = "lab_OnSH"
        Me.lab_OnSH.Size = New System.Drawing.Size(260, 31)
        Me.lab_OnSH.TabIndex = 90
        Me.lab_OnSH.Text = "Ôn luyện sát hạch lý thuyết"
        Me.lab_OnSH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_20DeOn
        '
        Me.lab_20DeOn.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_20DeOn.ForeColor = System.Drawing.Color.Black
        Me.lab_20DeOn.Location = New System.Drawing.Point(347, 423)
        Me.lab_20DeOn.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lab_20DeOn.Name = "lab_20DeOn"
        Me.lab_20DeOn.Size = New System.Drawing.Size(260, 30)
        Me.lab_20DeOn.TabIndex = 89
        Me.lab_20DeOn.Text = "Các đề ôn tập lý thuyết"
        Me.lab_20DeOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_600Cau
        '
        Me.lab_600Cau.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lab_600Cau.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_600Cau.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_600Cau.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lab_600Cau.Location = New System.Drawing.Point(338, 345)
        Me.lab_600Cau.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lab_600Cau.Name = "lab_600Cau"
        Me.lab_600Cau.Size = New System.Drawing.Size(260, 30)
        Me.lab_600Cau.TabIndex = 88
        Me.lab_600Cau.Text = "600 Câu hỏi sát hạch Ô tô"
        Me.lab_600Cau.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Khung_1
        '
        Me.Khung_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Khung_1.Location = New System.Drawing.Point(293, 324)
        Me.Khung_1.Name = "Khung_1"
        Me.Khung_1.Size = New System.Drawing.Size(350, 370)
        Me.Khung_1.TabIndex = 116
        '
        'Lab_TenCSDT
        '
        Me.Lab_TenCSDT.BackColor = System.Drawing.Color.White
        Me.Lab_TenCSDT.Font = New System.Drawing.Font("Times New Roman", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_TenCSDT.ForeColor = System.Drawing.Color.Green
        Me.Lab_TenCSDT.Location = New System.Drawing.Point(2, 8)
        Me.Lab_TenCSDT.Margin = New System.Windows.Forms.Padding(0)
        Me.Lab_TenCSDT.Name = "Lab_TenCSDT"
        Me.Lab_TenCSDT.Size = New System.Drawing.Size(980, 96)
        Me.Lab_TenCSDT.TabIndex = 117
        Me.Lab_TenCSDT.Text = "TRUNG TÂM ĐÀO TẠO VÀ SÁT HẠCH LÁI XE"
        Me.Lab_TenCSDT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CbBox_ChonHangThi
        '
        Me.CbBox_ChonHangThi.DisplayMember = "6"
        Me.CbBox_ChonHangThi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbBox_ChonHangThi.FormattingEnabled = True
        Me.CbBox_ChonHangThi.ItemHeight = 19
        Me.CbBox_ChonHangThi.Items.AddRange(New Object() {"A1", "A2", "A3", "B1", "B2", "C", "DEF"})
        Me.CbBox_ChonHangThi.Location = New System.Drawing.Point(485, 294)
        Me.CbBox_ChonHangThi.Name = "CbBox_ChonHangThi"
        Me.CbBox_ChonHangThi.Size = New System.Drawing.Size(49, 27)
        Me.CbBox_ChonHangThi.TabIndex = 118
        Me.CbBox_ChonHangThi.Text = "B2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(390, 297)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 19)
        Me.Label1.TabIndex = 119
        Me.Label1.Text = "Chọn Hạng:"
        '
        'PicBox_Logo
        '
        Me.PicBox_Logo.Image = CType(resources.GetObject("PicBox_Logo.Image"), System.Drawing.Image)
        Me.PicBox_Logo.Location = New System.Drawing.Point(12, 12)
        Me.PicBox_Logo.Name = "PicBox_Logo"
        Me.PicBox_Logo.Size = New System.Drawing.Size(90, 90)
        Me.PicBox_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBox_Logo.TabIndex = 120
        Me.PicBox_Logo.TabStop = False
        '
        'PicBox_Ten
        '
        Me.PicBox_Ten.Image = CType(resources.GetObject("PicBox_Ten.Image"), System.Drawing.Image)
        Me.PicBox_Ten.Location = New System.Drawing.Point(274, 42)
        Me.PicBox_Ten.Name = "PicBox_Ten"
        Me.PicBox_Ten.Size = New System.Drawing.Size(446, 60)
        Me.PicBox_Ten.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBox_Ten.TabIndex = 121
        Me.PicBox_Ten.TabStop = False
        '
        'Lab_VP1
        '
        Me.Lab_VP1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lab_VP1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_VP1.ForeColor = System.Drawing.Color.Green
        Me.Lab_VP1.Location = New System.Drawing.Point(2, 110)
        Me.Lab_VP1.Name = "Lab_VP1"
        Me.Lab_VP1.Size = New System.Drawing.Size(980, 26)
        Me.Lab_VP1.TabIndex = 122
        Me.Lab_VP1.Text = "VP: 100 Đường Số 1 – Phường A – Quận B – TP. C"
        Me.Lab_VP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_VP2
        '
        Me.Lab_VP2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lab_VP2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_VP2.ForeColor = System.Drawing.Color.Green
        Me.Lab_VP2.Location = New System.Drawing.Point(2, 133)
        Me.Lab_VP2.Name = "Lab_VP2"
        Me.Lab_VP2.Size = New System.Drawing.Size(980, 26)
        Me.Lab_VP2.TabIndex = 123
        Me.Lab_VP2.Text = "KV1 – Quốc Lộ 00 – Phường D – Quận E – TP. C"
        Me.Lab_VP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_VP3
        '
        Me.Lab_VP3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lab_VP3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_VP3.ForeColor = System.Drawing.Color.Green
        Me.Lab_VP3.Location = New System.Drawing.Point(2, 158)
        Me.Lab_VP3.Name = "Lab_VP3"
        Me.Lab_VP3.Size = New System.Drawing.Size(980, 26)
        Me.Lab_VP3.TabIndex = 124
        Me.Lab_VP3.Text = "Thị Trấn F - Huyện G - TP. C"
        Me.Lab_VP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_FaceBook
        '
        Me.Lab_FaceBook.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lab_FaceBook.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_FaceBook.ForeColor = System.Drawing.Color.Green
        Me.Lab_FaceBook.Location = New System.Drawing.Point(2, 230)
        Me.Lab_FaceBook.Name = "Lab_FaceBook"
        Me.Lab_FaceBook.Size = New System.Drawing.Size(980, 26)
        Me.Lab_FaceBook.TabIndex = 127
        Me.Lab_FaceBook.Text = "Facebook: Trường Mẫu A"
        Me.Lab_FaceBook.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_Zalo
        '
        Me.Lab_Zalo.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lab_Zalo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Zalo.ForeColor = System.Drawing.Color.Green
        Me.Lab_Zalo.Location = New System.Drawing.Point(2, 207)
        Me.Lab_Zalo.Name = "Lab_Zalo"
        Me.Lab_Zalo.Size = New System.Drawing.Size(980, 26)
        Me.Lab_Zalo.TabIndex = 126
        Me.Lab_Zalo.Text = "Zalo: 0900.000001"
        Me.Lab_Zalo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_DT
        '
        Me.Lab_DT.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lab_DT.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_DT.ForeColor = System.Drawing.Color.Green
        Me.Lab_DT.Location = New System.Drawing.Point(2, 185)
        Me.Lab_DT.Name = "Lab_DT"
        Me.Lab_DT.Size = New System.Drawing.Size(980, 26)
        Me.Lab_DT.TabIndex = 125
        Me.Lab_DT.Text = "Điện Thoại: 0200.0000.000 – 0900.000001"
        Me.Lab_DT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_TenLogo
        '
        Me.Lab_TenLogo.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lab_TenLogo.Font = New System.Drawing.Font("Times New Roman", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_TenLogo.ForeColor = System.Drawing.Color.Red
        Me.Lab_TenLogo.Location = New System.Drawing.Point(2, 44)
        Me.Lab_TenLogo.Name = "Lab_TenLogo"
        Me.Lab_TenLogo.Size = New System.Drawing.Size(978, 64)
        Me.Lab_TenLogo.TabIndex = 128
        Me.Lab_TenLogo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicBox_LogoHG
        '
        Me.PicBox_LogoHG.Image = CType(resources.GetObject("PicBox_LogoHG.Image"), System.Drawing.Image)
        Me.PicBox_LogoHG.Location = New System.Drawing.Point(12, 13)
        Me.PicBox_LogoHG.Name = "PicBox_LogoHG"
        Me.PicBox_LogoHG.Size = New System.Drawing.Size(133, 67)
        Me.PicBox_LogoHG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBox_LogoHG.TabIndex = 129
        Me.PicBox_LogoHG.TabStop = False
        '
        'Lab_FB_HG
        '
        Me.Lab_FB_HG.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lab_FB_HG.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_FB_HG.ForeColor = System.Drawing.Color.Green
        Me.Lab_FB_HG.Location = New System.Drawing.Point(2, 255)
        Me.Lab_FB_HG.Name = "Lab_FB_HG"
        Me.Lab_FB_HG.Size = New System.Drawing.Size(980, 26)
        Me.Lab_FB_HG.TabIndex = 130
        Me.Lab_FB_HG.Text = "Facebook: Trường Mẫu A"
        Me.Lab_FB_HG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicBox_LogoTD
        '
        Me.PicBox_LogoTD.Image = CType(resources.GetObject("PicBox_LogoTD.Image"), System.Drawing.Image)
        Me.PicBox_LogoTD.Location = New System.Drawing.Point(12, 14)
        Me.PicBox_LogoTD.Name = "PicBox_LogoTD"
        Me.PicBox_LogoTD.Size = New System.Drawing.Size(90, 90)
        Me.PicBox_LogoTD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBox_LogoTD.TabIndex = 131
        Me.PicBox_LogoTD.TabStop = False
        Me.PicBox_LogoTD.Visible = False
        '
        'PicBox_LogoTP
        '
        Me.PicBox_LogoTP.Image = CType(resources.GetObject("PicBox_LogoTP.Image"), System.Drawing.Image)
        Me.PicBox_LogoTP.Location = New System.Drawing.Point(12, 14)
        Me.PicBox_LogoTP.Name = "PicBox_LogoTP"
        Me.PicBox_LogoTP.Size = New System.Drawing.Size(90, 90)
        Me.PicBox_LogoTP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBox_LogoTP.TabIndex = 132
        Me.PicBox_LogoTP.TabStop = False
        Me.PicBox_LogoTP.Visible = False
        '
        'Pic_Logo_ObveDex
        '
        Me.Pic_Logo_ObveDex.Image = CType(resources.GetObject("Pic_Logo_ObveDex.Image"), System.Drawing.Image)
        Me.Pic_Logo_ObveDex.Location = New System.Drawing.Point(12, 8)
        Me.Pic_Logo_ObveDex.Name = "Pic_Logo_ObveDex"
        Me.Pic_Logo_ObveDex.Size = New System.Drawing.Size(90, 100)
        Me.Pic_Logo_ObveDex.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_Logo_ObveDex.TabIndex = 133
        Me.Pic_Logo_ObveDex.TabStop = False
        Me.Pic_Logo_ObveDex.Visible = False
        '
        'Frm_ChinhSua
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 721)
        Me.Controls.Add(Me.Pic_Logo_ObveDex)
        Me.Controls.Add(Me.PicBox_LogoTP)
        Me.Controls.Add(Me.PicBox_LogoTD)
        Me.Controls.Add(Me.Lab_FB_HG)
        Me.Controls.Add(Me.PicBox_LogoHG)
        Me.Controls.Add(Me.Lab_FaceBook)
        Me.Controls.Add(Me.Lab_Zalo)
        Me.Controls.Add(Me.Lab_DT)
        Me.Controls.Add(Me.Lab_VP3)
        Me.Controls.Add(Me.Lab_VP2)
        Me.Controls.Add(Me.Lab_VP1)
        Me.Controls.Add(Me.PicBox_Ten)
        Me.Controls.Add(Me.PicBox_Logo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CbBox_ChonHangThi)
        Me.Controls.Add(Me.Lab_60Rot)
        Me.Controls.Add(Me.lab_20)
        Me.Controls.Add(Me.lab_19)
        Me.Controls.Add(Me.lab_18)
        Me.Controls.Add(Me.lab_17)
        Me.Controls.Add(Me.lab_16)
        Me.Controls.Add(Me.lab_15)
        Me.Controls.Add(Me.lab_14)
        Me.Controls.Add(Me.lab_13)
        Me.Controls.Add(Me.lab_12)
        Me.Controls.Add(Me.lab_11)
        Me.Controls.Add(Me.lab_10)
        Me.Controls.Add(Me.lab_09)
        Me.Controls.Add(Me.lab_08)
        Me.Controls.Add(Me.lab_07)
        Me.Controls.Add(Me.lab_06)
        Me.Controls.Add(Me.lab_05)
        Me.Controls.Add(Me.lab_04)
        Me.Controls.Add(Me.lab_03)
        Me.Controls.Add(Me.lab_02)
        Me.Controls.Add(Me.lab_01)
        Me.Controls.Add(Me.lab_OnSH)
        Me.Controls.Add(Me.lab_20DeOn)
        Me.Controls.Add(Me.lab_600Cau)
        Me.Controls.Add(Me.Khung_1)
        Me.Controls.Add(Me.Lab_TenLogo)
        Me.Controls.Add(Me.Lab_TenCSDT)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_ChinhSua"
        Me.Text = "Ôn tập lý thuyết lái xe ô tô 2020"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PicBox_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_Ten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_LogoHG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_LogoTD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_LogoTP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Logo_ObveDex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lab_60Rot As System.Windows.Forms.Label
    Friend WithEvents lab_20 As System.Windows.Forms.Label
    Friend WithEvents lab_19 As System.Windows.Forms.Label
    Friend WithEvents lab_18 As System.Windows.Forms.Label
    Friend WithEvents lab_17 As System.Windows.Forms.Label
    Friend WithEvents lab_16 As System.Windows.Forms.Label
    Friend WithEvents lab_15 As System.Windows.Forms.Label
    Friend WithEvents lab_14 As System.Windows.Forms.Label
    Friend WithEvents lab_13 As System.Windows.Forms.Label
    Friend WithEvents lab_12 As System.Windows.Forms.Label
    Friend WithEvents lab_11 As System.Windows.Forms.Label
    Friend WithEvents lab_10 As System.Windows.Forms.Label
    Friend WithEvents lab_09 As System.Windows.Forms.Label
    Friend WithEvents lab_08 As System.Windows.Forms.Label
    Friend WithEvents lab_07 As System.Windows.Forms.Label
    Friend WithEvents lab_06 As System.Windows.Forms.Label
    Friend WithEvents lab_05 As System.Windows.Forms.Label
    Friend WithEvents lab_04 As System.Windows.Forms.Label
    Friend WithEvents lab_03 As System.Windows.Forms.Label
    Friend WithEvents lab_02 As System.Windows.Forms.Label
    Friend WithEvents lab_01 As System.Windows.Forms.Label
    Friend WithEvents lab_OnSH As System.Windows.Forms.Label
    Friend WithEvents lab_20DeOn As System.Windows.Forms.Label
    Friend WithEvents lab_600Cau As System.Windows.Forms.Label
    Friend WithEvents Khung_1 As System.Windows.Forms.Label
    Friend WithEvents Lab_TenCSDT As System.Windows.Forms.Label
    Friend WithEvents CbBox_ChonHangThi As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PicBox_Logo As System.Windows.Forms.PictureBox
    Friend WithEvents PicBox_Ten As System.Windows.Forms.PictureBox
    Friend WithEvents Lab_VP1 As System.Windows.Forms.Label
    Friend WithEvents Lab_VP2 As System.Windows.Forms.Label
    Friend WithEvents Lab_VP3 As System.Windows.Forms.Label
    Friend WithEvents Lab_FaceBook As System.Windows.Forms.Label
    Friend WithEvents Lab_Zalo As System.Windows.Forms.Label
    Friend WithEvents Lab_DT As System.Windows.Forms.Label
    Friend WithEvents Lab_TenLogo As System.Windows.Forms.Label
    Friend WithEvents PicBox_LogoHG As System.Windows.Forms.PictureBox
    Friend WithEvents Lab_FB_HG As System.Windows.Forms.Label
    Friend WithEvents PicBox_LogoTD As System.Windows.Forms.PictureBox
    Friend WithEvents PicBox_LogoTP As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Logo_ObveDex As System.Windows.Forms.PictureBox

End Class
