''' <summary>The start, the choice of a class in both main menus and the way to the random exam.</summary>
Public Class KhoiDongTests
    Inherits KiemThuForm

    ''' <summary>
    ''' Builds the startup form the way the application framework would, with ThamSo as the command
    ''' line. It sets the framework's non-public InternalCommandLine, runs OnCreateMainForm and
    ''' reads back MainForm.
    ''' </summary>
    Private Shared Function FormChinh(ParamArray ThamSo As String()) As Form
        Dim app As WindowsFormsApplicationBase = My.Application
        Dim Loai = GetType(WindowsFormsApplicationBase)
        GetType(ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(app, New ReadOnlyCollection(Of String)(ThamSo))
        Loai.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Return Loai.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
    End Function

    <Fact>
    Public Sub StartsWithFrmChinhSuaOrWithFrmChinhByArgumentAndLoadsTheAnswerKey()
        ' The answer key's first line is expected to read "<mSoYTL(0)> <mDapAn(0)>".
        Dim DongDau = IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Image/DapAn.txt"))(0)
        For Each ThamSo In {(New String() {}, GetType(Frm_ChinhSua)), ({"frm_Chinh"}, GetType(frm_Chinh))}
            ' The lists are cleared first, so the checks below pass only if showing the startup
            ' form fills them again.
            Array.Clear(mSoYTL, 0, 600)
            Array.Clear(mCauLiet, 0, 60)
            Dim f = FormChinh(ThamSo.Item1)
            Assert.IsType(ThamSo.Item2, f)
            f.Show()
            Assert.Equal(DongDau, mSoYTL(0) & " " & mDapAn(0))
            ' The 60 critical questions are the head of m600Canh.
            Assert.Equal(m600Canh.Take(60), mCauLiet)
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub ChoosingA3InFrmChinhSuaSetsTheClassAndShowsTests1To18()
        Dim f = My.Forms.Frm_ChinhSua
        f.Show()
        f.CbBox_ChonHangThi.SelectedItem = "A3"
        ' A3 sets class 3, critical list 3 and a bank of 500 positions.
        Assert.Equal({3, 3, 500}, {mChon_Hang, mLietMoto, mSoCH_Hang})
        Assert.True(f.lab_18.Visible)
        Assert.False(f.lab_19.Visible)
    End Sub

    <Fact>
    Public Sub ChoosingCInFrmChinhSetsTheClassAndHidesTests16To20()
        Dim f = My.Forms.frm_Chinh
        f.Show()
        Bam(f.lab_C)
        ' Class C is class number 6 and uses critical list 4. Its menu stops at test 15.
        Assert.Equal({6, 4}, {mChon_Hang, mLietMoto})
        Assert.True(f.lab_15.Visible)
        Assert.False(f.lab_16.Visible)
    End Sub

    <Fact>
    Public Sub RandomReviewLabelOfFrmChinhOpensFrmNhapSBD()
        Dim f = My.Forms.frm_Chinh
        f.Show()
        Bam(f.lab_20DeOn)
        Assert.True(My.Forms.Frm_NhapSBD.Visible)
    End Sub
End Class
