''' <summary>
''' Collects a candidate number, previews the candidate details, then builds and opens the exam for
''' the licence class held in mChon_Hang. On load, the header labels, colours and logo are chosen
''' from mCSDT. Pressing Enter in Txt_SBD or clicking Button2 only reveals the detail labels and
''' shows the class code. But_DangNhap does the real work: it calls the matching exam builder, opens
''' that class's test form, adds branding when mCSDT is 2, and closes this form. Neither mChon_Hang
''' nor mCSDT is assigned here, so both must already be set before this form loads or its buttons
''' are used.
''' </summary>
Public Class Frm_NhapSBD

    ''' <summary>
    ''' Closes the form without building or opening any exam.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Txt_SBD_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_SBD.KeyUp
        ' Only Enter reacts, and an empty number is ignored, so focus stays in the text box.
        If e.KeyCode = Keys.Enter Then
            If Len(Txt_SBD.Text) = 0 Then
            Else
                ' Focus moves to the login button so the user can go straight on to start the
                ' exam.
                But_DangNhap.Focus()
                Lab_CMT.Visible = True
                Lab_DiaChi.Visible = True
                Lab_HoTen.Visible = True
                Lab_NgaySinh.Visible = True
                Lab_Hang.Visible = True
                PictureBox2.Visible = True
                ' Values 1–7 map to A1, A2, A3, B1, B2, C and D. Any other value leaves Lab_Hang
                ' visible with whatever text it already had.
                Select Case mChon_Hang
                    Case 1
                        Lab_Hang.Text = "A1"
                    Case 2
                        Lab_Hang.Text = "A2"
                    Case 3
                        Lab_Hang.Text = "A3"
                    Case 4
                        Lab_Hang.Text = "B1"
                    Case 5
                        Lab_Hang.Text = "B2"
                    Case 6
                        Lab_Hang.Text = "C"
                    Case 7
                        Lab_Hang.Text = "D"
                End Select
            End If
        End If

    End Sub

    Private Sub But_DangNhap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_DangNhap.Click

        ' With no number entered, nothing is built and the form stays open.
        If Len(Txt_SBD.Text) = 0 Then
            Txt_SBD.Focus()
            Exit Sub
        End If
        ' Classes 1–3 each have their own builder but share Frm_08DeA1. Classes 4–7 pass a shifted
        ' index to TaoDeThiCacHang; for example, mChon_Hang 5 calls TaoDeThiCacHang(2) and opens
        ' frm_HangB2. Any other value opens nothing, yet the form still closes below.
        Select Case mChon_Hang
            Case 1
                Call TaoDeSH_A1()
                Frm_08DeA1.Show()

            Case 2
                Call TaoDeSH_A2()
                Frm_08DeA1.Show()
            Case 3
                Call TaoDeSH_A3()
                Frm_08DeA1.Show()
            Case 4
                TaoDeThiCacHang(1)
                ' The logo, name picture and centre-name label are turned on only when mCSDT is 2;
                ' otherwise they keep their existing state.
                If mCSDT = 2 Then
                    frm_HangB1.PicBox_Logo.Visible = True
                    frm_HangB1.PicBox_Ten.Visible = True
                    frm_HangB1.Lab_TenCSDT.Visible = True
                End If
                frm_HangB1.Show()

            Case 5
                TaoDeThiCacHang(2)
                If mCSDT = 2 Then
                    frm_HangB2.PicBox_Logo.Visible = True
                    frm_HangB2.PicBox_Ten.Visible = True
                    frm_HangB2.Lab_TenCSDT.Visible = True
                End If
                frm_HangB2.Show()
            Case 6
                TaoDeThiCacHang(3)
                If mCSDT = 2 Then
                    frm_HangC.PicBox_Logo.Visible = True
                    frm_HangC.PicBox_Ten.Visible = True
                    frm_HangC.Lab_TenCSDT.Visible = True
                End If
                frm_HangC.Show()
            Case 7
                TaoDeThiCacHang(4)
                If mCSDT = 2 Then
                    frm_HangD.PicBox_Logo.Visible = True
                    frm_HangD.PicBox_Ten.Visible = True
                    frm_HangD.Lab_TenCSDT.Visible = True
                End If
                frm_HangD.Show()
        End Select
        'ValriRen:
        If mCSDT = 2 And (mChon_Hang = 1 Or mChon_Hang = 2 Or mChon_Hang = 3) Then
            Frm_08DeA1.PicBox_Logo.Visible = True
            Frm_08DeA1.PicBox_Ten.Visible = True
            Frm_08DeA1.Lab_TenCSDT.Visible = True
        End If
        ' Every path past the empty-number check closes this form, even when no test form was
        ' opened.
        Me.Close()
    End Sub

    Private Sub Frm_NhapSBD_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ThuMuc As String
        ' The trailing slash lets the logo paths be joined directly.
        ThuMuc = Application.StartupPath & "/"

        ' Cases 1, 7 and 8 keep the designer's header unchanged. Any value not listed, including
        ' 0, falls through to Case Else.
        Select Case mCSDT
            Case 1 'EltaZa
            Case 2 'ValriRen

                Label1.BackColor = Color.White
                Label2.BackColor = Color.White
                Label3.BackColor = Color.White
                Label2.Text = "TRUNG TÂM ĐÀO TẠO VÀ SÁT HẠCH LÁI XE"
                Label2.ForeColor = Color.Green
                Label3.Text = "MÀU HOA ĐỎ"
                Label3.ForeColor = Color.Red
                ' PictureBox.Load reads the file at this path, so a missing image raises an
                ' exception and the remaining lines in this case do not run.
                PictureBox1.Load(ThuMuc & "Image/Logo JALSAVEL.jpg")
                PictureBox3.Visible = True
            Case 3 'DrameVio
                Label2.Text = "TRUNG TÂM ĐÀO TẠO VÀ SÁT HẠCH LÁI XE"
                Label2.ForeColor = Color.Blue
                Label3.Text = "HOÀNG GIA"
                Label3.ForeColor = Color.Red
                PictureBox1.Load(ThuMuc & "Image/Logo HG new.jpg")
            Case 4 'PelraDor

                Label1.BackColor = Color.Yellow
                Label2.BackColor = Color.Yellow
                Label3.BackColor = Color.Yellow
                Label2.Text = "TRUNG TÂM DẠY NGHỀ"
                Label2.ForeColor = Color.Green
                Label3.Text = "THÀNH ĐẠT"
                Label3.ForeColor = Color.Red
                PictureBox1.Load(ThuMuc & "Image/Logo Thành Đạt.jpg")

            Case 5 'IxleLia

                Label1.BackColor = Color.Yellow
                Label2.BackColor = Color.Yellow
                Label3.BackColor = Color.Yellow
                Label2.Text = "TRUNG TÂM GIÁO DỤC NGHỀ NGHIỆP LÁI XE"
                Label2.ForeColor = Color.Green
                Label3.Text = "THÀNH PHÁT"
                Label3.ForeColor = Color.Red
                PictureBox1.Load(ThuMuc & "Image/Logo Thành Phát.jpg")
            Case 6 'ObveDex
                Label1.BackColor = Color.SandyBrown
                Label2.BackColor = Color.SandyBrown
                Label3.BackColor = Color.SandyBrown
                Label2.Text = "TRUNG TÂM DẠY NGHỀ"
                Label2.ForeColor = Color.GreenYellow
                Label3.Text = "THÁI SƠN"
                Label3.ForeColor = Color.GreenYellow
                PictureBox1.Load(ThuMuc & "Image/Logo ObveDex.jpg")
                ' The picture background is given the same colour as the three labels so the logo
                ' blends into the header.
                PictureBox1.BackColor = Color.SandyBrown
            Case 7 'TTGDTX
            Case 8 'Co Khi 1
            Case Else '0 HV
                Label2.Text = "TRƯỜNG TRUNG CẤP NGHỀ KỸ THUẬT CÔNG NGHỆ"
                Label2.ForeColor = Color.Blue
                Label3.Text = "HÙNG VƯƠNG"
                Label3.ForeColor = Color.Red
                PictureBox1.Load(ThuMuc & "Image/EltazaLogo.jpg")
        End Select
    End Sub
    ''' <summary>
    ''' Repeats the Enter-key preview, except that an empty number puts focus back in Txt_SBD.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Len(Txt_SBD.Text) = 0 Then
            Txt_SBD.Focus()
        Else
            But_DangNhap.Focus()
            Lab_CMT.Visible = True
            Lab_DiaChi.Visible = True
            Lab_HoTen.Visible = True
            Lab_NgaySinh.Visible = True
            Lab_Hang.Visible = True
            PictureBox2.Visible = True
            Select Case mChon_Hang
                Case 1
                    Lab_Hang.Text = "A1"
                Case 2
                    Lab_Hang.Text = "A2"
                Case 3
                    Lab_Hang.Text = "A3"
                Case 4
                    Lab_Hang.Text = "B1"
                Case 5
                    Lab_Hang.Text = "B2"
                Case 6
                    Lab_Hang.Text = "C"
                Case 7
                    Lab_Hang.Text = "D"
            End Select
        End If
    End Sub
End Class
