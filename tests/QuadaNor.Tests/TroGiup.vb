<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms as a user does: a key or a click goes through the control's own OnKeyPress,
''' OnKeyUp or OnClick, so the program's handlers run. Every test closes the forms it left open.
''' </summary>
Public MustInherit Class KiemThuForm
    Implements IDisposable

    ''' <summary>
    ''' The forms load their images from Image beside the running program, which under dotnet test
    ''' is the test host's folder: the placeholder images are copied there for the run and removed
    ''' when it ends.
    ''' </summary>
    Shared Sub New()
        Dim Dich = IO.Path.Combine(Application.StartupPath, "Image")
        If IO.Directory.Exists(Dich) Then Return
        IO.Directory.CreateDirectory(Dich)
        For Each Tep In IO.Directory.GetFiles(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Image"))
            IO.File.Copy(Tep, IO.Path.Combine(Dich, IO.Path.GetFileName(Tep)))
        Next
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() IO.Directory.Delete(Dich, True)
    End Sub

    Shared Sub GoPhim(c As Control, Phim As Char)
        GoiSuKien(c, "OnKeyPress", New KeyPressEventArgs(Phim))
    End Sub

    Shared Sub Bam(c As Control)
        GoiSuKien(c, "OnClick", EventArgs.Empty)
    End Sub

    Shared Sub GoiSuKien(c As Control, Ten As String, e As EventArgs)
        GetType(Control).GetMethod(Ten, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>Button of question i (from 0) on an exam form.</summary>
    Shared Function Nut(f As Form, i As Integer) As Control
        Return f.Controls("bCauhoi" & i + 1)
    End Function

    Shared Function Dem(f As Form, TienTo As String) As Integer
        Return f.Controls.Cast(Of Control).Count(Function(c) c.Name.StartsWith(TienTo))
    End Function

    Shared Function LaCauLiet(i As Integer) As Boolean
        Return Array.IndexOf(mCauLiet, mCauHoi(i)) >= 0
    End Function

    Shared Function PhimDung(i As Integer) As Char
        Return CStr(mDapAn(mCauHoi(i) - 1))
    End Function

    Shared Function PhimSai(i As Integer) As Char
        Return If(mDapAn(mCauHoi(i) - 1) = 1, "2"c, "1"c)
    End Function

    ''' <summary>The first n questions of the loaded test that are not critical.</summary>
    Shared Function CauThuong(n As Integer) As Integer()
        Return Enumerable.Range(0, 45).Where(Function(i) Not LaCauLiet(i)).Take(n).ToArray()
    End Function

    ''' <summary>
    ''' Answers every question of the open exam f by key: right, except those in Sai (one wrong
    ''' key), HaiY (two keys) and Trong (none). Then grades it and returns the result form.
    ''' </summary>
    Shared Function Cham(f As frm_HangD, Optional Sai As Integer() = Nothing, Optional HaiY As Integer() = Nothing, Optional Trong As Integer() = Nothing) As Frm_KQ
        For i = 0 To Dem(f, "bCauhoi") - 1
            If Sai IsNot Nothing AndAlso Sai.Contains(i) Then
                GoPhim(Nut(f, i), PhimSai(i))
            ElseIf HaiY IsNot Nothing AndAlso HaiY.Contains(i) Then
                GoPhim(Nut(f, i), PhimDung(i))
                GoPhim(Nut(f, i), PhimSai(i))
            ElseIf Trong Is Nothing OrElse Not Trong.Contains(i) Then
                GoPhim(Nut(f, i), PhimDung(i))
            End If
        Next
        f.KetThuc()
        Return My.Forms.Frm_KQ
    End Function

    Shared Function CacCau(n As Integer) As Short()
        Return mCauHoi.Take(n).OrderBy(Function(x) x).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub
End Class
