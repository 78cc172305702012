''' <summary>
''' Serves as the start menu for choosing a licence class and then opening a question list, practice
''' set or test. Clicking a class label stores a code in the shared mChon_Hang, with 1–3 from the
''' Lal_HangA* labels and 4–7 from lab_B1, lab_B2, lab_C and lab_D, and stores a matching mLietMoto.
''' The same click recolours the selector labels and shows, hides or rearranges the numbered tiles.
''' The other handlers then read those shared values: numbered tiles pass their number to ChonDeOto
''' or TaoDeOnA, and the list labels set mSoCH_Hang and mXemLiet before showing frm_600Oto. Load
''' seeds mChon_Hang and mLietMoto, so handlers work before any class label is clicked, and several
''' handlers check the range of one of these values before opening anything.
''' </summary>
Public Class frm_Chinh
    ''' <summary>
    ''' Origin of the small tile grid: hoanh is the left edge of the base column and tung the top of
    ''' the first row, with columns 41 pixels apart and rows 35 apart. They are assigned only in the
    ''' mChon_Hang &lt; 4 branch of Load and hold the default 0 until then; the Lal_HangA* handlers
    ''' lay tiles out from them.
    ''' </summary>
    Dim hoanh, tung As Int16
    ''' <summary>
    ''' Ends the whole application when Escape is typed. Asc returns 27 for the Escape character,
    ''' which equals the numeric value of Keys.Escape, and End stops the process at once, so form
    ''' closing events do not run.
    ''' </summary>
    Private Sub frm_Chinh_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim key As Char = e.KeyChar
        If Asc(key) = Keys.Escape Then
            End
        End If
    End Sub
    Private Sub frm_Chinh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' TaoDapAn is called once here, before the defaults below are set and before any handler
        ' that opens a set or test can run.
        Call TaoDapAn()
        ' Default selection: these are the same values lab_B2_Click assigns. They make the Else
        ' branch below the one taken, and they let ChonDeOto, lab_600Cau_Click and Lab_60Rot_Click
        ' act before any class label is clicked.
        mChon_Hang = 5
        mLietMoto = 4
        ' Codes 1–3 belong to the Lal_HangA* group and 4–7 to the lab_B1/B2/C/D group; each branch
        ' hides the controls that serve the other group.
        If mChon_Hang < 4 Then
            lab_600Cau.Visible = False
            Lab_60Rot.Visible = False
            lab_20DeOn.Text = "Các đề ôn tập lý thuyết"
            lab_01.Visible = False
            lab_02.Visible = False
            lab_03.Visible = False
            lab_04.Visible = False
            lab_05.Visible = False
            lab_06.Visible = False
            lab_07.Visible = False
            lab_08.Visible = False
            lab_09.Visible = False
            lab_10.Visible = False
            lab_11.Visible = False
            lab_12.Visible = False
            lab_13.Visible = False
            lab_14.Visible = False
            lab_15.Visible = False
            lab_16.Visible = False
            lab_17.Visible = False
            lab_18.Visible = False
            lab_19.Visible = False
            lab_20.Visible = False

            Lab_SH_Oto.Visible = False

            lab_OnSH.Visible = False
            lab_B1.Visible = False
            lab_B2.Visible = False
            lab_C.Visible = False
            lab_D.Visible = False

            ' Sets the grid origin. Each tile sits at hoanh + 41 * column and tung + 35 * row, so
            ' with these numbers Lal_03A1 gets Left 414 + 82 = 496 and Lal_09A2 gets Top 350 + 70
            ' = 420.
            hoanh = 414
            tung = 350
            Lal_01A1.Left = hoanh
            Lal_01A1.Top = tung

            Lal_02A1.Left = hoanh + 41
            Lal_02A1.Top = tung

            Lal_03A1.Left = hoanh + 41 * 2
            Lal_03A1.Top = tung

            Lal_04A1.Left = hoanh + 41 * 3
            Lal_04A1.Top = tung

            Lal_05A1.Left = hoanh
            Lal_05A1.Top = tung + 35

            Lal_06A1.Left = hoanh + 41
            Lal_06A1.Top = tung + 35

            Lal_07A1.Left = hoanh + 41 * 2
            Lal_07A1.Top = tung + 35

            Lal_08A1.Left = hoanh + 41 * 3
            Lal_08A1.Top = tung + 35

            ' Only Left is set, which lines lab_SH_A1 up with the first tile column; its Top stays
            ' as designed.
            lab_SH_A1.Left = hoanh

            ' Rows 3 and 4 hold tiles 09–16, four per row, which is the same 4-column layout the
            ' A1 and A2 handlers restore.
            Lal_09A2.Left = hoanh
            Lal_09A2.Top = tung + 35 * 2
            Lal_10A2.Left = hoanh + 41
            Lal_10A2.Top = tung + 35 * 2
            Lal_11A2.Left = hoanh + 41 * 2
            Lal_11A2.Top = tung + 35 * 2
            Lal_12A2.Left = hoanh + 41 * 3
            Lal_12A2.Top = tung + 35 * 2

            Lal_13A2.Left = hoanh
            Lal_13A2.Top = tung + 35 * 3
            Lal_14A2.Left = hoanh + 41
            Lal_14A2.Top = tung + 35 * 3
            Lal_15A2.Left = hoanh + 41 * 2
            Lal_15A2.Top = tung + 35 * 3
            Lal_16A2.Left = hoanh + 41 * 3
            Lal_16A2.Top = tung + 35 * 3

        Else
            ' Car group active: hides the motorbike list labels, the tile grid, lab_SH_A1 and the
            ' three Lal_HangA* class selectors.
            Lab_200Cau.Visible = False
            Lal_20LietA1.Visible = False
            Lal_01A1.Visible = False
            Lal_02A1.Visible = False
            Lal_03A1.Visible = False
            Lal_04A1.Visible = False
            Lal_05A1.Visible = False
            Lal_06A1.Visible = False
            Lal_07A1.Visible = False
            Lal_08A1.Visible = False
            lab_SH_A1.Visible = False
            Label1.Visible = False
            Lal_HangA1.Visible = False
            Lal_HangA2.Visible = False
            Lal_HangA3.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Selects class code 4 and sets mLietMoto = 4, which is the value Lab_60Rot_Click requires. It
    ''' also returns every other class label, including the motorbike ones, to the unselected
    ''' white-on-green look.
    ''' </summary>
    Private Sub lab_B1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_B1.Click
        mChon_Hang = 4
        mLietMoto = 4
        ' The count in this caption matches the 574 that lab_600Cau_Click puts in mSoCH_Hang for
        ' code 4; the other car handlers set the caption back to 600.
        lab_600Cau.Text = "574 Câu hỏi sát hạch Ô tô"

        Lal_HangA1.BackColor = Color.White
        Lal_HangA2.BackColor = Color.White
        Lal_HangA3.BackColor = Color.White
        Lal_HangA1.ForeColor = Color.Green
        Lal_HangA2.ForeColor = Color.Green
        Lal_HangA3.ForeColor = Color.Green

        lab_B1.BackColor = Color.Blue
        lab_B2.BackColor = Color.White
        lab_C.BackColor = Color.White
        lab_D.BackColor = Color.White
        lab_B1.ForeColor = Color.Yellow
        lab_B2.ForeColor = Color.Green
        lab_C.ForeColor = Color.Green
        lab_D.ForeColor = Color.Green

        ' Codes 4 and 5 offer all twenty set tiles, so lab_16 to lab_20 are shown again in case
        ' lab_C_Click or lab_D_Click hid them.
        lab_16.Visible = True
        lab_17.Visible = True
        lab_18.Visible = True
        lab_19.Visible = True
        lab_20.Visible = True
    End Sub

    ''' <summary>
    ''' Follows the same steps as lab_B1_Click but with code 5, which is also the state Load starts
    ''' in.
    ''' </summary>
    Private Sub lab_B2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_B2.Click
        mChon_Hang = 5
        mLietMoto = 4
        lab_600Cau.Text = "600 Câu hỏi sát hạch Ô tô"

        lab_B1.BackColor = Color.White
        lab_B2.BackColor = Color.Blue
        lab_C.BackColor = Color.White
        lab_D.BackColor = Color.White
        lab_B1.ForeColor = Color.Green
        lab_B2.ForeColor = Color.Yellow
        lab_C.ForeColor = Color.Green
        lab_D.ForeColor = Color.Green

        Lal_HangA1.BackColor = Color.White
        Lal_HangA2.BackColor = Color.White
        Lal_HangA3.BackColor = Color.White
        Lal_HangA1.ForeColor = Color.Green
        Lal_HangA2.ForeColor = Color.Green
        Lal_HangA3.ForeColor = Color.Green

        lab_16.Visible = True
        lab_17.Visible = True
        lab_18.Visible = True
        lab_19.Visible = True
        lab_20.Visible = True
       
    End Sub

    ''' <summary>
    ''' Code 6 offers only sets 1–15, so lab_16 to lab_20 are hidden, and through those labels
    ''' ChonDeOto cannot receive 16–20 for this code.
    ''' </summary>
    Private Sub lab_C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_C.Click
        mChon_Hang = 6
        mLietMoto = 4
        lab_600Cau.Text = "600 Câu hỏi sát hạch Ô tô"

        lab_B1.BackColor = Color.White
        lab_B2.BackColor = Color.White
        lab_C.BackColor = Color.Blue
        lab_D.BackColor = Color.White
        lab_B1.ForeColor = Color.Green
        lab_B2.ForeColor = Color.Green
        lab_C.ForeColor = Color.Yellow
        lab_D.ForeColor = Color.Green

        Lal_HangA1.BackColor = Color.White
        Lal_HangA2.BackColor = Color.White
        Lal_HangA3.BackColor = Color.White
        Lal_HangA1.ForeColor = Color.Green
        Lal_HangA2.ForeColor = Color.Green
        Lal_HangA3.ForeColor = Color.Green

        lab_16.Visible = False
        lab_17.Visible = False
        lab_18.Visible = False
        lab_19.Visible = False
        lab_20.Visible = False
    End Sub

    ''' <summary>
    ''' Code 7 is laid out like lab_C_Click, with lab_16 to lab_20 hidden.
    ''' </summary>
    Private Sub lab_D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_D.Click
        mChon_Hang = 7
        mLietMoto = 4
        lab_600Cau.Text = "600 Câu hỏi sát hạch Ô tô"
        lab_B1.BackColor = Color.White
        lab_B2.BackColor = Color.White
        lab_C.BackColor = Color.White
        lab_D.BackColor = Color.Blue
        lab_B1.ForeColor = Color.Green
        lab_B2.ForeColor = Color.Green
        lab_C.ForeColor = Color.Green
        lab_D.ForeColor = Color.Yellow

        Lal_HangA1.BackColor = Color.White
        Lal_HangA2.BackColor = Color.White
        Lal_HangA3.BackColor = Color.White
        Lal_HangA1.ForeColor = Color.Green
        Lal_HangA2.ForeColor = Color.Green
        Lal_HangA3.ForeColor = Color.Green

        lab_16.Visible = False
        lab_17.Visible = False
        lab_18.Visible = False
        lab_19.Visible = False
        lab_20.Visible = False
    End Sub
    ''' <summary>
    ''' Builds and opens a set for the current car class. For codes 4 to 7 it calls the matching
    ''' TaoBoDeOn_* routine, then BoDe* with the set number, then shows that class's form, so the
    ''' form opens only after both calls return. Any other mChon_Hang value matches no Case and
    ''' nothing happens. Example: after lab_C_Click, a click on lab_07 gives Deoto = 7, which runs
    ''' TaoBoDeOn_C, then BoDeC(7), then frm_HangC.Show().
    ''' </summary>
    Sub ChonDeOto(ByVal Deoto As Byte)
        Select Case mChon_Hang
            Case Is = 4
                TaoBoDeOn_B1()
                Call BoDeB1(Deoto)
                frm_HangB1.Show()

            Case Is = 5
                TaoBoDeOn_B2()
                Call BoDeB2(Deoto)
                frm_HangB2.Show()
            Case Is = 6
                TaoBoDeOn_C()
                Call BoDeC(Deoto)
                frm_HangC.Show()
            Case Is = 7
                TaoBoDeOn_D()
                Call BoDeD(Deoto)
                frm_HangD.Show()
        End Select
    End Sub

    ''' <summary>
    ''' Each lab_NN handler passes its own number to ChonDeOto and then whitens its background. Show
    ''' returns immediately, so the recolour happens while the opened form is already up.
    ''' </summary>
    Private Sub lab_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_01.Click
        Call ChonDeOto(1)
        lab_01.BackColor = Color.White
    End Sub

    Private Sub lab_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_02.Click
        Call ChonDeOto(2)
        lab_02.BackColor = Color.White
    End Sub

    Private Sub lab_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_03.Click
        Call ChonDeOto(3)
        lab_03.BackColor = Color.White
    End Sub

    Private Sub lab_04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_04.Click
        Call ChonDeOto(4)
        lab_04.BackColor = Color.White
    End Sub

    Private Sub lab_05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_05.Click
        Call ChonDeOto(5)
        lab_05.BackColor = Color.White
    End Sub

    Private Sub lab_06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_06.Click
        Call ChonDeOto(6)
        lab_06.BackColor = Color.White
    End Sub

    Private Sub lab_07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_07.Click
        Call ChonDeOto(7)
        lab_07.BackColor = Color.White
    End Sub

    Private Sub lab_08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_08.Click
        Call ChonDeOto(8)
        lab_08.BackColor = Color.White
    End Sub

    Private Sub lab_09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_09.Click
        Call ChonDeOto(9)
        lab_09.BackColor = Color.White
    End Sub

    Private Sub lab_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_10.Click
        Call ChonDeOto(10)
        lab_10.BackColor = Color.White
    End Sub

    Private Sub lab_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_11.Click
        Call ChonDeOto(11)
        lab_11.BackColor = Color.White
    End Sub

    Private Sub lab_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_12.Click
        Call ChonDeOto(12)
        lab_12.BackColor = Color.White
    End Sub

    Private Sub lab_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_13.Click
        Call ChonDeOto(13)
        lab_13.BackColor = Color.White
    End Sub

    Private Sub lab_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_14.Click
        Call ChonDeOto(14)
        lab_14.BackColor = Color.White
    End Sub

    Private Sub lab_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_15.Click
        Call ChonDeOto(15)
        lab_15.BackColor = Color.White
    End Sub

    Private Sub lab_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_16.Click
        Call ChonDeOto(16)
        lab_16.BackColor = Color.White
    End Sub

    Private Sub lab_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_17.Click
        Call ChonDeOto(17)
        lab_17.BackColor = Color.White
    End Sub

    Private Sub lab_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_18.Click
        Call ChonDeOto(18)
        lab_18.BackColor = Color.White
    End Sub

    Private Sub lab_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_19.Click
        Call ChonDeOto(19)
        lab_19.BackColor = Color.White
    End Sub

    Private Sub lab_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_20.Click
        Call ChonDeOto(20)
        lab_20.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Opens Frm_NhapSBD only for the car codes 4–7; lab_SH_A1_Click does the same for codes 1–3.
    ''' </summary>
    Private Sub Lab_SH_Oto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab_SH_Oto.Click
        If mChon_Hang > 3 And mChon_Hang < 8 Then
            Frm_NhapSBD.Show()
        End If
    End Sub

    Private Sub lab_600Cau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_600Cau.Click

        ' Cleared first so that a True left by Lab_60Rot_Click or Lal_20LietA1_Click does not
        ' carry into this full list.
        mXemLiet = False

        ' Code 4 gives 574 and every other code gives 600. The assignment happens even for codes
        ' 1–3, where the Show below is skipped, so mSoCH_Hang can change without any form opening.
        If mChon_Hang = 4 Then
            mSoCH_Hang = 574
        Else
            mSoCH_Hang = 600
        End If
        If mChon_Hang > 3 Then
            frm_600Oto.Show()
        End If

    End Sub

    ''' <summary>
    ''' Acts only while mLietMoto = 4, which Load and every car handler set; the Lal_HangA* handlers
    ''' set 1–3 and so turn this label off. mXemLiet and mSoCH_Hang are both assigned before
    ''' frm_600Oto is shown.
    ''' </summary>
    Private Sub Lab_60Rot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab_60Rot.Click
        If mLietMoto = 4 Then
            mXemLiet = True

            mSoCH_Hang = 60
            frm_600Oto.Show()
        End If

    End Sub


    ''' <summary>
    ''' Motorbike counterpart of lab_600Cau_Click: code 1 gives 200, code 2 gives 450 and code 3
    ''' gives 500, matching the captions set by the Lal_HangA* handlers. For a car code no Case
    ''' matches, mSoCH_Hang keeps its previous value and the Show is skipped.
    ''' </summary>
    Private Sub Lab_200Cau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab_200Cau.Click
        mXemLiet = False

        Select Case mChon_Hang
            Case Is = 1
                mSoCH_Hang = 200
            Case Is = 2
                mSoCH_Hang = 450
            Case Is = 3
                mSoCH_Hang = 500
        End Select
        If mChon_Hang < 4 Then
            frm_600Oto.Show()
        End If

    End Sub

    ''' <summary>
    ''' Derives mLietMoto and mSoCH_Hang from mChon_Hang: 1 gives 20, 2 gives 50 and 3 gives 54. The
    ''' form opens only when mLietMoto ends below 4. With a car code no Case matches, mLietMoto
    ''' stays at 4 and no form opens, but mXemLiet has already been set True.
    ''' </summary>
    Private Sub Lal_20LietA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_20LietA1.Click
        mXemLiet = True

        Select Case mChon_Hang
            Case Is = 1
                mLietMoto = 1
                mSoCH_Hang = 20
            Case Is = 2
                mLietMoto = 2
                mSoCH_Hang = 50
            Case Is = 3
                mLietMoto = 3
                mSoCH_Hang = 54
        End Select
        If mLietMoto < 4 Then
            frm_600Oto.Show()
        End If

    End Sub


    ''' <summary>
    ''' Each tile handler passes the current mChon_Hang and its own tile number (1–18) to TaoDeOnA,
    ''' then whitens the tile. Which numbers can be clicked depends on the Lal_HangA* handlers: A1
    ''' hides tiles 9–18 and A2 hides tiles 17–18.
    ''' </summary>
    Private Sub Lal_01A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_01A1.Click
        Call TaoDeOnA(mChon_Hang, 1)
        Lal_01A1.BackColor = Color.White
    End Sub

    Private Sub Lal_02A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_02A1.Click
        Call TaoDeOnA(mChon_Hang, 2)
        Lal_02A1.BackColor = Color.White
    End Sub

    Private Sub Lal_03A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_03A1.Click
        Call TaoDeOnA(mChon_Hang, 3)
        Lal_03A1.BackColor = Color.White
    End Sub

    Private Sub Lal_04A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_04A1.Click
        Call TaoDeOnA(mChon_Hang, 4)
        Lal_04A1.BackColor = Color.White
    End Sub

    Private Sub Lal_05A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_05A1.Click
        Call TaoDeOnA(mChon_Hang, 5)
        Lal_05A1.BackColor = Color.White
    End Sub

    Private Sub Lal_06A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_06A1.Click
        Call TaoDeOnA(mChon_Hang, 6)
        Lal_06A1.BackColor = Color.White
    End Sub

    Private Sub Lal_07A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_07A1.Click
        Call TaoDeOnA(mChon_Hang, 7)
        Lal_07A1.BackColor = Color.White
    End Sub

    Private Sub Lal_08A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_08A1.Click
        Call TaoDeOnA(mChon_Hang, 8)
        Lal_08A1.BackColor = Color.White
    End Sub

   
    ''' <summary>
    ''' Opens Frm_NhapSBD only for the motorbike codes 1–3; Lab_SH_Oto_Click covers codes 4–7.
    ''' </summary>
    Private Sub lab_SH_A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_SH_A1.Click
        If mChon_Hang > 0 And mChon_Hang < 4 Then
            Frm_NhapSBD.Show()
        End If
    End Sub

    Private Sub Lal_09A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_09A2.Click
        Call TaoDeOnA(mChon_Hang, 9)
        Lal_09A2.BackColor = Color.White
    End Sub

    Private Sub Lal_10A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_10A2.Click
        Call TaoDeOnA(mChon_Hang, 10)
        Lal_10A2.BackColor = Color.White
    End Sub

    Private Sub Lal_11A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_11A2.Click
        Call TaoDeOnA(mChon_Hang, 11)
        Lal_11A2.BackColor = Color.White
    End Sub

    Private Sub Lal_12A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_12A2.Click
        Call TaoDeOnA(mChon_Hang, 12)
        Lal_12A2.BackColor = Color.White
    End Sub

    Private Sub Lal_13A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_13A2.Click
        Call TaoDeOnA(mChon_Hang, 13)
        Lal_13A2.BackColor = Color.White
    End Sub

    Private Sub Lal_14A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_14A2.Click
        Call TaoDeOnA(mChon_Hang, 14)
        Lal_14A2.BackColor = Color.White
    End Sub

    Private Sub Lal_15A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_15A2.Click
        Call TaoDeOnA(mChon_Hang, 15)
        Lal_15A2.BackColor = Color.White
    End Sub

    Private Sub Lal_16A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_16A2.Click
        Call TaoDeOnA(mChon_Hang, 16)
        Lal_16A2.BackColor = Color.White
    End Sub

    Private Sub Lal_17A3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_17A3.Click
        Call TaoDeOnA(mChon_Hang, 17)
        Lal_17A3.BackColor = Color.White
    End Sub

    Private Sub Lal_18A3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_18A3.Click
        Call TaoDeOnA(mChon_Hang, 18)
        Lal_18A3.BackColor = Color.White
    End Sub


    ''' <summary>
    ''' Selects code 1 with mLietMoto = 1, deselects every other class label, hides tiles 9–18 and
    ''' restores the 4-column layout. Lal_HangA3_Click shifts every tile's Left and moves tiles 5
    ''' and 6 up to the first row, so Left is reset for tiles 1–8 and Top for tiles 5–8. Tiles 1–4
    ''' keep the Top that Load gave them.
    ''' </summary>
    Private Sub Lal_HangA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_HangA1.Click
        mChon_Hang = 1
        mLietMoto = 1
        Lal_HangA1.BackColor = Color.Blue
        Lal_HangA1.ForeColor = Color.Yellow
        Lal_HangA2.BackColor = Color.White
        Lal_HangA2.ForeColor = Color.Green
        Lal_HangA3.BackColor = Color.White
        Lal_HangA3.ForeColor = Color.Green

        lab_B1.BackColor = Color.White
        lab_B2.BackColor = Color.White
        lab_C.BackColor = Color.White
        lab_D.BackColor = Color.White
        lab_B1.ForeColor = Color.Green
        lab_B2.ForeColor = Color.Green
        lab_C.ForeColor = Color.Green
        lab_D.ForeColor = Color.Green

        ' These captions follow the counts that Lab_200Cau_Click and Lal_20LietA1_Click assign for
        ' code 1, which are 200 and 20.
        Lab_200Cau.Text = "200 Câu hỏi sát hạch hạng A1"
        Lal_20LietA1.Text = "20 câu hỏi điểm liệt"

        Lal_09A2.Visible = False
        Lal_10A2.Visible = False
        Lal_11A2.Visible = False
        Lal_12A2.Visible = False
        Lal_13A2.Visible = False
        Lal_14A2.Visible = False
        Lal_15A2.Visible = False
        Lal_16A2.Visible = False
        Lal_17A3.Visible = False
        Lal_18A3.Visible = False

        Lal_01A1.Left = hoanh

        Lal_02A1.Left = hoanh + 41

        Lal_03A1.Left = hoanh + 41 * 2

        Lal_04A1.Left = hoanh + 41 * 3

        Lal_05A1.Left = hoanh
        Lal_05A1.Top = tung + 35

        Lal_06A1.Left = hoanh + 41
        Lal_06A1.Top = tung + 35

        Lal_07A1.Left = hoanh + 41 * 2
        Lal_07A1.Top = tung + 35

        Lal_08A1.Left = hoanh + 41 * 3
        Lal_08A1.Top = tung + 35
    End Sub

    ''' <summary>
    ''' Code 2 shows tiles 9–16, hides 17 and 18, and lays all sixteen out in four rows of four from
    ''' hoanh and tung, undoing any arrangement made by Lal_HangA3_Click.
    ''' </summary>
    Private Sub Lal_HangA2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_HangA2.Click
        mChon_Hang = 2
        mLietMoto = 2
        Lal_HangA1.BackColor = Color.White
        Lal_HangA1.ForeColor = Color.Green
        Lal_HangA2.BackColor = Color.Blue
        Lal_HangA2.ForeColor = Color.Yellow
        Lal_HangA3.BackColor = Color.White
        Lal_HangA3.ForeColor = Color.Green

        lab_B1.BackColor = Color.White
        lab_B2.BackColor = Color.White
        lab_C.BackColor = Color.White
        lab_D.BackColor = Color.White
        lab_B1.ForeColor = Color.Green
        lab_B2.ForeColor = Color.Green
        lab_C.ForeColor = Color.Green
        lab_D.ForeColor = Color.Green

        ' These captions match the 450 and 50 that the list handlers assign for code 2.
        Lab_200Cau.Text = "450 Câu hỏi sát hạch hạng A2"
        Lal_20LietA1.Text = "50 câu hỏi điểm liệt"

        Lal_09A2.Visible = True
        Lal_10A2.Visible = True
        Lal_11A2.Visible = True
        Lal_12A2.Visible = True
        Lal_13A2.Visible = True
        Lal_14A2.Visible = True
        Lal_15A2.Visible = True
        Lal_16A2.Visible = True
        Lal_17A3.Visible = False
        Lal_18A3.Visible = False

        Lal_01A1.Left = hoanh

        Lal_02A1.Left = hoanh + 41

        Lal_03A1.Left = hoanh + 41 * 2

        Lal_04A1.Left = hoanh + 41 * 3

        Lal_05A1.Left = hoanh
        Lal_05A1.Top = tung + 35

        Lal_06A1.Left = hoanh + 41
        Lal_06A1.Top = tung + 35

        Lal_07A1.Left = hoanh + 41 * 2
        Lal_07A1.Top = tung + 35

        Lal_08A1.Left = hoanh + 41 * 3
        Lal_08A1.Top = tung + 35

        ' Tile 9 returns to column 0 of row 3, at Left 414 and Top 420 with the Load values;
        ' Lal_HangA3_Click had moved it to Left 455 and Top 385.
        Lal_09A2.Left = hoanh
        Lal_09A2.Top = tung + 35 * 2
        Lal_10A2.Left = hoanh + 41
        Lal_10A2.Top = tung + 35 * 2
        Lal_11A2.Left = hoanh + 41 * 2
        Lal_11A2.Top = tung + 35 * 2
        Lal_12A2.Left = hoanh + 41 * 3
        Lal_12A2.Top = tung + 35 * 2

        Lal_13A2.Left = hoanh
        Lal_13A2.Top = tung + 35 * 3
        Lal_14A2.Left = hoanh + 41
        Lal_14A2.Top = tung + 35 * 3
        Lal_15A2.Left = hoanh + 41 * 2
        Lal_15A2.Top = tung + 35 * 3
        Lal_16A2.Left = hoanh + 41 * 3
        Lal_16A2.Top = tung + 35 * 3
    End Sub

    ''' <summary>
    ''' Code 3 needs all eighteen tiles, so the grid becomes three rows of six with columns running
    ''' from hoanh - 41 to hoanh + 41 * 4. With hoanh = 414 and tung = 350 that gives Left values
    ''' from 373 to 578 and Tops of 350, 385 and 420.
    ''' </summary>
    Private Sub Lal_HangA3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lal_HangA3.Click
        mChon_Hang = 3
        mLietMoto = 3
        Lal_HangA1.BackColor = Color.White
        Lal_HangA1.ForeColor = Color.Green
        Lal_HangA2.BackColor = Color.White
        Lal_HangA2.ForeColor = Color.Green
        Lal_HangA3.BackColor = Color.Blue
        Lal_HangA3.ForeColor = Color.Yellow

        lab_B1.BackColor = Color.White
        lab_B2.BackColor = Color.White
        lab_C.BackColor = Color.White
        lab_D.BackColor = Color.White
        lab_B1.ForeColor = Color.Green
        lab_B2.ForeColor = Color.Green
        lab_C.ForeColor = Color.Green
        lab_D.ForeColor = Color.Green

        ' These captions match the 500 and 54 that the list handlers assign for code 3.
        Lab_200Cau.Text = "500 Câu hỏi sát hạch hạng A3"
        Lal_20LietA1.Text = "54 câu hỏi điểm liệt"


        Lal_09A2.Visible = True
        Lal_10A2.Visible = True
        Lal_11A2.Visible = True
        Lal_12A2.Visible = True
        Lal_13A2.Visible = True
        Lal_14A2.Visible = True
        Lal_15A2.Visible = True
        Lal_16A2.Visible = True
        Lal_17A3.Visible = True
        Lal_18A3.Visible = True

        ' Row 1 holds tiles 1–6. Tiles 5 and 6 get Top = tung here, which is why the A1 and A2
        ' handlers set their Top back.
        Lal_01A1.Left = hoanh - 41

        Lal_02A1.Left = hoanh

        Lal_03A1.Left = hoanh + 41

        Lal_04A1.Left = hoanh + 41 * 2

        Lal_05A1.Left = hoanh + 41 * 3
        Lal_05A1.Top = tung

        Lal_06A1.Left = hoanh + 41 * 4
        Lal_06A1.Top = tung

        ' Tiles 7 and 8 change only Left. Their Top stays at tung + 35 from Load or an earlier A1
        ' or A2 click, which puts them in row 2 beside tiles 9–12.
        Lal_07A1.Left = hoanh - 41

        Lal_08A1.Left = hoanh

        Lal_09A2.Left = hoanh + 41
        Lal_09A2.Top = tung + 35
        Lal_10A2.Left = hoanh + 41 * 2
        Lal_10A2.Top = tung + 35
        Lal_11A2.Left = hoanh + 41 * 3
        Lal_11A2.Top = tung + 35
        Lal_12A2.Left = hoanh + 41 * 4
        Lal_12A2.Top = tung + 35

        ' Row 3 holds tiles 13–18. Tiles 17 and 18 are given a position only in this handler, so
        ' it must run before they are shown in the right place.
        Lal_13A2.Left = hoanh - 41
        Lal_13A2.Top = tung + 35 * 2
        Lal_14A2.Left = hoanh
        Lal_14A2.Top = tung + 35 * 2
        Lal_15A2.Left = hoanh + 41
        Lal_15A2.Top = tung + 35 * 2
        Lal_16A2.Left = hoanh + 41 * 2
        Lal_16A2.Top = tung + 35 * 2

        Lal_17A3.Left = hoanh + 41 * 3
        Lal_17A3.Top = tung + 35 * 2
        Lal_18A3.Left = hoanh + 41 * 4
        Lal_18A3.Top = tung + 35 * 2
    End Sub

    ''' <summary>
    ''' Opens Frm_NhapSBD without checking mChon_Hang, unlike Lab_SH_Oto_Click and lab_SH_A1_Click.
    ''' </summary>
    Private Sub lab_20DeOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_20DeOn.Click
        Frm_NhapSBD.Show()
    End Sub
End Class
