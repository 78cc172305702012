''' <summary>The question bank viewer, for the whole bank and for the critical questions.</summary>
Public Class NganHangTests
    Inherits KiemThuForm

    ''' <summary>Opens the viewer with the menu label Nhan and picks position ViTri (from 0).</summary>
    Private Shared Function Xem(Nhan As Label, ViTri As Integer) As frm_600Oto
        ' Load selects position 0, which is checked before moving to ViTri so that
        ' SelectedIndexChanged runs for the new position.
        Bam(Nhan)
        Dim f = My.Forms.frm_600Oto
        Assert.Equal(0, f.List_Cau.SelectedIndex)
        f.List_Cau.SelectedIndex = ViTri
        Return f
    End Function

    Private Shared Sub KiemTraCau(f As frm_600Oto, Cau As Short)
        Assert.EndsWith("/Image/600 cau hoi" & Cau & ".jpg", f.pic_CauHoi.ImageLocation)
        Assert.NotNull(f.pic_CauHoi.Image)
        ' mDapAn is indexed from 0, so question number Cau is read at Cau − 1.
        Assert.Equal("Câu " & Cau & " - Đáp án: " & mDapAn(Cau - 1), f.Lab_DapAn.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub BrowsingTheBankShows600ForB2And200FromTheA1ListForA1()
        Dim Menu = My.Forms.Frm_ChinhSua
        Menu.Show()
        ' With no class chosen, the viewer lists 600 positions and maps them through m600Canh.
        Dim f = Xem(Menu.lab_600Cau, 5)
        Assert.Equal("600 câu hỏi sát hạch", f.Text)
        Assert.Equal(600, f.List_Cau.Items.Count)
        KiemTraCau(f, m600Canh(5))
        Menu.CbBox_ChonHangThi.SelectedItem = "A1"
        ' After choosing A1, the viewer maps positions through m200Canh instead, and only 200 are
        ' listed.
        f = Xem(Menu.lab_600Cau, 150)
        Assert.Equal(200, f.List_Cau.Items.Count)
        KiemTraCau(f, m200Canh(150))
    End Sub

    <Fact>
    Public Sub BrowsingTheCriticalQuestionsShows60ForACarClass20ForA1And54ForA3()
        Dim Menu = My.Forms.Frm_ChinhSua
        Menu.Show()
        ' Since mCauLiet is the first 60 of m600Canh, position 59 shows mCauLiet(59).
        Dim f = Xem(Menu.Lab_60Rot, 59)
        Assert.Equal("60 câu hỏi điểm liệt", f.Text)
        Assert.Equal(60, f.List_Cau.Items.Count)
        KiemTraCau(f, mCauLiet(59))
        Menu.CbBox_ChonHangThi.SelectedItem = "A1"
        ' For A1 the critical questions are the first 20 of m200Canh, and each is in mCauLiet.
        f = Xem(Menu.Lab_60Rot, 19)
        Assert.Equal(20, f.List_Cau.Items.Count)
        Assert.Contains(m200Canh(19), mCauLiet)
        KiemTraCau(f, m200Canh(19))
        Menu.CbBox_ChonHangThi.SelectedItem = "A3"
        ' For A3 both the menu label and the list change to 54.
        f = Xem(Menu.Lab_60Rot, 53)
        Assert.Equal("54 Câu hỏi điểm liệt", Menu.Lab_60Rot.Text)
        Assert.Equal(54, f.List_Cau.Items.Count)
        KiemTraCau(f, mCauLiet(53))
    End Sub
End Class
