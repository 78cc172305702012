''' <summary>
''' The exam screen of the motorcycle classes A1, A2 and A3 (mChon_Hang 1 to 3): frm_HangD's with
''' 25 questions and 19 minutes. The pass mark is 21 for A1 and 23 for A2 and A3.
''' </summary>
Public Class Frm_08DeA1
    Inherits frm_HangD

    Public Sub New()
        SoCau = 25
        If mChon_Hang = 1 Then
            DiemDat = 21
        Else
            DiemDat = 23
        End If
        TenHang = "A" & mChon_Hang
        Lal_Phut.Text = "19"
    End Sub
End Class
