''' <summary>
''' Runs one class D multiple-choice driving test: it builds 45 question buttons with up to four
''' answer boxes each, lets the candidate mark answers, counts down the time and grades the result.
''' Load lays the controls out in three columns of 15. Focusing a button shows its question image
''' and colors it red; leaving it colors it green or white, depending on whether any box holds "X".
''' Keys 1–4 on the focused button, or clicks on the current question's boxes, toggle the marks.
''' KetThuc is reached from the countdown, Esc or the finish label; it stops the timer, clears
''' DangLamBai, colors and counts the answers and fills Frm_KQ. Load already indexes the shared
''' arrays mCauHoi and mSoYTL, so they must be filled before it runs.
''' </summary>
Public Class frm_HangD

    '==================================================================================
    '----------------------------------------------------------------------------------
    Dim txtTraLoi(179) As Label '  biến toàn cục chứa mảng textbox câu trả lời
    ''' <summary>
    ''' Number labels 1–4 shown above each answer box, four per question at index question*4+option;
    ''' TrangThaiCH and KetThuc recolor them together with their button.
    ''' </summary>
    Dim labTraloi(179) As Label
    Dim butCauHoi(44) As Button '  biến toàn cục chứa các nut  câu hỏi
    ''' <summary>
    ''' 0-based index of the question whose button last got focus; answer clicks toggle only this
    ''' question's boxes.
    ''' </summary>
    Dim CauHH As Byte
    ' Question count, pass mark and class name of the test; a form for another class sets its own.
    Protected SoCau As Byte = 45, DiemDat As Byte = 36, TenHang As String = "D"

    '----------------------------------------------------------------------------------------------------------
    Public Sub loadCauHoi(ByVal cau As Short) ' nạp ảnh cho câu hỏi 
        Dim Path As String = Application.StartupPath & "/"
        ' This builds the path from the question number. For example, 12 gives "Image/600 cau
        ' hoi12.jpg" under the startup folder.
        pic_CauHoi.Load(Path & "Image/600 cau hoi" & cau & ".jpg")
    End Sub
    '-----------------------------------------------------------------------------------
    Public Sub TrangThaiCH(ByVal CauHoi As Integer, ByVal TThai As Byte)
        ' kt becomes True when at least one of the question's four boxes holds "X"; a box cleared
        ' to "" or " " counts as unmarked.
        Dim kt As Boolean = False
        For i As Byte = 0 To 3
            If txtTraLoi(CauHoi * 4 + i).Text = "X" Then kt = True
        Next
        ' State 1 paints an answered question green and an empty one WhiteSmoke; state 2 paints
        ' the focused question red. Any other value changes no color.
        Select Case TThai '  trang thai cau hoi
            Case 1  '  hiden kiem tra xem trong cau hoi rong hay   kt=true
                If kt = True Then '    da co cau tra loi
                    butCauHoi(CauHoi).BackColor = Color.Chartreuse
                    labTraloi(CauHoi * 4 + 0).BackColor = Color.Chartreuse
                    labTraloi(CauHoi * 4 + 1).BackColor = Color.Chartreuse
                    labTraloi(CauHoi * 4 + 2).BackColor = Color.Chartreuse
                    labTraloi(CauHoi * 4 + 3).BackColor = Color.Chartreuse

                Else
                    butCauHoi(CauHoi).BackColor = Color.WhiteSmoke
                    labTraloi(CauHoi * 4 + 0).BackColor = Color.WhiteSmoke
                    labTraloi(CauHoi * 4 + 1).BackColor = Color.WhiteSmoke
                    labTraloi(CauHoi * 4 + 2).BackColor = Color.WhiteSmoke
                    labTraloi(CauHoi * 4 + 3).BackColor = Color.WhiteSmoke

                    '                                                 hien cau hoi tra loi  nen trang
                End If
            Case 2  ' hien cau hoi  tra loi  nen do
                butCauHoi(CauHoi).BackColor = Color.Red
                labTraloi(CauHoi * 4 + 0).BackColor = Color.Red
                labTraloi(CauHoi * 4 + 1).BackColor = Color.Red
                labTraloi(CauHoi * 4 + 2).BackColor = Color.Red
                labTraloi(CauHoi * 4 + 3).BackColor = Color.Red
        End Select
    End Sub

    '-----------------------------------------------------------------------------------
    Public Sub KetThuc() ' 
        ' Clearing DangLamBai stops the focus handlers from recoloring and makes keys 1–4 do
        ' nothing, so the grading colors below stay; Esc and the finish label then close forms
        ' instead.
        DangLamBai = False
        '------------->  kiem tra dap an
        Timer1.Enabled = False
        Dim i As Byte
        Dim j As Byte
        Dim nTraLoi As Byte  '  so luong y tra loi
        Dim Dung As Byte = 0
        Dim Sai As Byte = 0
        Dim KhongTl As Byte = 0
        Dim KtraCauLiet As Boolean = False
        Dim CauLiet As String = ""

        ' The focused question is still red from EventGotFocus; state 1 repaints it green or white
        ' before critical questions are painted orange.
        TrangThaiCH(CauHH, 1)
        For i = 0 To SoCau - 1
            'Phat hien cau liet, xu ly tren an
            '-----------------------------------------------------------------------------------
            For j = 0 To 59
                ' mCauLiet holds 60 bank numbers of critical questions; a match paints the
                ' question orange with yellow digits, whatever the answer.
                If mCauHoi(i) = mCauLiet(j) Then
                    'Cau Liet
                    butCauHoi(i).BackColor = Color.Orange
                    labTraloi(i * 4).BackColor = Color.Orange
                    labTraloi(i * 4 + 1).BackColor = Color.Orange
                    labTraloi(i * 4 + 2).BackColor = Color.Orange
                    labTraloi(i * 4 + 3).BackColor = Color.Orange
                    butCauHoi(i).ForeColor = Color.Yellow
                End If
            Next

            '-----------------------------------------------------------------------------------
            'Cham diem

            nTraLoi = 0
            ' mTraLoi(i) stays 0 unless a marked box is the correct option, so a single wrong mark
            ' leaves 0, which never equals mDapAn.
            mTraLoi(i) = 0
            For j = 0 To 3
                If txtTraLoi(i * 4 + j).Text = "X" Then
                    nTraLoi = nTraLoi + 1 '  so luong y tra loi

                    ' mDapAn is indexed by bank number minus one and holds the correct option; j+1
                    ' turns the 0-based box into that option number.
                    If j + 1 = mDapAn(mCauHoi(i) - 1) Then
                        mTraLoi(i) = j + 1 '  lu day dua chon  de dung cho hien thi ket qua
                    Else
                        ' A marked wrong box turns dark red. An unmarked correct box turns blue
                        ' below, so a correct marked box keeps its normal look.
                        txtTraLoi(i * 4 + j).BackColor = Color.DarkRed
                        txtTraLoi(i * 4 + j).ForeColor = Color.Yellow
                    End If
                Else
                    If j + 1 = mDapAn(mCauHoi(i) - 1) Then
                        txtTraLoi(i * 4 + j).BackColor = Color.Blue
                        txtTraLoi(i * 4 + j).ForeColor = Color.Yellow
                    End If
                End If
            Next
            'nTraloi=1
            If nTraLoi = 1 Then
                ' Only exactly one mark can score. Example: answer 3 with box 3 alone marked gives
                ' mTraLoi 3 and Dung+1; boxes 2 and 3 marked give nTraLoi 2 and go to the wrong
                ' branch, though mTraLoi is 3.
                If mTraLoi(i) = mDapAn(mCauHoi(i) - 1) Then
                    Dung = Dung + 1 'So cau dung     
                Else
                    Sai = Sai + 1 'So cau sai
                    'Cham diem liet neu sai
                    For j = 0 To 59
                        ' Each match appends the 1-based position and ", ", so wrong critical
                        ' questions 7 and 12 give "7, 12, "; the flag fails the test below.
                        If (mCauHoi(i) = mCauLiet(j)) Then
                            KtraCauLiet = True
                            CauLiet = CauLiet & (i + 1) & ", "
                        End If
                    Next
                End If
            Else
                'nTraloi=0
                If nTraLoi = 0 Then
                    'So cau trang KhongTl
                    KhongTl = KhongTl + 1

                    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    'Neu tra loi trong thi xu ly cau liet nhu la phach cau liet
                    For j = 0 To 59
                        ' A blank critical question is handled exactly like a wrong one.
                        If (mCauHoi(i) = mCauLiet(j)) Then
                            KtraCauLiet = True
                            CauLiet = CauLiet & (i + 1) & ", "
                        End If
                    Next
                    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                Else
                    'Neu tra loi 2 y tro len
                    Sai = Sai + 1 'So cau sai
                    ' Two or more marks count as wrong, and on a critical question they also fail
                    ' the test.
                    For j = 0 To 59
                        If (mCauHoi(i) = mCauLiet(j)) Then
                            KtraCauLiet = True
                            CauLiet = CauLiet & (i + 1) & ", "
                        End If
                    Next
                End If
            End If
            'NEXT i
        Next
        'Hien thi so cau tra loi dung o label
        Lab_SoDung.Visible = True
        ' Each question takes exactly one counting branch, so Dung, Sai and KhongTl always add up
        ' to SoCau.
        Lab_Dung.Text = Dung
        'Hien thi so cau tra loi sai o label
        Lab_SoSai.Visible = True
        Lab_Sai.Text = Sai
        'Hien thi so cau trang
        Lab_KgTL.Visible = True
        Lab_Kg.Text = KhongTl
        Lab_GhiChu.Visible = True
        Lab_Khung.Visible = True

        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Label10.Visible = True
        Label11.Visible = True
        Label12.Visible = True
        Label13.Visible = True
        Label14.Visible = True

        ' Frm_KQ is used through its default instance: labels 1–3 get the counts, 4 the pass/fail
        ' text, 5 the class name and 6 the critical question list.
        Frm_KQ.Label1.Text = Dung
        Frm_KQ.Label2.Text = Sai
        Frm_KQ.Label3.Text = KhongTl
        If KtraCauLiet = True Then
            Frm_KQ.Label4.Text = "Không đạt"
            Frm_KQ.Label6.Visible = True
            Frm_KQ.Label6.Text = "Bạn đã làm sai Câu mất an toàn giao thông nghiêm trọng. Câu số: " & CauLiet
        Else
            ' A pass needs at least DiemDat correct (36 of 45 for D) and no critical question that
            ' is wrong, blank or multi-marked. The critical check above overrides the count.
            If Dung < DiemDat Then
                Frm_KQ.Label4.Text = "Không đạt"
            Else
                Frm_KQ.Label4.Text = "Đạt"
            End If
        End If

        Frm_KQ.Label5.Text = TenHang
        Frm_KQ.Show()

    End Sub

    ''' <summary>
    ''' Counts down the time held in two text labels, one step per tick, keeping two digits.
    ''' Example: 05:00 becomes 04:59 and 00:09 becomes 00:08; at 00:00 the test is graded, and
    ''' KetThuc disables the timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Temp As Byte
        Temp = Int(Lal_Giay.Text)
        If Temp > 0 Then
            Temp = Temp - 1
            If Temp < 10 Then
                Lal_Giay.Text = "0" & Temp
            Else
                Lal_Giay.Text = Temp
            End If

        Else
            ' Minutes and seconds both at zero means time is up.
            If Lal_Phut.Text = 0 Then
                KetThuc()
            Else
                Lal_Giay.Text = 59
                Temp = Int(Lal_Phut.Text) - 1
                If Temp < 10 Then
                    Lal_Phut.Text = "0" & Temp
                Else
                    Lal_Phut.Text = Temp

                End If

            End If
        End If
    End Sub

    Private Sub frm_HangD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Layout constants: the grid starts at (698, 56), buttons are 102 by 36, rows are 37 apart
        ' and columns 104 apart.
        Dim LeftBut As Short = 698
        Dim TopBut As Short = 56

        Dim w As Short = 102 '  width
        Dim h As Short = 36 '  heigth

        CauHH = 0

        ' The test is live from load, so focus changes color the buttons and keys 1–4 mark
        ' answers.
        DangLamBai = True
        ' Boxes are numbered question*4+option, so index 17 is question index 4 (shown as 5),
        ' option 2.
        For i As Byte = 0 To SoCau * 4 - 1       '   180  textbox for D
            Dim lab As New Label
            With lab
                .Name = "labTL_" & i + 1
                .Text = i Mod 4 + 1
                .BackColor = Color.Snow
                .TextAlign = ContentAlignment.MiddleCenter
                .AutoSize = True
                .TabStop = False
                ' Options beyond the question's count are hidden: a 3-option question has mSoYTL
                ' 3, so 3-1 < 3 hides the fourth label. Shown number labels are disabled.
                If mSoYTL(mCauHoi(Int(i / 4)) - 1) - 1 < i Mod 4 Then
                    .Visible = False
                Else
                    .Enabled = False
                End If

                ' i/4 is a floating divide, so indices 0–59 go to column 1, 60–119 to column 2 and
                ' 120–179 to column 3. Example: i=61 gives Int(15.25-15)=0, row 0 of column 2, at
                ' x=698+36+16+104=854.
                If (i / 4 < 15) Then
                    .Location = New Point(LeftBut + 36 + 16 * (i Mod 4), Int(i / 4) * (h + 1) + TopBut + 2)
                Else
                    If i / 4 < 30 Then

                        .Location = New Point(LeftBut + 36 + 16 * (i Mod 4) + (w + 2), Int(i / 4 - 15) * (h + 1) + TopBut + 2)
                    Else

                        .Location = New Point(LeftBut + 2 * w + 38 + 16 * (i Mod 4), Int(i / 4 - 30) * (h + 1) + TopBut + 2)
                    End If
                End If
            End With
            Me.Controls.Add(lab)
            labTraloi(i) = lab
        Next i
        '----------------------------------------------------------------------------------------------------------
        '_____________________So can ve ket thuc created lab_traloi
        '----------------------------------------------------------------------------------------------------------

        '----------------------------------------------------------------------------------------------------------
        '_____________________creat Txtbox_TraLoi
        For i As Byte = 0 To SoCau * 4 - 1  ' creat 180 textbox for D
            ' Answer boxes are Labels too, 14 by 14, placed 16 pixels below their number labels;
            ' Tag.X carries the box index for txtTraLoi_Click.
            Dim txt As New Label
            With txt
                .Name = "TxtTL_" & i + 1
                .Text = ""
                .BackColor = Color.White
                .BorderStyle = BorderStyle.Fixed3D
                .ForeColor = Color.Black
                .TextAlign = ContentAlignment.MiddleCenter
                .Size = New Point(14, 14)
                .Tag = New Point(i, 0)


                .TabStop = False

                ' Same hiding rule as the number labels, so a hidden box is never clicked and
                ' stays unmarked.
                If mSoYTL(mCauHoi(Int(i / 4)) - 1) - 1 < i Mod 4 Then
                    .Visible = False
                Else
                    .Enabled = True
                End If

                If (i / 4 < 15) Then
                    .Location = New Point(LeftBut + 35 + 16 * (i Mod 4), Int(i / 4) * (h + 1) + TopBut + 2 + 16)
                Else
                    If i / 4 < 30 Then
                        .Location = New Point(LeftBut + 36 + 16 * (i Mod 4) + (w + 2), Int(i / 4 - 15) * (h + 1) + TopBut + 2 + 16)
                    Else
                        .Location = New Point(LeftBut + 37 + 2 * w + 16 * (i Mod 4), Int(i / 4 - 30) * (h + 1) + TopBut + 2 + 16)
                    End If

                End If

            End With
            Me.Controls.Add(txt)
            txtTraLoi(i) = txt

            AddHandler txt.Click, AddressOf txtTraLoi_Click '  add event

        Next i


        Lab_VetSang.SendToBack()
        ''''''''''''''''''''''''''''''''''''''''''''''''
        '    create Buton CauHoi  ''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''''''''''''''

        For i As Byte = 0 To SoCau - 1   '  create  45  button radio for D
            Dim but As New Button
            With but
                .Name = "bCauhoi" & i + 1
                .Text = (i + 1)


                .TextAlign = ContentAlignment.MiddleLeft
                .FlatStyle = Windows.Forms.FlatStyle.Flat
                .BackColor = Color.Snow
                .Size = New Point(w, h) '  size
                ' Tag.X holds the 0-based question index that the focus and key handlers use to
                ' find the question's boxes and bank number.
                .Tag = New Point(i, 0)

                If i < 15 Then
                    .Location = New Point(LeftBut, (i) * (h + 1) + TopBut)
                Else
                    If i < 30 Then
                        .Location() = New Point(LeftBut + (2 + w), (i - 15) * (h + 1) + TopBut)
                    Else
                        .Location() = New Point(LeftBut + (2 + w) * 2, (i - 30) * (h + 1) + TopBut)
                    End If
                End If
            End With
            Me.Controls.Add(but)
            butCauHoi(i) = but

            ' Answers are typed on the focused button, and its focus events drive the highlight
            ' and the red, green or white coloring.
            AddHandler but.KeyPress, AddressOf EventPress
            AddHandler but.GotFocus, AddressOf EventGotFocus
            AddHandler but.LostFocus, AddressOf EventLostFocus
        Next i

        Label3.SendToBack()
    End Sub

    ''' <summary>
    ''' Tag.x \ 4 gives the clicked box's question. A click on the current question's box toggles
    ''' its "X". A click on another question's box only focuses that question's button, which fires
    ''' EventGotFocus, so marking a new question with the mouse takes two clicks.
    ''' </summary>
    Private Sub txtTraLoi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim txt As Label = sender
        If txt.Tag.x \ 4 = CauHH Then
            If txt.Text = "X" Then
                txt.Text = " "
            Else
                txt.Text = "X"
            End If
        Else
            butCauHoi(txt.Tag.x \ 4).Focus()
        End If
    End Sub

    Private Sub EventPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim but As Button
        but = sender
        Dim kqMsg As Byte
        Dim Ktra As Char = e.KeyChar
        ' Asc of the typed character is compared with Keys values: Keys.D1 to D4 equal the codes
        ' of '1' to '4', and Keys.Escape equals the Esc character.
        Select Case Asc(Ktra)
            Case Keys.D1 To Keys.D4
                If DangLamBai = True Then

                    ' Example: typing '3' gives yLua 3 and toggles box Tag.x*4+2; on a question
                    ' with only two options, the method exits before touching any box.
                    Dim yLua As Byte = Asc(Ktra) - Keys.D0
                    If mSoYTL(mCauHoi(but.Tag.x) - 1) < yLua Then Exit Select

                    If txtTraLoi(but.Tag.x * 4 + yLua - 1).Text = "X" Then
                        txtTraLoi(but.Tag.x * 4 + yLua - 1).Text = ""
                    Else
                        txtTraLoi(but.Tag.x * 4 + yLua - 1).Text = "X"
                    End If
                End If  'danglambai

            Case Keys.Escape ' esc to TL()
                ' During the test, Esc asks for confirmation before grading; after grading, it
                ' closes the form.
                If DangLamBai = True Then
                    kqMsg = MsgBox("Bạn có thực sự kết thúc không?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Thông báo")

                    If kqMsg = MsgBoxResult.Ok Then KetThuc()

                Else
                    Me.Close()
                End If

        End Select
    End Sub


    Private Sub EventGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim but As Button
        but = sender
        ' mCauHoi maps the on-screen position to a bank question number, which names the image
        ' file.
        loadCauHoi(mCauHoi(but.Tag.x)) ' lay anh cauhoi theo mang da truon
        CauHH = but.Tag.x         '   ge toa do theo mang cau hoi dung de dinh vi diem bat dau khi click 2 lan
        ' The highlight label sits 1 pixel inside the focused button and copies its number.
        Lab_VetSang.Top = but.Location.Y + 1
        Lab_VetSang.Left = but.Location.X + 1
        Lab_VetSang.Text = but.Text
        ' Coloring only during the test keeps the graded colors from being overwritten when focus
        ' moves afterwards.
        If DangLamBai = True Then
            TrangThaiCH(but.Tag.x, 2)  ' cau i la
        End If

    End Sub

    Private Sub EventLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim but As Button
        but = sender
        If DangLamBai = True Then
            TrangThaiCH(but.Tag.x, 1)
        End If

    End Sub

    Private Sub lab_KetThuc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_KetThuc.Click
        ' During the test the finish label asks before grading; after grading, it closes this
        ' form, the result form and Frm_NhapSBD.
        If DangLamBai = True Then
            Dim kq As Byte
            kq = MsgBox("Bạn có thực sự kết thúc không?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Thông báo")
            If kq = MsgBoxResult.Ok Then KetThuc()
        Else
            Me.Close()
            Frm_KQ.Close()
            Frm_NhapSBD.Close()
        End If
    End Sub
End Class
