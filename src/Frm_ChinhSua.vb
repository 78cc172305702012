''' <summary>
''' Drives the start screen of a driving-theory practice program. It brands the screen for one
''' training centre, lets the user pick a licence grade, and lays out a grid of up to twenty
''' numbered labels, one per practice exam set. Load calls TaoDapAn, fixes the frame origin, sets
''' the shared mChon_Hang and mLietMoto to the B2 values, applies centre 3 and builds the full
''' 20-label grid. The grade combo box then rewrites mChon_Hang, mLietMoto and mSoCH_Hang and
''' rearranges the grid. Clicking a grid label passes its number to ClickChonDe, which builds that
''' set for the current grade and shows the grade's exam form. The two heading labels open
''' frm_600Oto for the full question bank or the critical-question subset, with the size taken from
''' mLietMoto.
''' </summary>
Public Class Frm_ChinhSua
    ''' <summary>
    ''' Origin of the exam-set frame in form pixels: Trai_Khung is the left, Tren_Khung the top.
    ''' Load sets them to 300 and 324. Every grid position in Load and in the grade handler is an
    ''' offset from them, so they must be set before the first grade selection; until then they are
    ''' 0.
    ''' </summary>
    Dim Tren_Khung, Trai_Khung As Integer
    ''' <summary>
    ''' Stores the centre code in the shared mCSDT, which ClickChonDe reads later, then rewrites the
    ''' header labels and logos for that centre. Each case writes only the properties it names, and
    ''' everything else keeps its previous value. Calling this again with another code therefore
    ''' does not undo colours, visibility or positions set by an earlier case. A code outside 1 to 7
    ''' still updates mCSDT but leaves the header unchanged. Load calls it with 3.
    ''' </summary>
    Private Sub TenCSDT(ByVal MaCSDT As Byte)
        mCSDT = MaCSDT
        Select Case MaCSDT
            Case 1           'Trung tam dao tao Sat Hach Lai xe
                Lab_TenCSDT.Text = "TRUNG TÂM DẠY NGHỀ TƯ THỤC LÁI XE"
                Lab_TenLogo.Text = "AN KHANG"
                Lab_VP1.Text = "Văn phòng: 1 Đường H, Phường 1, Quận 1, TP. C"
                Lab_VP2.Text = "Sân tập lái: ấp 1, xã I, huyện J, TP. C"
                Lab_VP3.Text = "Điện thoại: 020.00000001"
                ' Case 1 keeps the two name labels and the three address lines, and hides the
                ' remaining contact labels and logo picture boxes listed here.
                PicBox_Logo.Visible = False
                PicBox_Ten.Visible = False
                Lab_DT.Visible = False
                Lab_Zalo.Visible = False
                Lab_FaceBook.Visible = False
                Lab_FB_HG.Visible = False
                PicBox_LogoHG.Visible = False

            Case 2           'trung tam dao tao lai xe
                Lab_TenCSDT.Text = "TRUNG TÂM ĐÀO TẠO VÀ SÁT HẠCH LÁI XE"
                ' Case 2 is the only case that moves controls, given as (Left, Top): the title
                ' goes to (2, 8), the logo to (12, 12) and the name image to (274, 42).
                ' Lab_TenLogo is not written, so it keeps its previous text.
                Lab_TenCSDT.Top = 8
                Lab_TenCSDT.Left = 2
                PicBox_Logo.Visible = True
                PicBox_Logo.Top = 12
                PicBox_Logo.Left = 12
                PicBox_Ten.Visible = True
                PicBox_Ten.Top = 42
                PicBox_Ten.Left = 274
                Lab_VP1.Text = "VP: 100 Đường Số 1 – Phường A – Quận B – TP. C"
                Lab_VP2.Text = "KV1 – Quốc Lộ 00 – Phường D – Quận E – TP. C"
                Lab_VP3.Text = "Thị Trấn F - Huyện G - TP. C"
                Lab_DT.Text = "Điện Thoại: 0200.0000.000 – 0900.000001"
                Lab_Zalo.Text = "Zalo: 0900.000001"
                Lab_FaceBook.Text = "Facebook: Trường Mẫu A"
                ' Frm_08DeA1 serves the three A grades and the frm_Hang forms serve B1, B2, C and
                ' DEF, so all five exam forms get this centre's logo, name image and title.
                ' ClickChonDe repeats the same change when mCSDT is 2. Referencing these forms
                ' goes through their default instances, which are created on first use.
                Frm_08DeA1.PicBox_Logo.Visible = True
                Frm_08DeA1.PicBox_Ten.Visible = True
                Frm_08DeA1.Lab_TenCSDT.Visible = True
                frm_HangB1.PicBox_Logo.Visible = True
                frm_HangB1.PicBox_Ten.Visible = True
                frm_HangB1.Lab_TenCSDT.Visible = True
                frm_HangB2.PicBox_Logo.Visible = True
                frm_HangB2.PicBox_Ten.Visible = True
                frm_HangB2.Lab_TenCSDT.Visible = True
                frm_HangC.PicBox_Logo.Visible = True
                frm_HangC.PicBox_Ten.Visible = True
                frm_HangC.Lab_TenCSDT.Visible = True
                frm_HangD.PicBox_Logo.Visible = True
                frm_HangD.PicBox_Ten.Visible = True
                frm_HangD.Lab_TenCSDT.Visible = True
                PicBox_LogoHG.Visible = False
                Lab_FB_HG.Visible = False
            Case 3            'trung tam dao tao lai xe
                Lab_TenCSDT.Text = "TRUNG TÂM ĐÀO TẠO VÀ SÁT HẠCH LÁI XE"
                ' Case 3 fills all six contact lines, including Lab_FB_HG, and hides only the two
                ' PicBox controls named here; every other label keeps the visibility it had before
                ' this call.
                Lab_TenLogo.Text = "KIM LONG"
                Lab_VP1.Text = "Văn phòng: 2 Đường K, Phường 2, Quận 2, TP. C"
                Lab_VP2.Text = "Học luật GTĐB: 3 Đường K, Phường 2, Quận 2, TP. C"
                Lab_VP3.Text = "Học hình thi cảm ứng và SÁT HẠCH: 4 Kênh L, xã M, huyện J"
                Lab_DT.Text = "Tel: 020.0000.0002 - 0000.0003"
                Lab_Zalo.Text = "Mob: 0900.000.002 - 0900.000.003       SMS: 0900.000.004"
                Lab_FaceBook.Text = "Web: www.school-b.example         Email: info@school-b.example"
                Lab_FB_HG.Text = "FaceBook: Kim Long Example"
                PicBox_Logo.Visible = False
                PicBox_Ten.Visible = False

            Case 4                          '--Trung tâm dạy nghề
                Lab_TenCSDT.Text = "TRUNG TÂM DẠY NGHỀ"
                Lab_TenLogo.Text = "PHÚC LỘC"
                Lab_VP1.Text = "Địa chỉ: 5 Đường N, xã O, huyện P, TP. C"
                Lab_VP2.Text = "Điện thoại: (020) 0000.0005"
                ' Case 4 has only two address lines, so Lab_VP3 is hidden rather than given text,
                ' and PicBox_LogoTD is shown in place of the other logos. Yellow backgrounds go on
                ' the two name labels and the two remaining lines.
                Lab_VP3.Visible = False
                Lab_TenLogo.BackColor = Color.Yellow
                Lab_TenCSDT.BackColor = Color.Yellow
                Lab_VP1.BackColor = Color.Yellow
                Lab_VP2.BackColor = Color.Yellow
                Lab_DT.Visible = False
                Lab_Zalo.Visible = False
                Lab_FaceBook.Visible = False
                Lab_FB_HG.Visible = False
                PicBox_LogoHG.Visible = False
                PicBox_Logo.Visible = False
                PicBox_Ten.Visible = False
                PicBox_LogoTD.Visible = True
            Case 5                          ' Trung tâm Giáo dục Nghề nghiệp Lái xe
                Lab_TenCSDT.Text = "TRUNG TÂM GIÁO DỤC NGHỀ NGHIỆP LÁI XE"
                Lab_TenLogo.Text = "MINH TÂM"
                Lab_VP1.Text = "Địa chỉ: 6 Đường N, xã O, huyện P, TP. C"
                Lab_VP2.Text = "Điện thoại: 0900000006"
                Lab_VP3.Text = "Email: info@school-e.example"
                ' Case 5 shows PicBox_LogoTP and uses all three address lines, so all three VP
                ' labels get the yellow background.
                PicBox_LogoTP.Visible = True
                Lab_DT.Visible = False
                Lab_TenLogo.BackColor = Color.Yellow
                Lab_TenCSDT.BackColor = Color.Yellow
                Lab_VP1.BackColor = Color.Yellow
                Lab_VP2.BackColor = Color.Yellow
                Lab_VP3.BackColor = Color.Yellow
                Lab_Zalo.Visible = False
                Lab_FaceBook.Visible = False
                Lab_FB_HG.Visible = False
                PicBox_LogoHG.Visible = False
                PicBox_Logo.Visible = False
                PicBox_Ten.Visible = False
            ' Lab_FaceBook and Lab_FB_HG are reused for other contact text here. Pic_Logo_ObveDex
            ' is the only image shown.
            Case 6
                Lab_TenCSDT.Text = "TRUNG TÂM DẠY NGHỀ"
                Lab_TenLogo.Text = "TÂN TIẾN"
                Lab_VP1.Text = "Trụ sở chính: 7 đường Q, phường 1, Quận 1, TP. C."
                Lab_VP2.Text = "Trụ sở hoạt động: 8 Đường R, phường 2, Quận 2, TP. C."
                Lab_VP3.Text = "Email: info@school-f.example,   website: school-f.example."
                Lab_DT.Text = "Điện thoại: 020.00000007,   HOTLINE: 0900000008 - 0900000009"
                Pic_Logo_ObveDex.Visible = True
                Lab_FB_HG.Text = "Điện thoại: 0900000010 - 0900000011"
                Lab_FaceBook.Text = "Nguyễn Văn A (Giáo viên dạy Luật và thực hành lái xe ô tô)"
                ' Case 6 is the only case that writes ForeColor, and no other case resets it or
                ' these SandyBrown backgrounds.
                Lab_TenLogo.BackColor = Color.SandyBrown
                Lab_TenLogo.ForeColor = Color.GreenYellow
                Lab_TenCSDT.BackColor = Color.SandyBrown
                Lab_TenCSDT.ForeColor = Color.GreenYellow
                Lab_VP1.BackColor = Color.Yellow
                Lab_VP2.BackColor = Color.Yellow
                Lab_VP3.BackColor = Color.Yellow
                Lab_DT.BackColor = Color.Yellow
                Lab_Zalo.Visible = False
                PicBox_LogoHG.Visible = False
                PicBox_Logo.Visible = False
                PicBox_Ten.Visible = False
                PicBox_LogoTP.Visible = False
            Case 7  '----Trung Tâm Dạy Nghề Lái Xe
                ' Case 7 uses the same visibility changes as case 1, with a website in place of
                ' the second address.
                Lab_TenCSDT.Text = "TRƯỜNG DẠY NGHỀ LÁI XE"
                Lab_TenLogo.Text = "ĐẠI DƯƠNG"
                Lab_VP1.Text = "Địa chỉ: Đường S, Phường 3, Quận 3, TP. C"
                Lab_VP2.Text = "Điện thoại:  0900 000 012"
                Lab_VP3.Text = "Website: school-g.example"
                PicBox_Logo.Visible = False
                PicBox_Ten.Visible = False
                Lab_DT.Visible = False
                Lab_Zalo.Visible = False
                Lab_FaceBook.Visible = False
                Lab_FB_HG.Visible = False
                PicBox_LogoHG.Visible = False

        End Select
    End Sub 'Ten Trung Tam Sat Hach

    ''' <summary>
    ''' Calls TaoDapAn before anything else, then fixes the frame origin. It sets mChon_Hang and
    ''' mLietMoto to 5 and 4, the values the B2 branch of the grade handler uses, and brands the
    ''' screen for centre 3. mSoCH_Hang is not set here; both heading click handlers derive it from
    ''' mLietMoto when clicked.
    ''' </summary>
    Private Sub Frm_ChinhSua_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TaoDapAn()
        Trai_Khung = 300
        Tren_Khung = 324

        mChon_Hang = 5
        mLietMoto = 4
        TenCSDT(3)

        ' The frame sits at (300, 324), and the headline label sits 45 right and 20 down from it,
        ' at (345, 344).
        Khung_1.Left = Trai_Khung
        Khung_1.Top = Tren_Khung
        lab_600Cau.Left = Trai_Khung + 45
        lab_600Cau.Top = Tren_Khung + 20

        Lab_60Rot.Left = Trai_Khung + 45
        lab_20DeOn.Left = Trai_Khung + 45
        ' The 20 set labels form 4 rows of 5, spaced 40 pixels both ways, starting 75 right of and
        ' 130 below the frame origin. With the origin above, columns fall at 375, 415, 455, 495
        ' and 535, and rows at 454, 494, 534 and 574. Each row and column copies values from
        ' labels placed earlier, so the assignments must stay in this order; moving a line above
        ' the one it reads would pick up a stale position.
        lab_01.Top = Tren_Khung + 130
        lab_02.Top = lab_01.Top
        lab_03.Top = lab_01.Top
        lab_04.Top = lab_01.Top
        lab_05.Top = lab_01.Top
        lab_01.Left = Trai_Khung + 75
        lab_02.Left = lab_01.Left + 40
        lab_03.Left = lab_02.Left + 40
        lab_04.Left = lab_03.Left + 40
        lab_05.Left = lab_04.Left + 40
        ' Every label from lab_09 to lab_20 is made visible, so the grid starts with all 20 sets,
        ' as in the B1/B2 layout. lab_01 to lab_08 are not touched here.
        lab_09.Visible = True
        lab_10.Visible = True

        lab_06.Top = lab_01.Top + 40
        lab_07.Top = lab_06.Top
        lab_08.Top = lab_06.Top
        lab_09.Top = lab_06.Top
        lab_10.Top = lab_06.Top
        lab_06.Left = lab_01.Left
        lab_07.Left = lab_02.Left
        lab_08.Left = lab_03.Left
        lab_09.Left = lab_04.Left
        lab_10.Left = lab_05.Left

        lab_11.Visible = True
        lab_12.Visible = True
        lab_13.Visible = True
        lab_14.Visible = True
        lab_15.Visible = True
        lab_11.Top = lab_06.Top + 40
        lab_12.Top = lab_11.Top
        lab_13.Top = lab_11.Top
        lab_14.Top = lab_11.Top
        lab_15.Top = lab_11.Top
        lab_11.Left = lab_01.Left
        lab_12.Left = lab_02.Left
        lab_13.Left = lab_03.Left
        lab_14.Left = lab_04.Left
        lab_15.Left = lab_05.Left
        lab_16.Visible = True
        lab_17.Visible = True
        lab_18.Visible = True
        lab_19.Visible = True
        lab_20.Visible = True
        lab_16.Top = lab_11.Top + 40
        lab_17.Top = lab_16.Top
        lab_18.Top = lab_16.Top
        lab_19.Top = lab_16.Top
        lab_20.Top = lab_16.Top
        lab_16.Left = lab_01.Left
        lab_17.Left = lab_02.Left
        lab_18.Left = lab_03.Left
        lab_19.Left = lab_04.Left
        lab_20.Left = lab_05.Left
        ' lab_OnSH is aligned with the headline column at 345. Its Top, like those of Lab_60Rot
        ' and lab_20DeOn, is not set here.
        lab_OnSH.Left = Trai_Khung + 45
    End Sub

    ''' <summary>
    ''' Compares the combo box's Text exactly against seven grade names and runs at most one block;
    ''' any other text leaves all state and layout unchanged. In list order (A1, A2, A3, B1, B2, C,
    ''' DEF), each block sets mChon_Hang to 1 through 7 and mLietMoto to 1, 2, 3, then 4 for every
    ''' grade from B1 on. It also sets mSoCH_Hang and updates the two heading labels. Finally it
    ''' rearranges the grid so the number of visible labels equals the number of sets ClickChonDe
    ''' accepts for that grade.
    ''' </summary>
    Private Sub CbBox_ChonHangThi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbBox_ChonHangThi.SelectedIndexChanged
        If CbBox_ChonHangThi.Text = "A1" Then
            mChon_Hang = 1
            ' The mSoCH_Hang written here holds only until a heading label is clicked, because
            ' both heading click handlers recompute it from mLietMoto.
            mSoCH_Hang = 200
            mLietMoto = 1
            lab_600Cau.Text = "200 Câu hỏi sát hạch lý thuyết"
            Lab_60Rot.Text = "20 Câu hỏi điểm liệt"
            ' A1 shows 8 sets as 2 rows of 4, shifted 20 right for the narrower grid: columns 395,
            ' 435, 475 and 515, rows 454 and 494. lab_05 to lab_08 move from the first row to the
            ' second.
            lab_01.Top = Tren_Khung + 130
            lab_02.Top = lab_01.Top
            lab_03.Top = lab_01.Top
            lab_04.Top = lab_01.Top
            lab_01.Left = (Trai_Khung + 75) + 20
            lab_02.Left = lab_01.Left + 40
            lab_03.Left = lab_02.Left + 40
            lab_04.Left = lab_03.Left + 40
            lab_05.Top = lab_01.Top + 40
            lab_06.Top = lab_01.Top + 40
            lab_07.Top = lab_01.Top + 40
            lab_08.Top = lab_01.Top + 40
            lab_05.Left = lab_01.Left
            lab_06.Left = lab_02.Left
            lab_07.Left = lab_03.Left
            lab_08.Left = lab_04.Left
            ' Every block writes Visible for each label from lab_09 to lab_20, so any grade can
            ' follow any other without leftover labels. No block hides lab_01 to lab_08, so none
            ' needs to show them. Positions of hidden labels are not reset.
            lab_09.Visible = False
            lab_10.Visible = False
            lab_11.Visible = False
            lab_12.Visible = False
            lab_13.Visible = False
            lab_14.Visible = False
            lab_15.Visible = False
            lab_16.Visible = False
            lab_17.Visible = False
            lab_18.Visible = False
            lab_19.Visible = False
            lab_20.Visible = False
        End If

        ' A2 shows 16 sets as 4 rows of 4 on A1's columns, at rows 454, 494, 534 and 574. Each
        ' row's Top is read from the first label of the row above (lab_05, then lab_09), so that
        ' label must be placed first.
        If CbBox_ChonHangThi.Text = "A2" Then
            mChon_Hang = 2
            mLietMoto = 2
            mSoCH_Hang = 450
            lab_600Cau.Text = "450 Câu hỏi sát hạch lý thuyết"
            Lab_60Rot.Text = "50 Câu hỏi điểm liệt"
            lab_01.Top = Tren_Khung + 130
            lab_02.Top = lab_01.Top
            lab_03.Top = lab_01.Top
            lab_04.Top = lab_01.Top
            lab_01.Left = (Trai_Khung + 75) + 20
            lab_02.Left = lab_01.Left + 40
            lab_03.Left = lab_02.Left + 40
            lab_04.Left = lab_03.Left + 40
            lab_05.Top = lab_01.Top + 40
            lab_06.Top = lab_01.Top + 40
            lab_07.Top = lab_01.Top + 40
            lab_08.Top = lab_01.Top + 40
            lab_05.Left = lab_01.Left
            lab_06.Left = lab_02.Left
            lab_07.Left = lab_03.Left
            lab_08.Left = lab_04.Left
            lab_09.Visible = True
            lab_10.Visible = True
            lab_11.Visible = True
            lab_12.Visible = True
            lab_09.Top = lab_05.Top + 40
            lab_10.Top = lab_05.Top + 40
            lab_11.Top = lab_05.Top + 40
            lab_12.Top = lab_05.Top + 40
            lab_09.Left = lab_01.Left
            lab_10.Left = lab_02.Left
            lab_11.Left = lab_03.Left
            lab_12.Left = lab_04.Left
            lab_13.Visible = True
            lab_14.Visible = True
            lab_15.Visible = True
            lab_16.Visible = True
            lab_13.Top = lab_09.Top + 40
            lab_14.Top = lab_09.Top + 40
            lab_15.Top = lab_09.Top + 40
            lab_16.Top = lab_09.Top + 40
            lab_13.Left = lab_01.Left
            lab_14.Left = lab_02.Left
            lab_15.Left = lab_03.Left
            lab_16.Left = lab_04.Left
            lab_17.Visible = False
            lab_18.Visible = False
            lab_19.Visible = False
            lab_20.Visible = False
        End If

        ' A3 shows 18 sets as 3 rows of 6, shifted 20 left for the wider row. The columns run from
        ' 355 to 555 in steps of 40, and the rows are 454, 494 and 534.
        If CbBox_ChonHangThi.Text = "A3" Then                    '--Xe Gan May 3 Banh
            mChon_Hang = 3
            mLietMoto = 3
            mSoCH_Hang = 500
            lab_600Cau.Text = "500 Câu hỏi sát hạch lý thuyết"
            Lab_60Rot.Text = "54 Câu hỏi điểm liệt"
            lab_01.Top = Tren_Khung + 130
            lab_02.Top = Tren_Khung + 130
            lab_03.Top = Tren_Khung + 130
            lab_04.Top = Tren_Khung + 130
            lab_05.Top = lab_01.Top
            lab_06.Top = lab_01.Top
            lab_01.Left = (Trai_Khung + 75) - 20
            lab_02.Left = lab_01.Left + 40
            lab_03.Left = lab_02.Left + 40
            lab_04.Left = lab_03.Left + 40
            lab_05.Left = lab_04.Left + 40
            lab_06.Left = lab_05.Left + 40
            lab_09.Visible = True
            lab_10.Visible = True
            lab_11.Visible = True
            lab_12.Visible = True
            lab_07.Top = lab_01.Top + 40
            lab_08.Top = lab_01.Top + 40
            lab_09.Top = lab_01.Top + 40
            lab_10.Top = lab_01.Top + 40
            lab_11.Top = lab_01.Top + 40
            lab_12.Top = lab_01.Top + 40
            lab_07.Left = lab_01.Left
            lab_08.Left = lab_02.Left
            lab_09.Left = lab_03.Left
            lab_10.Left = lab_04.Left
            lab_11.Left = lab_05.Left
            lab_12.Left = lab_06.Left
            lab_13.Visible = True
            lab_14.Visible = True
            lab_15.Visible = True
            lab_16.Visible = True
            lab_17.Visible = True
            lab_18.Visible = True
            lab_13.Top = lab_09.Top + 40
            lab_14.Top = lab_09.Top + 40
            lab_15.Top = lab_09.Top + 40
            lab_16.Top = lab_09.Top + 40
            lab_17.Top = lab_09.Top + 40
            lab_18.Top = lab_09.Top + 40
            lab_13.Left = lab_01.Left
            lab_14.Left = lab_02.Left
            lab_15.Left = lab_03.Left
            lab_16.Left = lab_04.Left
            lab_17.Left = lab_05.Left
            lab_18.Left = lab_06.Left
            lab_19.Visible = False
            lab_20.Visible = False
        End If

        ' B1 restores the 4-by-5 grid that Load builds (columns 375 to 535, rows 454 to 574) with
        ' all 20 sets shown. ClickChonDe puts no upper bound on the set number for B1 or B2.
        If CbBox_ChonHangThi.Text = "B1" Then
            mChon_Hang = 4
            mLietMoto = 4
            mSoCH_Hang = 574
            lab_600Cau.Text = "574 Câu hỏi sát hạch lý thuyết"
            Lab_60Rot.Text = "60 Câu hỏi điểm liệt"
            lab_01.Top = Tren_Khung + 130
            lab_02.Top = lab_01.Top
            lab_03.Top = lab_01.Top
            lab_04.Top = lab_01.Top
            lab_05.Top = lab_01.Top

            lab_01.Left = (Trai_Khung + 75)
            lab_02.Left = lab_01.Left + 40
            lab_03.Left = lab_02.Left + 40
            lab_04.Left = lab_03.Left + 40
            lab_05.Left = lab_04.Left + 40
            lab_09.Visible = True
            lab_10.Visible = True

            lab_06.Top = lab_01.Top + 40
            lab_07.Top = lab_06.Top
            lab_08.Top = lab_06.Top
            lab_09.Top = lab_06.Top
            lab_10.Top = lab_06.Top

            lab_06.Left = lab_01.Left
            lab_07.Left = lab_02.Left
            lab_08.Left = lab_03.Left
            lab_09.Left = lab_04.Left
            lab_10.Left = lab_05.Left

            lab_11.Visible = True
            lab_12.Visible = True
            lab_13.Visible = True
            lab_14.Visible = True
            lab_15.Visible = True
            lab_11.Top = lab_06.Top + 40
            lab_12.Top = lab_11.Top
            lab_13.Top = lab_11.Top
            lab_14.Top = lab_11.Top
            lab_15.Top = lab_11.Top
            lab_11.Left = lab_01.Left
            lab_12.Left = lab_02.Left
            lab_13.Left = lab_03.Left
            lab_14.Left = lab_04.Left
            lab_15.Left = lab_05.Left
            lab_16.Visible = True
            lab_17.Visible = True
            lab_18.Visible = True
            lab_19.Visible = True
            lab_20.Visible = True
            lab_16.Top = lab_11.Top + 40
            lab_17.Top = lab_16.Top
            lab_18.Top = lab_16.Top
            lab_19.Top = lab_16.Top
            lab_20.Top = lab_16.Top
            lab_16.Left = lab_01.Left
            lab_17.Left = lab_02.Left
            lab_18.Left = lab_03.Left
            lab_19.Left = lab_04.Left
            lab_20.Left = lab_05.Left
        End If

        ' B2 repeats the B1 layout; it differs only in mChon_Hang (5 instead of 4) and in the
        ' count written to mSoCH_Hang and the headline.
        If CbBox_ChonHangThi.Text = "B2" Then
            mChon_Hang = 5
            mLietMoto = 4
            mSoCH_Hang = 600
            lab_600Cau.Text = "600 Câu hỏi sát hạch lý thuyết"
            Lab_60Rot.Text = "60 Câu hỏi điểm liệt"
            lab_01.Top = Tren_Khung + 130
            lab_02.Top = lab_01.Top
            lab_03.Top = lab_01.Top
            lab_04.Top = lab_01.Top
            lab_05.Top = lab_01.Top

            lab_01.Left = (Trai_Khung + 75)
            lab_02.Left = lab_01.Left + 40
            lab_03.Left = lab_02.Left + 40
            lab_04.Left = lab_03.Left + 40
            lab_05.Left = lab_04.Left + 40
            lab_09.Visible = True
            lab_10.Visible = True

            lab_06.Top = lab_01.Top + 40
            lab_07.Top = lab_06.Top
            lab_08.Top = lab_06.Top
            lab_09.Top = lab_06.Top
            lab_10.Top = lab_06.Top

            lab_06.Left = lab_01.Left
            lab_07.Left = lab_02.Left
            lab_08.Left = lab_03.Left
            lab_09.Left = lab_04.Left
            lab_10.Left = lab_05.Left

            lab_11.Visible = True
            lab_12.Visible = True
            lab_13.Visible = True
            lab_14.Visible = True
            lab_15.Visible = True
            lab_11.Top = lab_06.Top + 40
            lab_12.Top = lab_11.Top
            lab_13.Top = lab_11.Top
            lab_14.Top = lab_11.Top
            lab_15.Top = lab_11.Top
            lab_11.Left = lab_01.Left
            lab_12.Left = lab_02.Left
            lab_13.Left = lab_03.Left
            lab_14.Left = lab_04.Left
            lab_15.Left = lab_05.Left
            lab_16.Visible = True
            lab_17.Visible = True
            lab_18.Visible = True
            lab_19.Visible = True
            lab_20.Visible = True
            lab_16.Top = lab_11.Top + 40
            lab_17.Top = lab_16.Top
            lab_18.Top = lab_16.Top
            lab_19.Top = lab_16.Top
            lab_20.Top = lab_16.Top
            lab_16.Left = lab_01.Left
            lab_17.Left = lab_02.Left
            lab_18.Left = lab_03.Left
            lab_19.Left = lab_04.Left
            lab_20.Left = lab_05.Left
        End If

        ' C lays out all four rows like B2, then hides the fourth row (lab_16 to lab_20). That
        ' leaves 15 sets, matching the De < 16 bound in ClickChonDe.
        If CbBox_ChonHangThi.Text = "C" Then
            mChon_Hang = 6
            mLietMoto = 4
            mSoCH_Hang = 600
            lab_600Cau.Text = "600 Câu hỏi sát hạch lý thuyết"
            Lab_60Rot.Text = "60 Câu hỏi điểm liệt"
            lab_01.Top = Tren_Khung + 130
            lab_02.Top = lab_01.Top
            lab_03.Top = lab_01.Top
            lab_04.Top = lab_01.Top
            lab_05.Top = lab_01.Top

            lab_01.Left = (Trai_Khung + 75)
            lab_02.Left = lab_01.Left + 40
            lab_03.Left = lab_02.Left + 40
            lab_04.Left = lab_03.Left + 40
            lab_05.Left = lab_04.Left + 40
            lab_09.Visible = True
            lab_10.Visible = True

            lab_06.Top = lab_01.Top + 40
            lab_07.Top = lab_06.Top
            lab_08.Top = lab_06.Top
            lab_09.Top = lab_06.Top
            lab_10.Top = lab_06.Top

            lab_06.Left = lab_01.Left
            lab_07.Left = lab_02.Left
            lab_08.Left = lab_03.Left
            lab_09.Left = lab_04.Left
            lab_10.Left = lab_05.Left

            lab_11.Visible = True
            lab_12.Visible = True
            lab_13.Visible = True
            lab_14.Visible = True
            lab_15.Visible = True
            lab_11.Top = lab_06.Top + 40
            lab_12.Top = lab_11.Top
            lab_13.Top = lab_11.Top
            lab_14.Top = lab_11.Top
            lab_15.Top = lab_11.Top
            lab_11.Left = lab_01.Left
            lab_12.Left = lab_02.Left
            lab_13.Left = lab_03.Left
            lab_14.Left = lab_04.Left
            lab_15.Left = lab_05.Left

            lab_16.Top = lab_11.Top + 40
            lab_17.Top = lab_16.Top
            lab_18.Top = lab_16.Top
            lab_19.Top = lab_16.Top
            lab_20.Top = lab_16.Top
            lab_16.Left = lab_01.Left
            lab_17.Left = lab_02.Left
            lab_18.Left = lab_03.Left
            lab_19.Left = lab_04.Left
            lab_20.Left = lab_05.Left

            lab_16.Visible = False
            lab_17.Visible = False
            lab_18.Visible = False
            lab_19.Visible = False
            lab_20.Visible = False

        End If

        ' DEF repeats the C block except for mChon_Hang, which is 7.
        If CbBox_ChonHangThi.Text = "DEF" Then
            mChon_Hang = 7
            mLietMoto = 4
            mSoCH_Hang = 600
            lab_600Cau.Text = "600 Câu hỏi sát hạch lý thuyết"
            Lab_60Rot.Text = "60 Câu hỏi điểm liệt"
            lab_01.Top = Tren_Khung + 130
            lab_02.Top = lab_01.Top
            lab_03.Top = lab_01.Top
            lab_04.Top = lab_01.Top
            lab_05.Top = lab_01.Top

            lab_01.Left = (Trai_Khung + 75)
            lab_02.Left = lab_01.Left + 40
            lab_03.Left = lab_02.Left + 40
            lab_04.Left = lab_03.Left + 40
            lab_05.Left = lab_04.Left + 40
            lab_09.Visible = True
            lab_10.Visible = True

            lab_06.Top = lab_01.Top + 40
            lab_07.Top = lab_06.Top
            lab_08.Top = lab_06.Top
            lab_09.Top = lab_06.Top
            lab_10.Top = lab_06.Top

            lab_06.Left = lab_01.Left
            lab_07.Left = lab_02.Left
            lab_08.Left = lab_03.Left
            lab_09.Left = lab_04.Left
            lab_10.Left = lab_05.Left

            lab_11.Visible = True
            lab_12.Visible = True
            lab_13.Visible = True
            lab_14.Visible = True
            lab_15.Visible = True
            lab_11.Top = lab_06.Top + 40
            lab_12.Top = lab_11.Top
            lab_13.Top = lab_11.Top
            lab_14.Top = lab_11.Top
            lab_15.Top = lab_11.Top
            lab_11.Left = lab_01.Left
            lab_12.Left = lab_02.Left
            lab_13.Left = lab_03.Left
            lab_14.Left = lab_04.Left
            lab_15.Left = lab_05.Left

            lab_16.Top = lab_11.Top + 40
            lab_17.Top = lab_16.Top
            lab_18.Top = lab_16.Top
            lab_19.Top = lab_16.Top
            lab_20.Top = lab_16.Top
            lab_16.Left = lab_01.Left
            lab_17.Left = lab_02.Left
            lab_18.Left = lab_03.Left
            lab_19.Left = lab_04.Left
            lab_20.Left = lab_05.Left

            lab_16.Visible = False
            lab_17.Visible = False
            lab_18.Visible = False
            lab_19.Visible = False
            lab_20.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Pressing Escape while this form receives the key ends the whole program through the End
    ''' statement. End stops execution at once, so no closing handlers of this or any other form
    ''' run.
    ''' </summary>
    Private Sub Frm_ChinhSua_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim KeyAscii As Char = e.KeyChar
        ' Asc of the pressed character is compared with Keys.Escape, whose numeric value 27 equals
        ' the ESC character code.
        If Asc(KeyAscii) = Keys.Escape Then        'phim ESC
            End
        End If

    End Sub

    ''' <summary>
    ''' Opens frm_600Oto for the full question bank. It clears mXemLiet and sets mSoCH_Hang to 200,
    ''' 450, 500 or 600 for mLietMoto 1 to 4 (A1, A2, A3, then every later grade). Show passes no
    ''' arguments, so both shared values are set first. Any other mLietMoto value keeps the previous
    ''' mSoCH_Hang.
    ''' </summary>
    Private Sub lab_600Cau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_600Cau.Click
        mXemLiet = False
        Select Case mLietMoto
            Case 1
                mSoCH_Hang = 200
            Case 2
                mSoCH_Hang = 450
            Case 3
                mSoCH_Hang = 500
            Case 4
                mSoCH_Hang = 600
        End Select
        frm_600Oto.Show()
    End Sub

    ''' <summary>
    ''' Opens the critical-question set. Its size by mLietMoto is 20, 50, 54 or 60; any other value
    ''' keeps the previous mSoCH_Hang.
    ''' </summary>
    Private Sub Lab_60Rot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab_60Rot.Click
        mXemLiet = True
        Select Case mLietMoto
            Case 1
                mSoCH_Hang = 20
            Case 2
                mSoCH_Hang = 50
            Case 3
                mSoCH_Hang = 54
            Case 4
                mSoCH_Hang = 60
        End Select
        ' This opens the same form as lab_600Cau_Click; before Show, the two handlers differ only
        ' in mXemLiet and the count.
        frm_600Oto.Show()
    End Sub

    Private Sub lab_OnSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_OnSH.Click
        ' Opens Frm_NhapSBD without passing the grade or centre as arguments.
        Frm_NhapSBD.Show()
    End Sub

    ''' <summary>
    ''' Builds practice set De for the grade shown in the combo box and shows that grade's exam
    ''' form. The three A grades share Frm_08DeA1 and pass their grade number 1, 2 or 3 to TaoDeOnA
    ''' along with De. B1, B2, C and DEF each call their own TaoBoDeOn_ routine and then the
    ''' matching BoDe routine with De, in that order. Set numbers above the grade's count (8 for A1,
    ''' 16 for A2, 18 for A3, 15 for C and DEF) do nothing. B1 and B2 take any number. The method is
    ''' Public, so other forms can call it under the same rules.
    ''' </summary>
    Public Sub ClickChonDe(ByVal De As Byte)
        ' For example, with A2 selected, clicking lab_12 passes 12. The A1 and A3 tests fail on
        ' the text, and 12 < 17 passes, so only TaoDeOnA(2, 12) runs and Frm_08DeA1 opens.
        If CbBox_ChonHangThi.Text = "A1" And De < 9 Then
            TaoDeOnA(1, De)
            Frm_08DeA1.Show()
        End If
        If CbBox_ChonHangThi.Text = "A2" And De < 17 Then
            TaoDeOnA(2, De)
            Frm_08DeA1.Show()
        End If
        If CbBox_ChonHangThi.Text = "A3" And De < 19 Then
            TaoDeOnA(3, De)
            Frm_08DeA1.Show()
        End If

        ' This test reads mCSDT and mChon_Hang instead of the combo text and the set bound. It
        ' therefore runs for A1 to A3 even when De was out of range and no form was shown.
        If mCSDT = 2 And (mChon_Hang = 1 Or mChon_Hang = 2 Or mChon_Hang = 3) Then
            Frm_08DeA1.PicBox_Logo.Visible = True
            Frm_08DeA1.PicBox_Ten.Visible = True
            Frm_08DeA1.Lab_TenCSDT.Visible = True
        End If

        If CbBox_ChonHangThi.Text = "B1" Then
            TaoBoDeOn_B1()
            BoDeB1(De)
            ' When the centre code is 2, the logo, name image and title are turned on before Show;
            ' other codes leave them as they were.
            If mCSDT = 2 Then
                frm_HangB1.PicBox_Logo.Visible = True
                frm_HangB1.PicBox_Ten.Visible = True
                frm_HangB1.Lab_TenCSDT.Visible = True
            End If
            frm_HangB1.Show()
        End If      '--Hang B1

        If CbBox_ChonHangThi.Text = "B2" Then
            TaoBoDeOn_B2()
            BoDeB2(De)
            If mCSDT = 2 Then
                frm_HangB2.PicBox_Logo.Visible = True
                frm_HangB2.PicBox_Ten.Visible = True
                frm_HangB2.Lab_TenCSDT.Visible = True
            End If
            frm_HangB2.Show()
        End If      '--Hang B2


        ' C and DEF accept sets 1 to 15, matching the three rows the grade handler leaves visible
        ' for them.
        If CbBox_ChonHangThi.Text = "C" And De < 16 Then
            TaoBoDeOn_C()
            BoDeC(De)
            If mCSDT = 2 Then
                frm_HangC.PicBox_Logo.Visible = True
                frm_HangC.PicBox_Ten.Visible = True
                frm_HangC.Lab_TenCSDT.Visible = True
            End If
            frm_HangC.Show()
        End If

        If CbBox_ChonHangThi.Text = "DEF" And De < 16 Then
            TaoBoDeOn_D()
            BoDeD(De)
            If mCSDT = 2 Then
                frm_HangD.PicBox_Logo.Visible = True
                frm_HangD.PicBox_Ten.Visible = True
                frm_HangD.Lab_TenCSDT.Visible = True
            End If
            frm_HangD.Show()
        End If

    End Sub

    ''' <summary>
    ''' Each grid label passes its own number as the set number. Hidden labels cannot be clicked,
    ''' which keeps the number within the grade's count in normal use.
    ''' </summary>
    Private Sub lab_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_01.Click
        ClickChonDe(1)
    End Sub

    Private Sub lab_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_02.Click
        ClickChonDe(2)
    End Sub
    Private Sub lab_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_03.Click
        ClickChonDe(3)
    End Sub

    Private Sub lab_04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_04.Click
        ClickChonDe(4)
    End Sub

    Private Sub lab_05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_05.Click
        ClickChonDe(5)
    End Sub

    Private Sub lab_06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_06.Click
        ClickChonDe(6)
    End Sub

    Private Sub lab_07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_07.Click
        ClickChonDe(7)
    End Sub

    Private Sub lab_08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_08.Click
        ClickChonDe(8)
    End Sub

    Private Sub lab_09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_09.Click
        ClickChonDe(9)
    End Sub

    Private Sub lab_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_10.Click
        ClickChonDe(10)
    End Sub

    Private Sub lab_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_11.Click
        ClickChonDe(11)
    End Sub

    Private Sub lab_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_12.Click
        ClickChonDe(12)
    End Sub

    Private Sub lab_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_13.Click
        ClickChonDe(13)
    End Sub

    Private Sub lab_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_14.Click
        ClickChonDe(14)
    End Sub

    Private Sub lab_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_15.Click
        ClickChonDe(15)
    End Sub

    Private Sub lab_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_16.Click
        ClickChonDe(16)
    End Sub

    Private Sub lab_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_17.Click
        ClickChonDe(17)
    End Sub

    Private Sub lab_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_18.Click
        ClickChonDe(18)
    End Sub

    ''' <summary>
    ''' lab_19 and lab_20 are visible only in the B1 and B2 layouts and in the grid Load builds, so
    ''' in normal use 19 and 20 reach ClickChonDe only for those grades.
    ''' </summary>
    Private Sub lab_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_19.Click
        ClickChonDe(19)
    End Sub

    Private Sub lab_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_20.Click
        ClickChonDe(20)
    End Sub

    Private Sub PicBox_Ten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBox_Ten.Click

    End Sub
End Class
