''' <summary>The exam screens of every class and their grading.</summary>
Public Class BaiThiTests
    Inherits KiemThuForm

    ''' <summary>
    ''' Reads the result form's five labels in the order the tests expect them: right answers, wrong
    ''' or double-marked answers, blanks, verdict and class name. For example, one wrong, one
    ''' double-marked and one blank out of 45 gives "42", "2", "1".
    ''' </summary>
    Private Shared Function KetQua(KQ As Frm_KQ) As String()
        Return {KQ.Label1.Text, KQ.Label2.Text, KQ.Label3.Text, KQ.Label4.Text, KQ.Label5.Text}
    End Function

    <Fact>
    Public Sub B2PracticeTest3OpensWith35QuestionsShowsTheirImagesAndIsGraded()
        ' No class is chosen on Frm_ChinhSua here, so clicking lab_03 must open B2's screen
        ' without any choice.
        Dim Menu = My.Forms.Frm_ChinhSua
        Menu.Show()
        Bam(Menu.lab_03)
        Dim f = My.Forms.frm_HangB2
        Assert.True(f.Visible)
        ' Four answer boxes per question, so 35 × 4 = 140.
        Assert.Equal({35, 140}, {Dem(f, "bCauhoi"), Dem(f, "TxtTL_")})
        Assert.Equal("22", f.Lal_Phut.Text)
        ' Test 3 is column 2 of mHaiNam_B2 (columns count from 0). Both sides are sorted, so only
        ' the set of questions is compared, not their order.
        Assert.Equal(Enumerable.Range(0, 35).Select(Function(i) mHaiNam_B2(i, 2)).OrderBy(Function(x) x), CacCau(35))
        ' Focusing the second question's button loads that question's image, so the path must end
        ' with mCauHoi(1).
        GoiSuKien(Nut(f, 1), "OnGotFocus", EventArgs.Empty)
        Assert.EndsWith("/Image/600 cau hoi" & mCauHoi(1) & ".jpg", f.pic_CauHoi.ImageLocation)
        Assert.NotNull(f.pic_CauHoi.Image)
        ' Two ordinary questions are answered wrong and the third is left blank: 35 − 2 − 1 = 32
        ' right, exactly B2's pass mark, so the result is "Đạt" and no critical question is
        ' listed.
        Dim KQ = Cham(f, Sai:=CauThuong(2), Trong:=CauThuong(3).Skip(2).ToArray())
        Assert.Equal({"32", "2", "1", "Đạt", "B2"}, KetQua(KQ))
        Assert.False(KQ.Label6.Visible)
    End Sub

    <Fact>
    Public Sub B1PracticeTestFromFrmChinhOpensWith30QuestionsAndIsGraded()
        Dim Menu = My.Forms.frm_Chinh
        Menu.Show()
        ' On frm_Chinh the class is picked first with its own label; lab_05 then opens test 5.
        Bam(Menu.lab_B1)
        Bam(Menu.lab_05)
        Dim f = My.Forms.frm_HangB1
        Assert.True(f.Visible)
        Assert.Equal({30, 120}, {Dem(f, "bCauhoi"), Dem(f, "TxtTL_")})
        Assert.Equal("20", f.Lal_Phut.Text)
        Assert.Equal({"30", "0", "0", "Đạt", "B1"}, KetQua(Cham(f)))
    End Sub

    <Fact>
    Public Sub MotorcyclePracticeTestHas25QuestionsAndTheClassPassMark()
        Dim Menu = My.Forms.Frm_ChinhSua
        Menu.Show()
        ' A1 and A2 share Frm_08DeA1, and four wrong answers leave 21 right: enough for A1's mark
        ' of 21 but not for A2's 23.
        For Each Hang In {("A1", "Đạt"), ("A2", "Không đạt")}
            Menu.CbBox_ChonHangThi.SelectedItem = Hang.Item1
            Bam(Menu.lab_03)
            Dim f = My.Forms.Frm_08DeA1
            Assert.Equal({25, 100}, {Dem(f, "bCauhoi"), Dem(f, "TxtTL_")})
            Assert.Equal("19", f.Lal_Phut.Text)
            Assert.Equal({"21", "4", "0", Hang.Item2, Hang.Item1}, KetQua(Cham(f, Sai:=CauThuong(4))))
            Bam(f.lab_KetThuc)
        Next
    End Sub

    ''' <summary>
    ''' Class D's test 1 from frm_Chinh, taken again for each rule: pass at the mark and fail one
    ''' below it, critical questions that are wrong, blank or marked twice, and the counts of
    ''' double marks and blanks.
    ''' </summary>
    <Fact>
    Public Sub GradingRulesOfTheExamScreen()
        Dim Menu = My.Forms.frm_Chinh
        Menu.Show()
        Bam(Menu.lab_D)
        ' Each call clicks lab_01 again, so every case below grades a newly opened class D test 1.
        Dim Mo = Function() As frm_HangD
                     Bam(Menu.lab_01)
                     Return My.Forms.frm_HangD
                 End Function
        Dim Dong = Sub() Bam(My.Forms.frm_HangD.lab_KetThuc)

        Dim f = Mo()
        ' 45 − 9 = 36 right passes, and the next case shows 35 fails, so 36 is class D's mark.
        Assert.Equal({"36", "9", "0", "Đạt", "D"}, KetQua(Cham(f, CauThuong(9))))
        Dong()
        ' One more wrong answer fails; it is chosen where the last test left the right answer.
        f = Mo()
        Dim Cu = CauThuong(45).Skip(9).First(Function(i) mTraLoi(i) = mDapAn(mCauHoi(i) - 1))
        Dim KQ = Cham(f, CauThuong(9).Concat({Cu}).ToArray())
        Assert.Equal({"35", "10", "0", "Không đạt", "D"}, KetQua(KQ))
        Assert.False(KQ.Label6.Visible)
        Dong()

        f = Mo()
        ' Takes the first three critical positions of the loaded test. One is answered wrong, one
        ' is double-marked and one is left blank. The score is 42, above the mark, yet the exam
        ' fails because critical questions were missed.
        Dim Liet = Enumerable.Range(0, 45).Where(AddressOf LaCauLiet).Take(3).ToArray()
        KQ = Cham(f, {Liet(0)}, {Liet(1)}, {Liet(2)})
        Assert.Equal({"42", "2", "1", "Không đạt", "D"}, KetQua(KQ))
        Assert.True(KQ.Label6.Visible)
        For Each i In Liet
            ' Label6 names each missed critical question by its number from 1, followed by ", ".
            ' For example, position 4 appears as " 5, ".
            Assert.Contains(" " & i + 1 & ", ", KQ.Label6.Text)
        Next
        Dong()

        f = Mo()
        ' A double mark counts with the wrong answers in Label2, and a blank counts in Label3.
        ' Neither is critical here, so 43 passes.
        Assert.Equal({"43", "1", "1", "Đạt", "D"}, KetQua(Cham(f, HaiY:=CauThuong(1), Trong:=CauThuong(2).Skip(1).ToArray())))
    End Sub
End Class
