''' <summary>
''' The exam screen of class B1: frm_HangD's with 30 questions, 20 minutes and a pass mark of 27.
''' </summary>
Public Class frm_HangB1
    Inherits frm_HangD

    Public Sub New()
        SoCau = 30
        DiemDat = 27
        TenHang = "B1"
        Lal_Phut.Text = "20"
    End Sub
End Class
