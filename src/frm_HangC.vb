''' <summary>
''' The exam screen of class C: frm_HangD's with 40 questions, 24 minutes and a pass mark of 36.
''' </summary>
Public Class frm_HangC
    Inherits frm_HangD

    Public Sub New()
        SoCau = 40
        DiemDat = 36
        TenHang = "C"
        Lal_Phut.Text = "24"
    End Sub
End Class
