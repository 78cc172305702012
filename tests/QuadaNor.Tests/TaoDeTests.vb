''' <summary>The motorcycle practice tests and the random mock exam.</summary>
Public Class TaoDeTests
    Inherits KiemThuForm

    ''' <summary>
    ''' Question j of test De (from 1) among SoDe interleaved tests is DanhSach(SoDe·j + De − 1).
    ''' For example, with SoDe 8 and De 3 the questions are positions 2, 10, 18 … 194.
    ''' </summary>
    Private Shared Function DeA(DanhSach As Short(), SoDe As Integer, De As Integer) As Short()
        Return Enumerable.Range(0, 25).Select(Function(j) DanhSach(SoDe * j + De - 1)).ToArray()
    End Function

    <Fact>
    Public Sub MotorcyclePracticeTestsInterleaveTheClassList()
        TaoDapAn()
        ' A1 test 3 draws from m200Canh split into 8 tests. A3 test 18 draws from m600Canh split
        ' into 18 tests.
        TaoDeOnA(1, 3)
        Assert.Equal(DeA(m200Canh, 8, 3), mCauHoi.Take(25))
        TaoDeOnA(3, 18)
        Assert.Equal(DeA(m600Canh, 18, 18), mCauHoi.Take(25))
        ' Eight tests of 25 questions make 200, so together the A1 tests must use each entry of
        ' m200Canh exactly once.
        Dim TatCa = Enumerable.Range(1, 8).SelectMany(Function(De)
                                                          TaoDeOnA(1, De)
                                                          Return mCauHoi.Take(25).ToArray()
                                                      End Function)
        Assert.Equal(m200Canh.OrderBy(Function(x) x), TatCa.OrderBy(Function(x) x))
    End Sub

    ''' <summary>Opens Frm_NhapSBD for class Hang from Frm_ChinhSua and registers as a user does.</summary>
    Private Shared Function DangKy(Hang As String) As Frm_NhapSBD
        Dim Menu = My.Forms.Frm_ChinhSua
        Menu.Show()
        Menu.CbBox_ChonHangThi.SelectedItem = Hang
        Bam(Menu.lab_OnSH)
        Dim f = My.Forms.Frm_NhapSBD
        ' Pressing Enter in the number box shows the chosen class. Clicking But_DangNhap then
        ' builds the exam and disposes this form.
        f.Txt_SBD.Text = "29A-0123"
        GoiSuKien(f.Txt_SBD, "OnKeyUp", New KeyEventArgs(Keys.Enter))
        Assert.True(f.Lab_Hang.Visible)
        Assert.Equal(Hang, f.Lab_Hang.Text)
        f.But_DangNhap.PerformClick()
        Assert.True(f.IsDisposed)
        Return f
    End Function

    <Fact>
    Public Sub EmptyRegistrationNumberBuildsNoExamAndPutsTheCursorBack()
        Dim Menu = My.Forms.Frm_ChinhSua
        Menu.Show()
        Bam(Menu.lab_OnSH)
        Dim f = My.Forms.Frm_NhapSBD
        f.ActiveControl = f.But_DangNhap
        ' mCauHoi is zeroed first, so any exam built by the click or the Enter below would leave
        ' nonzero entries.
        Array.Clear(mCauHoi, 0, 45)
        f.But_DangNhap.PerformClick()
        GoiSuKien(f.Txt_SBD, "OnKeyUp", New KeyEventArgs(Keys.Enter))
        Assert.True(f.Visible)
        ' With an empty number, neither the click nor Enter proceeds, and the cursor returns to
        ' Txt_SBD.
        Assert.Same(f.Txt_SBD, f.ActiveControl)
        Assert.False(f.Lab_Hang.Visible)
        Assert.All(mCauHoi, Sub(Cau) Assert.Equal(0S, Cau))
    End Sub

    <Fact>
    Public Sub RandomB2ExamIsOneOfTheB2SetsOnFrmHangB2()
        DangKy("B2")
        Assert.True(My.Forms.frm_HangB2.Visible)
        ' The random B2 exam must match, as a sorted set, one of the 20 columns of mHaiNam_B2.
        Assert.Contains(CacCau(35), Enumerable.Range(0, 20).Select(Function(De) Enumerable.Range(0, 35).Select(Function(i) mHaiNam_B2(i, De)).OrderBy(Function(x) x).ToArray()))
    End Sub

    <Fact>
    Public Sub RandomA2ExamIsOneOfTheA2TestsOnFrm08DeA1()
        DangKy("A2")
        Assert.Equal(25, Dem(My.Forms.Frm_08DeA1, "bCauhoi"))
        ' A2 splits m600Canh into 16 interleaved tests, and the random exam must be one of them in
        ' order.
        Assert.Contains(mCauHoi.Take(25).ToArray(), Enumerable.Range(1, 16).Select(Function(De) DeA(m600Canh, 16, De)))
    End Sub
End Class
