<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Chinh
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Chinh))
        Me.lab_TenDV = New System.Windows.Forms.Label()
        Me.lab_DiaChi = New System.Windows.Forms.Label()
        Me.lab_DienThoai = New System.Windows.Forms.Label()
        Me.lab_Email = New System.Windows.Forms.Label()
        Me.lab_600Cau = New System.Windows.Forms.Label()
        Me.lab_20DeOn = New System.Windows.Forms.Label()
        Me.lab_OnSH = New System.Windows.Forms.Label()
        Me.lab_SH_A1 = New System.Windows.Forms.Label()
        Me.lab_B1 = New System.Windows.Forms.Label()
        Me.lab_B2 = New System.Windows.Forms.Label()
        Me.lab_C = New System.Windows.Forms.Label()
        Me.lab_D = New System.Windows.Forms.Label()
        Me.lab_01 = New System.Windows.Forms.Label()
        Me.lab_02 = New System.Windows.Forms.Label()
        Me.lab_03 = New System.Windows.Forms.Label()
        Me.lab_04 = New System.Windows.Forms.Label()
        Me.lab_05 = New System.Windows.Forms.Label()
        Me.lab_06 = New System.Windows.Forms.Label()
        Me.lab_07 = New System.Windows.Forms.Label()
        Me.lab_08 = New System.Windows.Forms.Label()
        Me.lab_09 = New System.Windows.Forms.Label()
        Me.lab_10 = New System.Windows.Forms.Label()
        Me.lab_11 = New System.Windows.Forms.Label()
        Me.lab_12 = New System.Windows.Forms.Label()
        Me.lab_13 = New System.Windows.Forms.Label()
        Me.lab_14 = New System.Windows.Forms.Label()
        Me.lab_15 = New System.Windows.Forms.Label()
        Me.lab_16 = New System.Windows.Forms.Label()
        Me.lab_17 = New System.Windows.Forms.Label()
        Me.lab_18 = New System.Windows.Forms.Label()
        Me.lab_19 = New System.Windows.Forms.Label()
        Me.lab_20 = New System.Windows.Forms.Label()
        Me.Lab_60Rot = New System.Windows.Forms.Label()
        Me.Lab_200Cau = New System.Windows.Forms.Label()
        Me.Lal_08A1 = New System.Windows.Forms.Label()
        Me.Lal_07A1 = New System.Windows.Forms.Label()
        Me.Lal_06A1 = New System.Windows.Forms.Label()
        Me.Lal_05A1 = New System.Windows.Forms.Label()
        Me.Lal_04A1 = New System.Windows.Forms.Label()
        Me.Lal_03A1 = New System.Windows.Forms.Label()
        Me.Lal_02A1 = New System.Windows.Forms.Label()
        Me.Lal_01A1 = New System.Windows.Forms.Label()
        Me.Lal_20LietA1 = New System.Windows.Forms.Label()
        Me.Lal_HangA1 = New System.Windows.Forms.Label()
        Me.Lal_HangA2 = New System.Windows.Forms.Label()
        Me.Lal_HangA3 = New System.Windows.Forms.Label()
        Me.Lal_12A2 = New System.Windows.Forms.Label()
        Me.Lal_11A2 = New System.Windows.Forms.Label()
        Me.Lal_10A2 = New System.Windows.Forms.Label()
        Me.Lal_09A2 = New System.Windows.Forms.Label()
        Me.Lal_16A2 = New System.Windows.Forms.Label()
        Me.Lal_15A2 = New System.Windows.Forms.Label()
        Me.Lal_14A2 = New System.Windows.Forms.Label()
        Me.Lal_13A2 = New System.Windows.Forms.Label()
        Me.Lal_17A3 = New System.Windows.Forms.Label()
        Me.Lal_18A3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Lab_SH_Oto = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lab_TenDV
        '
        Me.lab_TenDV.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lab_TenDV.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_TenDV.ForeColor = System.Drawing.Color.White
        Me.lab_TenDV.Location = New System.Drawing.Point(5, 6)
        Me.lab_TenDV.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lab_TenDV.Name = "lab_TenDV"
        Me.lab_TenDV.Size = New System.Drawing.Size(979, 37)
        Me.lab_TenDV.TabIndex = 0
        Me.lab_TenDV.Text = "TRƯỜNG ĐÀO TẠO LÁI XE"
        Me.lab_TenDV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_DiaChi
        '
        Me.lab_DiaChi.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lab_DiaChi.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_DiaChi.ForeColor = System.Drawing.Color.White
        Me.lab_DiaChi.Location = New System.Drawing.Point(5, 102)
        Me.lab_DiaChi.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lab_DiaChi.Name = "lab_DiaChi"
        Me.lab_DiaChi.Size = New System.Drawing.Size(979, 30)
        Me.lab_DiaChi.TabIndex = 1
        Me.lab_DiaChi.Text = "Địa chỉ: 1 Đường Mẫu, Phường 1, Quận 1"
        Me.lab_DiaChi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_DienThoai
        '
        Me.lab_DienThoai.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lab_DienThoai.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_DienThoai.ForeColor = System.Drawing.Color.White
        Me.lab_DienThoai.Location = New System.Drawing.Point(5, 129)
        Me.lab_DienThoai.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lab_DienThoai.Name = "lab_DienThoai"
        Me.lab_DienThoai.Size = New System.Drawing.Size(979, 30)
        Me.lab_DienThoai.TabIndex = 2
        Me.lab_DienThoai.Text = "Điện thoại: (000) 0000000 - 0000001"
        Me.lab_DienThoai.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_Email
        '
        Me.lab_Email.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lab_Email.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Email.ForeColor = System.Drawing.Color.White
        Me.lab_Email.Location = New System.Drawing.Point(5, 156)
        Me.lab_Email.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lab_Email.Name = "lab_Email"
        Me.lab_Email.Size = New System.Drawing.Size(979, 39)
        Me.lab_Email.TabIndex = 3
        Me.lab_Email.Text = "lienhe@school.example"
        Me.lab_Email.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_600Cau
        '
        Me.lab_600Cau.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_600Cau.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_600Cau.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_600Cau.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lab_600Cau.Location = New System.Drawing.Point(364, 251)
        Me.lab_600Cau.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lab_600Cau.Name = "lab_600Cau"
        Me.lab_600Cau.Size = New System.Drawing.Size(260, 30)
        Me.lab_600Cau.TabIndex = 6
        Me.lab_600Cau.Text = "600 Câu hỏi sát hạch Ô tô"
        Me.lab_600Cau.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_20DeOn
        '
        Me.lab_20DeOn.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_20DeOn.ForeColor = System.Drawing.Color.Black
        Me.lab_20DeOn.Location = New System.Drawing.Point(364, 320)
        Me.lab_20DeOn.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lab_20DeOn.Name = "lab_20DeOn"
        Me.lab_20DeOn.Size = New System.Drawing.Size(260, 30)
        Me.lab_20DeOn.TabIndex = 7
        Me.lab_20DeOn.Text = "20 Đề ôn tập lý thuyết"
        Me.lab_20DeOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_OnSH
        '
        Me.lab_OnSH.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_OnSH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lab_OnSH.Location = New System.Drawing.Point(364, 527)
        Me.lab_OnSH.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lab_OnSH.Name = "lab_OnSH"
        Me.lab_OnSH.Size = New System.Drawing.Size(260, 31)
        Me.lab_OnSH.TabIndex = 8
        Me.lab_OnSH.Text = "Chọn sát hạch ô tô hạng"
        Me.lab_OnSH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_SH_A1
        '
        Me.lab_SH_A1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_SH_A1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_SH_A1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_SH_A1.ForeColor = System.Drawing.Color.Green
        Me.lab_SH_A1.Location = New System.Drawing.Point(421, 492)
        Me.lab_SH_A1.Name = "lab_SH_A1"
        Me.lab_SH_A1.Size = New System.Drawing.Size(158, 35)
        Me.lab_SH_A1.TabIndex = 9
        Me.lab_SH_A1.Text = "Đề ôn ngẫu nhiên"
        Me.lab_SH_A1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_B1
        '
        Me.lab_B1.BackColor = System.Drawing.Color.White
        Me.lab_B1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_B1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_B1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_B1.ForeColor = System.Drawing.Color.Green
        Me.lab_B1.Location = New System.Drawing.Point(396, 558)
        Me.lab_B1.Name = "lab_B1"
        Me.lab_B1.Size = New System.Drawing.Size(40, 40)
        Me.lab_B1.TabIndex = 12
        Me.lab_B1.Text = "B1"
        Me.lab_B1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_B2
        '
        Me.lab_B2.BackColor = System.Drawing.Color.Blue
        Me.lab_B2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_B2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_B2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_B2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lab_B2.Location = New System.Drawing.Point(437, 558)
        Me.lab_B2.Name = "lab_B2"
        Me.lab_B2.Size = New System.Drawing.Size(40, 40)
        Me.lab_B2.TabIndex = 13
        Me.lab_B2.Text = "B2"
        Me.lab_B2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_C
        '
        Me.lab_C.BackColor = System.Drawing.Color.White
        Me.lab_C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_C.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_C.ForeColor = System.Drawing.Color.Green
        Me.lab_C.Location = New System.Drawing.Point(478, 558)
        Me.lab_C.Name = "lab_C"
        Me.lab_C.Size = New System.Drawing.Size(40, 40)
        Me.lab_C.TabIndex = 14
        Me.lab_C.Text = "C"
        Me.lab_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_D
        '
        Me.lab_D.BackColor = System.Drawing.Color.White
        Me.lab_D.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_D.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_D.ForeColor = System.Drawing.Color.Green
        Me.lab_D.Location = New System.Drawing.Point(519, 558)
        Me.lab_D.Name = "lab_D"
        Me.lab_D.Size = New System.Drawing.Size(75, 40)
        Me.lab_D.TabIndex = 15
        Me.lab_D.Text = "D, E, F"
        Me.lab_D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_01
        '
        Me.lab_01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_01.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_01.ForeColor = System.Drawing.Color.Red
        Me.lab_01.Location = New System.Drawing.Point(397, 350)
        Me.lab_01.Name = "lab_01"
        Me.lab_01.Size = New System.Drawing.Size(35, 35)
        Me.lab_01.TabIndex = 16
        Me.lab_01.Text = "01"
        Me.lab_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_02
        '
        Me.lab_02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_02.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_02.ForeColor = System.Drawing.Color.Red
        Me.lab_02.Location = New System.Drawing.Point(438, 350)
        Me.lab_02.Name = "lab_02"
        Me.lab_02.Size = New System.Drawing.Size(35, 35)
        Me.lab_02.TabIndex = 17
        Me.lab_02.Text = "02"
        Me.lab_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_03
        '
        Me.lab_03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_03.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_03.ForeColor = System.Drawing.Color.Red
        Me.lab_03.Location = New System.Drawing.Point(479, 350)
        Me.lab_03.Name = "lab_03"
        Me.lab_03.Size = New System.Drawing.Size(35, 35)
        Me.lab_03.TabIndex = 18
        Me.lab_03.Text = "03"
        Me.lab_03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_04
        '
        Me.lab_04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_04.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_04.ForeColor = System.Drawing.Color.Red
        Me.lab_04.Location = New System.Drawing.Point(520, 350)
        Me.lab_04.Name = "lab_04"
        Me.lab_04.Size = New System.Drawing.Size(35, 35)
        Me.lab_04.TabIndex = 19
        Me.lab_04.Text = "04"
        Me.lab_04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_05
        '
        Me.lab_05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_05.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_05.ForeColor = System.Drawing.Color.Red
        Me.lab_05.Location = New System.Drawing.Point(561, 350)
        Me.lab_05.Name = "lab_05"
        Me.lab_05.Size = New System.Drawing.Size(35, 35)
        Me.lab_05.TabIndex = 20
        Me.lab_05.Text = "05"
        Me.lab_05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_06
        '
        Me.lab_06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_06.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_06.ForeColor = System.Drawing.Color.Red
        Me.lab_06.Location = New System.Drawing.Point(397, 385)
        Me.lab_06.Name = "lab_06"
        Me.lab_06.Size = New System.Drawing.Size(35, 35)
        Me.lab_06.TabIndex = 21
        Me.lab_06.Text = "06"
        Me.lab_06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_07
        '
        Me.lab_07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_07.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_07.ForeColor = System.Drawing.Color.Red
        Me.lab_07.Location = New System.Drawing.Point(438, 385)
        Me.lab_07.Name = "lab_07"
        Me.lab_07.Size = New System.Drawing.Size(35, 35)
        Me.lab_07.TabIndex = 22
        Me.lab_07.Text = "07"
        Me.lab_07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_08
        '
        Me.lab_08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_08.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_08.ForeColor = System.Drawing.Color.Red
        Me.lab_08.Location = New System.Drawing.Point(479, 385)
        Me.lab_08.Name = "lab_08"
        Me.lab_08.Size = New System.Drawing.Size(35, 35)
        Me.lab_08.TabIndex = 23
        Me.lab_08.Text = "08"
        Me.lab_08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_09
        '
        Me.lab_09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_09.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_09.ForeColor = System.Drawing.Color.Red
        Me.lab_09.Location = New System.Drawing.Point(520, 385)
        Me.lab_09.Name = "lab_09"
        Me.lab_09.Size = New System.Drawing.Size(35, 35)
        Me.lab_09.TabIndex = 24
        Me.lab_09.Text = "09"
        Me.lab_09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_10
        '
        Me.lab_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_10.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_10.ForeColor = System.Drawing.Color.Red
        Me.lab_10.Location = New System.Drawing.Point(561, 385)
        Me.lab_10.Name = "lab_10"
        Me.lab_10.Size = New System.Drawing.Size(35, 35)
        Me.lab_10.TabIndex = 25
        Me.lab_10.Text = "10"
        Me.lab_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_11
        '
        Me.lab_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_11.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_11.ForeColor = System.Drawing.Color.Red
        Me.lab_11.Location = New System.Drawing.Point(397, 420)
        Me.lab_11.Name = "lab_11"
        Me.lab_11.Size = New System.Drawing.Size(35, 35)
        Me.lab_11.TabIndex = 26
        Me.lab_11.Text = "11"
        Me.lab_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_12
        '
        Me.lab_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_12.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_12.ForeColor = System.Drawing.Color.Red
        Me.lab_12.Location = New System.Drawing.Point(438, 420)
        Me.lab_12.Name = "lab_12"
        Me.lab_12.Size = New System.Drawing.Size(35, 35)
        Me.lab_12.TabIndex = 27
        Me.lab_12.Text = "12"
        Me.lab_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_13
        '
        Me.lab_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_13.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_13.ForeColor = System.Drawing.Color.Red
        Me.lab_13.Location = New System.Drawing.Point(479, 420)
        Me.lab_13.Name = "lab_13"
        Me.lab_13.Size = New System.Drawing.Size(35, 35)
        Me.lab_13.TabIndex = 28
        Me.lab_13.Text = "13"
        Me.lab_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_14
        '
        Me.lab_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_14.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_14.ForeColor = System.Drawing.Color.Red
        Me.lab_14.Location = New System.Drawing.Point(520, 420)
        Me.lab_14.Name = "lab_14"
        Me.lab_14.Size = New System.Drawing.Size(35, 35)
        Me.lab_14.TabIndex = 29
        Me.lab_14.Text = "14"
        Me.lab_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_15
        '
        Me.lab_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_15.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_15.ForeColor = System.Drawing.Color.Red
        Me.lab_15.Location = New System.Drawing.Point(561, 420)
        Me.lab_15.Name = "lab_15"
        Me.lab_15.Size = New System.Drawing.Size(35, 35)
        Me.lab_15.TabIndex = 30
        Me.lab_15.Text = "15"
        Me.lab_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_16
        '
        Me.lab_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_16.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_16.ForeColor = System.Drawing.Color.Red
        Me.lab_16.Location = New System.Drawing.Point(397, 455)
        Me.lab_16.Name = "lab_16"
        Me.lab_16.Size = New System.Drawing.Size(35, 35)
        Me.lab_16.TabIndex = 31
        Me.lab_16.Text = "16"
        Me.lab_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_17
        '
        Me.lab_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_17.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_17.ForeColor = System.Drawing.Color.Red
        Me.lab_17.Location = New System.Drawing.Point(438, 455)
        Me.lab_17.Name = "lab_17"
        Me.lab_17.Size = New System.Drawing.Size(35, 35)
        Me.lab_17.TabIndex = 32
        Me.lab_17.Text = "17"
        Me.lab_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_18
        '
        Me.lab_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_18.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_18.ForeColor = System.Drawing.Color.Red
        Me.lab_18.Location = New System.Drawing.Point(479, 455)
        Me.lab_18.Name = "lab_18"
        Me.lab_18.Size = New System.Drawing.Size(35, 35)
        Me.lab_18.TabIndex = 33
        Me.lab_18.Text = "18"
        Me.lab_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_19
        '
        Me.lab_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_19.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_19.ForeColor = System.Drawing.Color.Red
        Me.lab_19.Location = New System.Drawing.Point(520, 455)
        Me.lab_19.Name = "lab_19"
        Me.lab_19.Size = New System.Drawing.Size(35, 35)
        Me.lab_19.TabIndex = 34
        Me.lab_19.Text = "19"
        Me.lab_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab_20
        '
        Me.lab_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab_20.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_20.ForeColor = System.Drawing.Color.Red
        Me.lab_20.Location = New System.Drawing.Point(561, 455)
        Me.lab_20.Name = "lab_20"
        Me.lab_20.Size = New System.Drawing.Size(35, 35)
        Me.lab_20.TabIndex = 35
        Me.lab_20.Text = "20"
        Me.lab_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_60Rot
        '
        Me.Lab_60Rot.BackColor = System.Drawing.Color.Yellow
        Me.Lab_60Rot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_60Rot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lab_60Rot.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_60Rot.ForeColor = System.Drawing.Color.Black
        Me.Lab_60Rot.Location = New System.Drawing.Point(364, 281)
        Me.Lab_60Rot.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Lab_60Rot.Name = "Lab_60Rot"
        Me.Lab_60Rot.Size = New System.Drawing.Size(260, 30)
        Me.Lab_60Rot.TabIndex = 36
        Me.Lab_60Rot.Text = "60 câu hỏi điểm liệt"
        Me.Lab_60Rot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_200Cau
        '
        Me.Lab_200Cau.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_200Cau.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lab_200Cau.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_200Cau.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Lab_200Cau.Location = New System.Drawing.Point(363, 251)
        Me.Lab_200Cau.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Lab_200Cau.Name = "Lab_200Cau"
        Me.Lab_200Cau.Size = New System.Drawing.Size(261, 30)
        Me.Lab_200Cau.TabIndex = 37
        Me.Lab_200Cau.Text = "200 Câu hỏi sát hạch hạng A1"
        Me.Lab_200Cau.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lal_08A1
        '
        Me.Lal_08A1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_08A1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_08A1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_08A1.ForeColor = System.Drawing.Color.Red
        Me.Lal_08A1.Location = New System.Drawing.Point(891, 346)
        Me.Lal_08A1.Name = "Lal_08A1"
        Me.Lal_08A1.Size = New System.Drawing.Size(35, 35)
        Me.Lal_08A1.TabIndex = 46
        Me.Lal_08A1.Text = "08"
        Me.Lal_08A1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lal_07A1
        '
        Me.Lal_07A1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_07A1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_07A1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_07A1.ForeColor = System.Drawing.Color.Red
        Me.Lal_07A1.Location = New System.Drawing.Point(850, 346)
        Me.Lal_07A1.Name = "Lal_07A1"
        Me.Lal_07A1.Size = New System.Drawing.Size(35, 35)
        Me.Lal_07A1.TabIndex = 45
        Me.Lal_07A1.Text = "07"
        Me.Lal_07A1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lal_06A1
        '
        Me.Lal_06A1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_06A1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_06A1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_06A1.ForeColor = System.Drawing.Color.Red
        Me.Lal_06A1.Location = New System.Drawing.Point(809, 346)
        Me.Lal_06A1.Name = "Lal_06A1"
        Me.Lal_06A1.Size = New System.Drawing.Size(35, 35)
        Me.Lal_06A1.TabIndex = 44
        Me.Lal_06A1.Text = "06"
        Me.Lal_06A1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lal_05A1
        '
        Me.Lal_05A1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_05A1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_05A1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_05A1.ForeColor = System.Drawing.Color.Red
        Me.Lal_05A1.Location = New System.Drawing.Point(768, 346)
        Me.Lal_05A1.Name = "Lal_05A1"
        Me.Lal_05A1.Size = New System.Drawing.Size(35, 35)
        Me.Lal_05A1.TabIndex = 43
        Me.Lal_05A1.Text = "05"
        Me.Lal_05A1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lal_04A1
        '
        Me.Lal_04A1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_04A1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_04A1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_04A1.ForeColor = System.Drawing.Color.Red
        Me.Lal_04A1.Location = New System.Drawing.Point(891, 311)
        Me.Lal_04A1.Name = "Lal_04A1"
        Me.Lal_04A1.Size = New System.Drawing.Size(35, 35)
        Me.Lal_04A1.TabIndex = 42
        Me.Lal_04A1.Text = "04"
        Me.Lal_04A1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lal_03A1
        '
        Me.Lal_03A1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_03A1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_03A1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_03A1.ForeColor = System.Drawing.Color.Red
        Me.Lal_03A1.Location = New System.Drawing.Point(850, 311)
        Me.Lal_03A1.Name = "Lal_03A1"
        Me.Lal_03A1.Size = New System.Drawing.Size(35, 35)
        Me.Lal_03A1.TabIndex = 41
        Me.Lal_03A1.Text = "03"
        Me.Lal_03A1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lal_02A1
        '
        Me.Lal_02A1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_02A1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_02A1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_02A1.ForeColor = System.Drawing.Color.Red
        Me.Lal_02A1.Location = New System.Drawing.Point(809, 311)
        Me.Lal_02A1.Name = "Lal_02A1"
        Me.Lal_02A1.Size = New System.Drawing.Size(35, 35)
        Me.Lal_02A1.TabIndex = 40
        Me.Lal_02A1.Text = "02"
        Me.Lal_02A1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lal_01A1
        '
        Me.Lal_01A1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_01A1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_01A1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_01A1.ForeColor = System.Drawing.Color.Red
        Me.Lal_01A1.Location = New System.Drawing.Point(768, 311)
        Me.Lal_01A1.Name = "Lal_01A1"
        Me.Lal_01A1.Size = New System.Drawing.Size(35, 35)
        Me.Lal_01A1.TabIndex = 39
        Me.Lal_01A1.Text = "01"
        Me.Lal_01A1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lal_20LietA1
        '
        Me.Lal_20LietA1.BackColor = System.Drawing.Color.Yellow
        Me.Lal_20LietA1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_20LietA1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_20LietA1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_20LietA1.ForeColor = System.Drawing.Color.Black
        Me.Lal_20LietA1.Location = New System.Drawing.Point(363, 281)
        Me.Lal_20LietA1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Lal_20LietA1.Name = "Lal_20LietA1"
        Me.Lal_20LietA1.Size = New System.Drawing.Size(260, 30)
        Me.Lal_20LietA1.TabIndex = 47
        Me.Lal_20LietA1.Text = "20 câu hỏi điểm liệt"
        Me.Lal_20LietA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lal_HangA1
        '
        Me.Lal_HangA1.BackColor = System.Drawing.Color.Blue
        Me.Lal_HangA1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_HangA1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_HangA1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_HangA1.ForeColor = System.Drawing.Color.Yellow
        Me.Lal_HangA1.Location = New System.Drawing.Point(420, 560)
        Me.Lal_HangA1.Name = "Lal_HangA1"
        Me.Lal_HangA1.Size = New System.Drawing.Size(46, 41)
        Me.Lal_HangA1.TabIndex = 50
        Me.Lal_HangA1.Text = "A1"
        Me.Lal_HangA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lal_HangA2
        '
        Me.Lal_HangA2.BackColor = System.Drawing.Color.White
        Me.Lal_HangA2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_HangA2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_HangA2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_HangA2.ForeColor = System.Drawing.Color.Green
        Me.Lal_HangA2.Location = New System.Drawing.Point(475, 560)
        Me.Lal_HangA2.Name = "Lal_HangA2"
        Me.Lal_HangA2.Size = New System.Drawing.Size(46, 41)
        Me.Lal_HangA2.TabIndex = 51
        Me.Lal_HangA2.Text = "A2"
        Me.Lal_HangA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lal_HangA3
        '
        Me.Lal_HangA3.BackColor = System.Drawing.Color.White
        Me.Lal_HangA3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_HangA3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_HangA3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_HangA3.ForeColor = System.Drawing.Color.Green
        Me.Lal_HangA3.Location = New System.Drawing.Point(531, 560)
        Me.Lal_HangA3.Name = "Lal_HangA3"
        Me.Lal_HangA3.Size = New System.Drawing.Size(46, 41)
        Me.Lal_HangA3.TabIndex = 52
        Me.Lal_HangA3.Text = "A3"
        Me.Lal_HangA3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lal_12A2
        '
        Me.Lal_12A2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_12A2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_12A2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_12A2.ForeColor = System.Drawing.Color.Red
        Me.Lal_12A2.Location = New System.Drawing.Point(891, 381)
        Me.Lal_12A2.Name = "Lal_12A2"
        Me.Lal_12A2.Size = New System.Drawing.Size(35, 35)
        Me.Lal_12A2.TabIndex = 61
        Me.Lal_12A2.Text = "12"
        Me.Lal_12A2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lal_12A2.Visible = False
        '
        'Lal_11A2
        '
        Me.Lal_11A2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_11A2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_11A2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_11A2.ForeColor = System.Drawing.Color.Red
        Me.Lal_11A2.Location = New System.Drawing.Point(850, 381)
        Me.Lal_11A2.Name = "Lal_11A2"
        Me.Lal_11A2.Size = New System.Drawing.Size(35, 35)
        Me.Lal_11A2.TabIndex = 60
        Me.Lal_11A2.Text = "11"
        Me.Lal_11A2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lal_11A2.Visible = False
        '
        'Lal_10A2
        '
        Me.Lal_10A2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_10A2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_10A2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_10A2.ForeColor = System.Drawing.Color.Red
        Me.Lal_10A2.Location = New System.Drawing.Point(809, 381)
        Me.Lal_10A2.Name = "Lal_10A2"
        Me.Lal_10A2.Size = New System.Drawing.Size(35, 35)
        Me.Lal_10A2.TabIndex = 59
        Me.Lal_10A2.Text = "10"
        Me.Lal_10A2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lal_10A2.Visible = False
        '
        'Lal_09A2
        '
        Me.Lal_09A2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_09A2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_09A2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_09A2.ForeColor = System.Drawing.Color.Red
        Me.Lal_09A2.Location = New System.Drawing.Point(768, 381)
        Me.Lal_09A2.Name = "Lal_09A2"
        Me.Lal_09A2.Size = New System.Drawing.Size(35, 35)
        Me.Lal_09A2.TabIndex = 58
        Me.Lal_09A2.Text = "09"
        Me.Lal_09A2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lal_09A2.Visible = False
        '
        'Lal_16A2
        '
        Me.Lal_16A2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_16A2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_16A2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_16A2.ForeColor = System.Drawing.Color.Red
        Me.Lal_16A2.Location = New System.Drawing.Point(890, 417)
        Me.Lal_16A2.Name = "Lal_16A2"
        Me.Lal_16A2.Size = New System.Drawing.Size(35, 35)
        Me.Lal_16A2.TabIndex = 65
        Me.Lal_16A2.Text = "16"
        Me.Lal_16A2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lal_16A2.Visible = False
        '
        'Lal_15A2
        '
        Me.Lal_15A2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_15A2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_15A2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_15A2.ForeColor = System.Drawing.Color.Red
        Me.Lal_15A2.Location = New System.Drawing.Point(850, 417)
        Me.Lal_15A2.Name = "Lal_15A2"
        Me.Lal_15A2.Size = New System.Drawing.Size(35, 35)
        Me.Lal_15A2.TabIndex = 64
        Me.Lal_15A2.Text = "15"
        Me.Lal_15A2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lal_15A2.Visible = False
        '
        'Lal_14A2
        '
        Me.Lal_14A2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_14A2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_14A2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_14A2.ForeColor = System.Drawing.Color.Red
        Me.Lal_14A2.Location = New System.Drawing.Point(809, 417)
        Me.Lal_14A2.Name = "Lal_14A2"
        Me.Lal_14A2.Size = New System.Drawing.Size(35, 35)
        Me.Lal_14A2.TabIndex = 63
        Me.Lal_14A2.Text = "14"
        Me.Lal_14A2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lal_14A2.Visible = False
        '
        'Lal_13A2
        '
        Me.Lal_13A2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_13A2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_13A2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_13A2.ForeColor = System.Drawing.Color.Red
        Me.Lal_13A2.Location = New System.Drawing.Point(768, 417)
        Me.Lal_13A2.Name = "Lal_13A2"
        Me.Lal_13A2.Size = New System.Drawing.Size(35, 35)
        Me.Lal_13A2.TabIndex = 62
        Me.Lal_13A2.Text = "13"
        Me.Lal_13A2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lal_13A2.Visible = False
        '
        'Lal_17A3
        '
        Me.Lal_17A3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_17A3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_17A3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_17A3.ForeColor = System.Drawing.Color.Red
        Me.Lal_17A3.Location = New System.Drawing.Point(931, 417)
        Me.Lal_17A3.Name = "Lal_17A3"
        Me.Lal_17A3.Size = New System.Drawing.Size(35, 35)
        Me.Lal_17A3.TabIndex = 84
        Me.Lal_17A3.Text = "17"
        Me.Lal_17A3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lal_17A3.Visible = False
        '
        'Lal_18A3
        '
        Me.Lal_18A3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lal_18A3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lal_18A3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lal_18A3.ForeColor = System.Drawing.Color.Red
        Me.Lal_18A3.Location = New System.Drawing.Point(972, 417)
        Me.Lal_18A3.Name = "Lal_18A3"
        Me.Lal_18A3.Size = New System.Drawing.Size(35, 35)
        Me.Lal_18A3.TabIndex = 85
        Me.Lal_18A3.Text = "18"
        Me.Lal_18A3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lal_18A3.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(368, 529)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(260, 31)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "Chọn sát hạch mô tô hạng"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(249, 216)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(486, 425)
        Me.Label2.TabIndex = 87
        '
        'Lab_SH_Oto
        '
        Me.Lab_SH_Oto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_SH_Oto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lab_SH_Oto.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_SH_Oto.ForeColor = System.Drawing.Color.Green
        Me.Lab_SH_Oto.Location = New System.Drawing.Point(397, 490)
        Me.Lab_SH_Oto.Name = "Lab_SH_Oto"
        Me.Lab_SH_Oto.Size = New System.Drawing.Size(199, 35)
        Me.Lab_SH_Oto.TabIndex = 89
        Me.Lab_SH_Oto.Text = "Đề ôn ngẫu nhiên"
        Me.Lab_SH_Oto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(5, 35)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(979, 37)
        Me.Label4.TabIndex = 90
        Me.Label4.Text = "CƠ SỞ MẪU"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(5, 64)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(979, 37)
        Me.Label5.TabIndex = 91
        Me.Label5.Text = "SAO MAI"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frm_Chinh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1020, 678)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Lab_SH_Oto)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Lal_18A3)
        Me.Controls.Add(Me.Lal_17A3)
        Me.Controls.Add(Me.Lal_16A2)
        Me.Controls.Add(Me.Lal_15A2)
        Me.Controls.Add(Me.Lal_14A2)
        Me.Controls.Add(Me.Lal_13A2)
        Me.Controls.Add(Me.Lal_12A2)
        Me.Controls.Add(Me.Lal_11A2)
        Me.Controls.Add(Me.Lal_10A2)
        Me.Controls.Add(Me.Lal_09A2)
        Me.Controls.Add(Me.Lal_HangA3)
        Me.Controls.Add(Me.Lal_HangA2)
        Me.Controls.Add(Me.Lal_HangA1)
        Me.Controls.Add(Me.Lal_20LietA1)
        Me.Controls.Add(Me.Lal_08A1)
        Me.Controls.Add(Me.Lal_07A1)
        Me.Controls.Add(Me.Lal_06A1)
        Me.Controls.Add(Me.Lal_05A1)
        Me.Controls.Add(Me.Lal_04A1)
        Me.Controls.Add(Me.Lal_03A1)
        Me.Controls.Add(Me.Lal_02A1)
        Me.Controls.Add(Me.Lal_01A1)
        Me.Controls.Add(Me.Lab_200Cau)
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
        Me.Controls.Add(Me.lab_D)
        Me.Controls.Add(Me.lab_C)
        Me.Controls.Add(Me.lab_B2)
        Me.Controls.Add(Me.lab_B1)
        Me.Controls.Add(Me.lab_SH_A1)
        Me.Controls.Add(Me.lab_OnSH)
        Me.Controls.Add(Me.lab_20DeOn)
        Me.Controls.Add(Me.lab_600Cau)
        Me.Controls.Add(Me.lab_Email)
        Me.Controls.Add(Me.lab_DienThoai)
        Me.Controls.Add(Me.lab_DiaChi)
        Me.Controls.Add(Me.lab_TenDV)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Chinh"
        Me.Text = "Ôn tập 600 câu hỏi"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lab_TenDV As System.Windows.Forms.Label
    Friend WithEvents lab_DiaChi As System.Windows.Forms.Label
    Friend WithEvents lab_DienThoai As System.Windows.Forms.Label
    Friend WithEvents lab_Email As System.Windows.Forms.Label
    Friend WithEvents lab_600Cau As System.Windows.Forms.Label
    Friend WithEvents lab_20DeOn As System.Windows.Forms.Label
    Friend WithEvents lab_OnSH As System.Windows.Forms.Label
    Friend WithEvents lab_SH_A1 As System.Windows.Forms.Label
    Friend WithEvents lab_B1 As System.Windows.Forms.Label
    Friend WithEvents lab_B2 As System.Windows.Forms.Label
    Friend WithEvents lab_C As System.Windows.Forms.Label
    Friend WithEvents lab_D As System.Windows.Forms.Label
    Friend WithEvents lab_01 As System.Windows.Forms.Label
    Friend WithEvents lab_02 As System.Windows.Forms.Label
    Friend WithEvents lab_03 As System.Windows.Forms.Label
    Friend WithEvents lab_04 As System.Windows.Forms.Label
    Friend WithEvents lab_05 As System.Windows.Forms.Label
    Friend WithEvents lab_06 As System.Windows.Forms.Label
    Friend WithEvents lab_07 As System.Windows.Forms.Label
    Friend WithEvents lab_08 As System.Windows.Forms.Label
    Friend WithEvents lab_09 As System.Windows.Forms.Label
    Friend WithEvents lab_10 As System.Windows.Forms.Label
    Friend WithEvents lab_11 As System.Windows.Forms.Label
    Friend WithEvents lab_12 As System.Windows.Forms.Label
    Friend WithEvents lab_13 As System.Windows.Forms.Label
    Friend WithEvents lab_14 As System.Windows.Forms.Label
    Friend WithEvents lab_15 As System.Windows.Forms.Label
    Friend WithEvents lab_16 As System.Windows.Forms.Label
    Friend WithEvents lab_17 As System.Windows.Forms.Label
    Friend WithEvents lab_18 As System.Windows.Forms.Label
    Friend WithEvents lab_19 As System.Windows.Forms.Label
    Friend WithEvents lab_20 As System.Windows.Forms.Label
    Friend WithEvents Lab_60Rot As System.Windows.Forms.Label
    Friend WithEvents Lab_200Cau As System.Windows.Forms.Label
    Friend WithEvents Lal_08A1 As System.Windows.Forms.Label
    Friend WithEvents Lal_07A1 As System.Windows.Forms.Label
    Friend WithEvents Lal_06A1 As System.Windows.Forms.Label
    Friend WithEvents Lal_05A1 As System.Windows.Forms.Label
    Friend WithEvents Lal_04A1 As System.Windows.Forms.Label
    Friend WithEvents Lal_03A1 As System.Windows.Forms.Label
    Friend WithEvents Lal_02A1 As System.Windows.Forms.Label
    Friend WithEvents Lal_01A1 As System.Windows.Forms.Label
    Friend WithEvents Lal_20LietA1 As System.Windows.Forms.Label
    Friend WithEvents Lal_HangA1 As System.Windows.Forms.Label
    Friend WithEvents Lal_HangA2 As System.Windows.Forms.Label
    Friend WithEvents Lal_HangA3 As System.Windows.Forms.Label
    Friend WithEvents Lal_12A2 As System.Windows.Forms.Label
    Friend WithEvents Lal_11A2 As System.Windows.Forms.Label
    Friend WithEvents Lal_10A2 As System.Windows.Forms.Label
    Friend WithEvents Lal_09A2 As System.Windows.Forms.Label
    Friend WithEvents Lal_16A2 As System.Windows.Forms.Label
    Friend WithEvents Lal_15A2 As System.Windows.Forms.Label
    Friend WithEvents Lal_14A2 As System.Windows.Forms.Label
    Friend WithEvents Lal_13A2 As System.Windows.Forms.Label
    Friend WithEvents Lal_17A3 As System.Windows.Forms.Label
    Friend WithEvents Lal_18A3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lab_SH_Oto As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
