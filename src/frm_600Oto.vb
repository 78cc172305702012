''' <summary>
''' The question bank viewer. It lists positions 1 to mSoCH_Hang of the class's list, m200Canh for
''' A1 (mLietMoto 1) and m600Canh for the others, whose head holds the critical questions. Picking
''' a position shows that question's image and its correct option.
''' </summary>
Public Class frm_600Oto

    Private Sub frm_600Oto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If mXemLiet = True Then
            Me.Text = mSoCH_Hang & " câu hỏi điểm liệt"
        Else
            Me.Text = mSoCH_Hang & " câu hỏi sát hạch"
        End If
        For i As Short = 1 To mSoCH_Hang
            List_Cau.Items.Add(i)
        Next i
        List_Cau.SelectedIndex = 0
    End Sub

    Private Sub List_Cau_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles List_Cau.SelectedIndexChanged
        Dim Cau As Short
        If mLietMoto = 1 Then
            Cau = m200Canh(List_Cau.SelectedIndex)
        Else
            Cau = m600Canh(List_Cau.SelectedIndex)
        End If
        pic_CauHoi.Load(Application.StartupPath & "/Image/600 cau hoi" & Cau & ".jpg")
        Lab_DapAn.Text = "Câu " & Cau & " - Đáp án: " & mDapAn(Cau - 1)
    End Sub
End Class
