''' <summary>
''' The exam screen of class B2: frm_HangD's with 35 questions, 22 minutes and a pass mark of 32.
''' </summary>
Public Class frm_HangB2
    Inherits frm_HangD

    Public Sub New()
        SoCau = 35
        DiemDat = 32
        TenHang = "B2"
        Lal_Phut.Text = "22"
    End Sub
End Class
