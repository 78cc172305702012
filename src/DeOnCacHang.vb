''' <summary>
''' Builds the list of question numbers for a practice test or an exam and leaves it in the shared
''' array mCauHoi. For car classes, a TaoBoDeOn procedure fills a fixed table, a BoDeX procedure
''' copies one column of it into mCauHoi, and DaoTTCauHoi reorders that column inside three fixed
''' blocks, sized by mChon_Hang. For motorcycle classes, TaoDeOnA takes every SoDe-th entry of the
''' fixed lists that TaoSachCanh fills, and nothing is reordered. TaoDapAn reads the answer file
''' into mSoYTL and mDapAn and fills the fixed lists. All state lives in module-level arrays, so
''' each table must be filled before it is read, and mChon_Hang must match the class before a car
''' test loads.
''' </summary>
Module DeOnCacHang
    ''' <summary>
    ''' DaoTTCauHoi reads mChon_Hang to decide how many positions to remap. No procedure in this
    ''' module assigns it, and TaoDeThiCacHang leaves it alone too, so the caller must store the
    ''' class value before calling a BoDeX procedure, or the shuffle has no effect on the loaded
    ''' set. The single As Byte at the end types all three names, so each one holds 0 to 255.
    ''' </summary>
    Public mChon_Hang, mLietMoto, mCSDT As Byte
    Public mSoCH_Hang As Short
    Public mXemLiet, DangLamBai As Boolean
    ''' <summary>
    ''' Every loader writes from position 0 upward: TaoDeOnA fills 25 positions, BoDeB1 30, BoDeB2
    ''' 35, BoDeC 40 and BoDeD 45, which is why the array has 45 slots. No loader clears the array
    ''' first. Positions past the current test's size keep whatever an earlier, longer test left
    ''' there, so readers must stop at the test size, not at the array length.
    ''' </summary>
    Public mCauHoi(44) As Short
    ''' <summary>
    ''' mSoYTL and mDapAn are filled only by TaoDapAn, where slot i comes from line i of the answer
    ''' file, counting from zero. Both are Byte arrays, so every field read from the file must
    ''' convert to a value from 0 to 255, or the conversion throws partway through the load.
    ''' </summary>
    Public mTraLoi(44), mDapAn(599), mSoYTL(599) As Byte
    ''' <summary>
    ''' Filled only by TaoDapAn, as a copy of m600Canh(0 to 59), and all zero before that. Because
    ''' the values are copied, a later change to m600Canh is not seen here until TaoDapAn runs
    ''' again.
    ''' </summary>
    Public mCauLiet(59) As Short
    ''' <summary>
    ''' Fixed practice sets, one table per class. The first index is the position in the set; the
    ''' second is the set number minus 1. B1 holds 20 sets of 30, B2 20 sets of 35, C 15 sets of 40
    ''' and D 15 sets of 45. Values run from 1 to 600 and fit in Short. Each table stays all zero
    ''' until its TaoBoDeOn procedure runs.
    ''' </summary>
    Public mHaiNam_B1(29, 19), mHaiNam_B2(34, 19), mHaiNam_C(39, 14), mHaiNam_D(44, 14) As Short
    ''' <summary>
    ''' All zero until TaoSachCanh runs; afterwards each of the 600 slots holds a value from 1 to
    ''' 600.
    ''' </summary>
    Public m600Canh(599) As Short
    ''' <summary>
    ''' All zero until TaoSachCanh runs; afterwards each of the 200 slots holds a value from 1 to
    ''' 600.
    ''' </summary>
    Public m200Canh(199) As Short
    ''' <summary>
    ''' Shuffles the set already loaded in mCauHoi, but only within three consecutive blocks
    ''' starting at position 0, of sizes Luat, BienBao and SaHinh in that order. The three counts
    ''' must add up to the set size for mChon_Hang (30, 35, 40 or 45), because the remap reads mViTri
    ''' for every position up to that size. mViTri is new and all zero on each call. The sum must
    ''' also stay at or below 45, the size of mViTri; a larger sum throws IndexOutOfRangeException.
    ''' </summary>
    Sub DaoTTCauHoi(ByVal Luat As Byte, ByVal BienBao As Byte, ByVal SaHinh As Byte) 'Hàm trộn câu hỏi
        ' Byte counters are enough because no position goes past 44. The loop limits, such as Luat
        ' - 1 and i - 1, combine a Byte with an Integer literal, so they are worked out as Integer
        ' once, when each loop starts.
        Dim i, j As Byte
        ' t records whether the latest draw matched an earlier slot of the current block. It is
        ' reset at each of the three labels, so every retry starts with a clear flag and is judged
        ' only on its own draw.
        Dim t As Boolean
        ' mViTri holds the target position for each source position, and mDe holds the copy of the
        ' loaded set. 45 slots fit the largest set, and the largest position, 44, fits in a Byte.
        Dim mViTri(44) As Byte, mDe(44) As Integer
        ' Seeding from the system timer gives a new order on each run instead of the same Rnd
        ' sequence every time the program starts.
        Randomize()
        ' The first slot of each block is drawn outside its loop because there is nothing earlier
        ' in the block to compare it with.
        mViTri(0) = Int(Rnd() * Luat) 'Random 16 phần luật
        ' Each slot draws from the whole block range and is redrawn until it differs from every
        ' earlier slot in the block. The block therefore always ends as a permutation of 0 to Luat
        ' - 1, with each position used exactly once.
        For i = 1 To Luat - 1
1:          t = False
            ' Rnd is below 1 and Int floors, so the value lies in 0 to Luat - 1; with Luat = 16
            ' that is 0 to 15.
            mViTri(i) = Int(Rnd() * Luat)
            ' The scan does not stop at the first match. It always compares against every earlier
            ' slot of the block, so slot i costs i comparisons on each draw. For the last slot of
            ' a 16-slot block, the 15 earlier values are all distinct, so a draw there repeats one
            ' of them with probability 15/16.
            For j = 0 To i - 1
                If mViTri(j) = mViTri(i) Then
                    ' Only the flag is set here. The redraw happens after the scan, at the GoTo,
                    ' so one repeat found early does not cut the scan short.
                    t = True
                End If
            Next j
            ' On a repeat only mViTri(i) is redrawn. The jump goes back to the label inside the
            ' loop body, so i does not advance and earlier slots keep their values. There is no
            ' cap on retries. A block of n slots needs about n times the n-th harmonic number
            ' draws on average, for example about 86 draws for the 23-slot block used by BoDeD.
            If t = True Then GoTo 1
        Next i
        ' Int(Luat + Rnd() * BienBao) has the same range as the loop's Int(Rnd() * BienBao) +
        ' Luat, because Luat is a whole number: Luat to Luat + BienBao - 1.
        mViTri(Luat) = Int(Luat + Rnd() * BienBao) 'Random 9 phần biển báo
        ' A block of one slot is already complete from the line above, and this loop then does not
        ' run.
        For i = Luat + 1 To Luat + BienBao - 1
2:          t = False
            ' Shifted by Luat so the second block draws only its own positions; with 16 and 9 that
            ' is 16 to 24.
            mViTri(i) = Int(Rnd() * BienBao) + Luat
            ' The duplicate check starts at Luat, not 0. Every value in this block is at least
            ' Luat, so it can never clash with the first block.
            For j = Luat To i - 1
                If mViTri(j) = mViTri(i) Then
                    t = True
                End If
            Next j
            ' Redraw for the second block. The last slot of a 9-slot block accepts a draw only
            ' when it hits the one position still free, with probability 1/9, so that slot alone
            ' takes 9 draws on average.
            If t = True Then GoTo 2
        Next i
        ' The third block covers Luat + BienBao up to Luat + BienBao + SaHinh - 1; with 15, 9 and
        ' 6 that is 24 to 29.
        mViTri(Luat + BienBao) = Int(BienBao + Luat + Rnd() * SaHinh) 'Random 10 phần sa hình
        ' Starts one past the third block's first slot, which is drawn on the line above. It ends
        ' at the last shuffled position, which is 29 when the counts are 15, 9 and 6.
        For i = Luat + BienBao + 1 To Luat + BienBao + SaHinh - 1
3:          t = False
            ' With 15, 10 and 5 this draws from 25 to 29 only.
            mViTri(i) = Int(Rnd() * SaHinh) + BienBao + Luat
            ' The check starts at Luat + BienBao for the same reason: values here cannot equal
            ' anything in the first two blocks.
            For j = Luat + BienBao To i - 1
                If mViTri(j) = mViTri(i) Then
                    t = True
                End If
            Next j
            ' Redraw for the third block. The three blocks draw from ranges that do not overlap,
            ' so together they form a single permutation of 0 to Luat + BienBao + SaHinh - 1. The
            ' scatter below relies on this: each target position is written exactly once and no
            ' question is lost.
            If t = True Then GoTo 3
        Next i
        ' mChon_Hang decides how many positions are remapped, so it must match the set size of the
        ' procedure that filled mCauHoi. By size, 4 pairs with BoDeB1 (30), 5 with BoDeB2 (35), 6
        ' with BoDeC (40) and 7 with BoDeD (45). For 1 to 3, or any value outside 4 to 7, mCauHoi
        ' keeps its loaded order and the draws above have no effect.
        Select Case mChon_Hang
            Case 1
            Case 2
            Case 3
            ' The four non-empty cases differ only in their last index, which is the set size
            ' minus 1: 29, 34, 39 and 44.
            Case 4
                ' Copies only the 30 loaded positions. mDe(30 to 44) stay zero and mCauHoi(30 to
                ' 44) are not touched, so values left there by a longer earlier test survive.
                For i = 0 To 29
                    ' The set is copied to mDe before the scatter because the scatter writes into
                    ' mCauHoi while later positions are still to be read. Scattering in place
                    ' would overwrite questions not yet moved and duplicate others.
                    mDe(i) = mCauHoi(i)
                Next i
                ' Worked on a three-slot block: loaded A, B, C with mViTri = 2, 0, 1 gives
                ' mCauHoi(2) = A, mCauHoi(0) = B and mCauHoi(1) = C. The order shown becomes B, C,
                ' A.
                For i = 0 To 29
                    ' This is a scatter: the question loaded at position i moves to position
                    ' mViTri(i). For example, if mViTri(0) = 3, the first loaded question is shown
                    ' fourth. mViTri maps each block onto itself, so a question never leaves its
                    ' block. With counts 16, 9, 5, positions 0–15 trade only among themselves, as
                    ' do 16–24 and 25–29.
                    mCauHoi(mViTri(i)) = mDe(i)
                Next i
            ' Same two passes as case 4, copy then scatter, over positions 0 to 34. Both BoDeB2
            ' splits end with the block 25–34, so position 34 always lands somewhere in 25 to 34.
            Case 5
                ' mDe is Integer and mCauHoi is Short. The copy widens each value and the
                ' write-back narrows it again, which holds because every loaded value is at most
                ' 600.
                For i = 0 To 34
                    mDe(i) = mCauHoi(i)
                Next i
                For i = 0 To 34
                    ' With counts that add up to 35, every mViTri(0 to 34) was drawn in this call,
                    ' so each of positions 0 to 34 receives exactly one question.
                    mCauHoi(mViTri(i)) = mDe(i)
                Next i
            ' Covers 40 positions. Every BoDeC split ends its third block at row 39, so nothing
            ' past 39 needs remapping.
            Case 6
                For i = 0 To 39
                    mDe(i) = mCauHoi(i)
                Next i
                For i = 0 To 39
                    ' The question loaded at row 35 can only land on a row of its own block: rows
                    ' 33–39 for sets 1 to 6 of BoDeC, rows 32–39 for sets 7 to 15.
                    mCauHoi(mViTri(i)) = mDe(i)
                Next i
            ' The only case that covers all 45 slots of mViTri and mCauHoi, so no position is left
            ' out of the remap.
            Case 7
                For i = 0 To 44
                    mDe(i) = mCauHoi(i)
                Next i
                For i = 0 To 44
                    ' With BoDeD's split of 23, 14 and 8, a question loaded at row 40 can only end
                    ' up on one of rows 37 to 44.
                    mCauHoi(mViTri(i)) = mDe(i)
                Next i
        End Select
    End Sub
    ''' <summary>
    ''' Fills both fixed lists. The index is the position in the list, and the entries are
    ''' deliberately unsorted, so the order of these assignments is the order the list has. m600Canh
    ''' gets 600 entries and m200Canh gets 200, all in the range 1 to 600.
    ''' </summary>
    Sub TaoSachCanh()
        ' TaoDapAn copies positions 0 to 59 into mCauLiet, so m600Canh(0) = 18 becomes
        ' mCauLiet(0). TaoDeOnA reads the same positions for A2 and A3 tests. Index 0, for
        ' example, is the first question of A2 test 1 and of A3 test 1. Running this procedure
        ' again writes the same values.
        m600Canh(0) = 18 : m600Canh(1) = 20 : m600Canh(2) = 22
        m600Canh(3) = 26 : m600Canh(4) = 30 : m600Canh(5) = 209
        m600Canh(6) = 21 : m600Canh(7) = 25 : m600Canh(8) = 33
        m600Canh(9) = 44 : m600Canh(10) = 39 : m600Canh(11) = 43
        m600Canh(12) = 37 : m600Canh(13) = 45 : m600Canh(14) = 46
        ' Index 16 serves two roles. It is question 2 of A2 test 1 (16 * 1 + 1 - 1) and question 1
        ' of A3 test 17 (18 * 0 + 17 - 1). Changing the 49 stored there changes both tests.
        m600Canh(15) = 48 : m600Canh(16) = 49 : m600Canh(17) = 50
        m600Canh(18) = 153 : m600Canh(19) = 112 : m600Canh(20) = 91
        m600Canh(21) = 53 : m600Canh(22) = 52 : m600Canh(23) = 114
        m600Canh(24) = 270 : m600Canh(25) = 51 : m600Canh(26) = 160
        m600Canh(27) = 164 : m600Canh(28) = 229 : m600Canh(29) = 230
        m600Canh(30) = 145 : m600Canh(31) = 27 : m600Canh(32) = 35
        m600Canh(33) = 17 : m600Canh(34) = 147 : m600Canh(35) = 168
        m600Canh(36) = 169 : m600Canh(37) = 211 : m600Canh(38) = 210
        ' Index 40, which holds 1, is question 3 of A2 test 9 (16 * 2 + 9 - 1) and question 3 of
        ' A3 test 5 (18 * 2 + 5 - 1).
        m600Canh(39) = 24 : m600Canh(40) = 1 : m600Canh(41) = 2
        m600Canh(42) = 3 : m600Canh(43) = 7 : m600Canh(44) = 6
        m600Canh(45) = 4 : m600Canh(46) = 5 : m600Canh(47) = 8
        m600Canh(48) = 9 : m600Canh(49) = 10 : m600Canh(50) = 12
        m600Canh(51) = 16 : m600Canh(52) = 13 : m600Canh(53) = 11
        m600Canh(54) = 15 : m600Canh(55) = 14 : m600Canh(56) = 19
        ' Index 59, which holds 29, is the last entry copied into mCauLiet, so mCauLiet(59) ends
        ' as 29.
        m600Canh(57) = 23 : m600Canh(58) = 32 : m600Canh(59) = 29
        ' From index 60 on, entries reach a test only through TaoDeOnA, because TaoDapAn's copy
        ' stops at 59.
        m600Canh(60) = 28 : m600Canh(61) = 31 : m600Canh(62) = 34
        m600Canh(63) = 36 : m600Canh(64) = 41 : m600Canh(65) = 38
        m600Canh(66) = 42 : m600Canh(67) = 40 : m600Canh(68) = 47
        m600Canh(69) = 59 : m600Canh(70) = 55 : m600Canh(71) = 54
        m600Canh(72) = 58 : m600Canh(73) = 56 : m600Canh(74) = 57
        m600Canh(75) = 60 : m600Canh(76) = 61 : m600Canh(77) = 62
        m600Canh(78) = 63 : m600Canh(79) = 64 : m600Canh(80) = 65
        m600Canh(81) = 66 : m600Canh(82) = 67 : m600Canh(83) = 68
        m600Canh(84) = 69 : m600Canh(85) = 70 : m600Canh(86) = 71
        m600Canh(87) = 84 : m600Canh(88) = 82 : m600Canh(89) = 83
        m600Canh(90) = 157 : m600Canh(91) = 72 : m600Canh(92) = 73
        m600Canh(93) = 74 : m600Canh(94) = 75 : m600Canh(95) = 85
        m600Canh(96) = 76 : m600Canh(97) = 77 : m600Canh(98) = 78
        m600Canh(99) = 79 : m600Canh(100) = 80 : m600Canh(101) = 81
        m600Canh(102) = 162 : m600Canh(103) = 163 : m600Canh(104) = 86
        m600Canh(105) = 87 : m600Canh(106) = 88 : m600Canh(107) = 90
        m600Canh(108) = 89 : m600Canh(109) = 92 : m600Canh(110) = 93
        m600Canh(111) = 94 : m600Canh(112) = 95 : m600Canh(113) = 96
        m600Canh(114) = 97 : m600Canh(115) = 98 : m600Canh(116) = 108
        m600Canh(117) = 106 : m600Canh(118) = 107 : m600Canh(119) = 105
        m600Canh(120) = 109 : m600Canh(121) = 110 : m600Canh(122) = 111
        m600Canh(123) = 113 : m600Canh(124) = 116 : m600Canh(125) = 117
        m600Canh(126) = 118 : m600Canh(127) = 115 : m600Canh(128) = 120
        m600Canh(129) = 122 : m600Canh(130) = 123 : m600Canh(131) = 124
        m600Canh(132) = 125 : m600Canh(133) = 126 : m600Canh(134) = 127
        m600Canh(135) = 128 : m600Canh(136) = 129 : m600Canh(137) = 130
        m600Canh(138) = 131 : m600Canh(139) = 132 : m600Canh(140) = 133
        m600Canh(141) = 134 : m600Canh(142) = 135 : m600Canh(143) = 136
        m600Canh(144) = 137 : m600Canh(145) = 138 : m600Canh(146) = 139
        m600Canh(147) = 140 : m600Canh(148) = 141 : m600Canh(149) = 142
        ' Index 150, which holds 146, is question 10 of A2 test 7 (16 * 9 + 6) and question 9 of
        ' A3 test 7 (18 * 8 + 6).
        m600Canh(150) = 146 : m600Canh(151) = 148 : m600Canh(152) = 149
        m600Canh(153) = 151 : m600Canh(154) = 152 : m600Canh(155) = 154
        m600Canh(156) = 155 : m600Canh(157) = 158 : m600Canh(158) = 159
        m600Canh(159) = 165 : m600Canh(160) = 166 : m600Canh(161) = 193
        m600Canh(162) = 195 : m600Canh(163) = 197 : m600Canh(164) = 198
        m600Canh(165) = 199 : m600Canh(166) = 202 : m600Canh(167) = 204
        m600Canh(168) = 203 : m600Canh(169) = 201 : m600Canh(170) = 205
        m600Canh(171) = 212 : m600Canh(172) = 213 : m600Canh(173) = 206
        m600Canh(174) = 207 : m600Canh(175) = 208 : m600Canh(176) = 200
        m600Canh(177) = 170 : m600Canh(178) = 171 : m600Canh(179) = 183
        m600Canh(180) = 186 : m600Canh(181) = 187 : m600Canh(182) = 184
        m600Canh(183) = 185 : m600Canh(184) = 172 : m600Canh(185) = 167
        m600Canh(186) = 173 : m600Canh(187) = 194 : m600Canh(188) = 196
        m600Canh(189) = 174 : m600Canh(190) = 175 : m600Canh(191) = 176
        m600Canh(192) = 177 : m600Canh(193) = 178 : m600Canh(194) = 179
        m600Canh(195) = 180 : m600Canh(196) = 181 : m600Canh(197) = 182
        m600Canh(198) = 188 : m600Canh(199) = 189 : m600Canh(200) = 190
        m600Canh(201) = 192 : m600Canh(202) = 191 : m600Canh(203) = 240
        m600Canh(204) = 241 : m600Canh(205) = 246 : m600Canh(206) = 216
        m600Canh(207) = 217 : m600Canh(208) = 215 : m600Canh(209) = 247
        m600Canh(210) = 224 : m600Canh(211) = 225 : m600Canh(212) = 254
        m600Canh(213) = 219 : m600Canh(214) = 218 : m600Canh(215) = 261
        m600Canh(216) = 223 : m600Canh(217) = 226 : m600Canh(218) = 232
        m600Canh(219) = 234 : m600Canh(220) = 245 : m600Canh(221) = 251
        m600Canh(222) = 252 : m600Canh(223) = 253 : m600Canh(224) = 248
        m600Canh(225) = 249 : m600Canh(226) = 233 : m600Canh(227) = 255
        m600Canh(228) = 228 : m600Canh(229) = 264 : m600Canh(230) = 242
        m600Canh(231) = 250 : m600Canh(232) = 262 : m600Canh(233) = 267
        m600Canh(234) = 265 : m600Canh(235) = 266 : m600Canh(236) = 263
        m600Canh(237) = 268 : m600Canh(238) = 269 : m600Canh(239) = 214
        m600Canh(240) = 260 : m600Canh(241) = 221 : m600Canh(242) = 222
        m600Canh(243) = 231 : m600Canh(244) = 220 : m600Canh(245) = 99
        m600Canh(246) = 143 : m600Canh(247) = 144 : m600Canh(248) = 150
        m600Canh(249) = 100 : m600Canh(250) = 227 : m600Canh(251) = 243
        m600Canh(252) = 244 : m600Canh(253) = 121 : m600Canh(254) = 103
        m600Canh(255) = 101 : m600Canh(256) = 256 : m600Canh(257) = 257
        m600Canh(258) = 119 : m600Canh(259) = 102 : m600Canh(260) = 258
        m600Canh(261) = 259 : m600Canh(262) = 156 : m600Canh(263) = 161
        m600Canh(264) = 104 : m600Canh(265) = 235 : m600Canh(266) = 236
        m600Canh(267) = 237 : m600Canh(268) = 238 : m600Canh(269) = 239
        ' Index 270, which holds 292, is question 17 of A2 test 15 (16 * 16 + 15 - 1) and question
        ' 16 of A3 test 1 (18 * 15 + 1 - 1).
        m600Canh(270) = 292 : m600Canh(271) = 293 : m600Canh(272) = 294
        m600Canh(273) = 295 : m600Canh(274) = 296 : m600Canh(275) = 301
        m600Canh(276) = 302 : m600Canh(277) = 303 : m600Canh(278) = 304
        m600Canh(279) = 283 : m600Canh(280) = 284 : m600Canh(281) = 271
        m600Canh(282) = 274 : m600Canh(283) = 273 : m600Canh(284) = 272
        m600Canh(285) = 275 : m600Canh(286) = 276 : m600Canh(287) = 277
        m600Canh(288) = 279 : m600Canh(289) = 280 : m600Canh(290) = 281
        m600Canh(291) = 285 : m600Canh(292) = 282 : m600Canh(293) = 286
        m600Canh(294) = 287 : m600Canh(295) = 288 : m600Canh(296) = 289
        m600Canh(297) = 290 : m600Canh(298) = 291 : m600Canh(299) = 297
        m600Canh(300) = 298 : m600Canh(301) = 299 : m600Canh(302) = 300
        m600Canh(303) = 278 : m600Canh(304) = 391 : m600Canh(305) = 392
        m600Canh(306) = 386 : m600Canh(307) = 390 : m600Canh(308) = 387
        m600Canh(309) = 385 : m600Canh(310) = 374 : m600Canh(311) = 376
        m600Canh(312) = 375 : m600Canh(313) = 377 : m600Canh(314) = 378
        m600Canh(315) = 379 : m600Canh(316) = 381 : m600Canh(317) = 382
        m600Canh(318) = 383 : m600Canh(319) = 384 : m600Canh(320) = 388
        m600Canh(321) = 389 : m600Canh(322) = 393 : m600Canh(323) = 394
        m600Canh(324) = 395 : m600Canh(325) = 396 : m600Canh(326) = 397
        m600Canh(327) = 398 : m600Canh(328) = 400 : m600Canh(329) = 399
        m600Canh(330) = 401 : m600Canh(331) = 402 : m600Canh(332) = 380
        ' Index 333, which holds 404, is question 21 of A2 test 14 (16 * 20 + 13) and question 19
        ' of A3 test 10 (18 * 18 + 9).
        m600Canh(333) = 404 : m600Canh(334) = 405 : m600Canh(335) = 406
        m600Canh(336) = 407 : m600Canh(337) = 408 : m600Canh(338) = 409
        m600Canh(339) = 410 : m600Canh(340) = 411 : m600Canh(341) = 412
        m600Canh(342) = 413 : m600Canh(343) = 414 : m600Canh(344) = 415
        m600Canh(345) = 416 : m600Canh(346) = 417 : m600Canh(347) = 418
        m600Canh(348) = 419 : m600Canh(349) = 420 : m600Canh(350) = 421
        m600Canh(351) = 422 : m600Canh(352) = 423 : m600Canh(353) = 424
        m600Canh(354) = 425 : m600Canh(355) = 426 : m600Canh(356) = 427
        m600Canh(357) = 428 : m600Canh(358) = 429 : m600Canh(359) = 305
        m600Canh(360) = 306 : m600Canh(361) = 307 : m600Canh(362) = 308
        m600Canh(363) = 309 : m600Canh(364) = 310 : m600Canh(365) = 311
        m600Canh(366) = 312 : m600Canh(367) = 313 : m600Canh(368) = 314
        m600Canh(369) = 315 : m600Canh(370) = 316 : m600Canh(371) = 317
        m600Canh(372) = 318 : m600Canh(373) = 319 : m600Canh(374) = 320
        m600Canh(375) = 321 : m600Canh(376) = 322 : m600Canh(377) = 323
        m600Canh(378) = 324 : m600Canh(379) = 325 : m600Canh(380) = 328
        m600Canh(381) = 329 : m600Canh(382) = 330 : m600Canh(383) = 331
        m600Canh(384) = 332 : m600Canh(385) = 333 : m600Canh(386) = 334
        m600Canh(387) = 335 : m600Canh(388) = 336 : m600Canh(389) = 337
        m600Canh(390) = 338 : m600Canh(391) = 339 : m600Canh(392) = 340
        m600Canh(393) = 341 : m600Canh(394) = 342 : m600Canh(395) = 343
        m600Canh(396) = 344 : m600Canh(397) = 345 : m600Canh(398) = 346
        ' Index 399, which holds 347, is the last index A2 tests reach: question 25 of test 16, 16
        ' * 24 + 16 - 1. Indices from 400 on are read by A3 tests only.
        m600Canh(399) = 347 : m600Canh(400) = 348 : m600Canh(401) = 349
        m600Canh(402) = 350 : m600Canh(403) = 351 : m600Canh(404) = 352
        m600Canh(405) = 355 : m600Canh(406) = 354 : m600Canh(407) = 353
        m600Canh(408) = 356 : m600Canh(409) = 357 : m600Canh(410) = 358
        m600Canh(411) = 359 : m600Canh(412) = 360 : m600Canh(413) = 361
        m600Canh(414) = 362 : m600Canh(415) = 363 : m600Canh(416) = 364
        m600Canh(417) = 366 : m600Canh(418) = 368 : m600Canh(419) = 370
        m600Canh(420) = 371 : m600Canh(421) = 372 : m600Canh(422) = 373
        ' Index 423, which holds 436, is read only as question 24 of A3 test 10 (18 * 23 + 10 -
        ' 1).
        m600Canh(423) = 436 : m600Canh(424) = 439 : m600Canh(425) = 440
        m600Canh(426) = 441 : m600Canh(427) = 442 : m600Canh(428) = 443
        m600Canh(429) = 444 : m600Canh(430) = 445 : m600Canh(431) = 446
        m600Canh(432) = 459 : m600Canh(433) = 463 : m600Canh(434) = 456
        m600Canh(435) = 326 : m600Canh(436) = 327 : m600Canh(437) = 365
        m600Canh(438) = 369 : m600Canh(439) = 367 : m600Canh(440) = 403
        m600Canh(441) = 437 : m600Canh(442) = 438 : m600Canh(443) = 430
        m600Canh(444) = 431 : m600Canh(445) = 432 : m600Canh(446) = 433
        ' Index 449, which holds 447, is the highest index TaoDeOnA can read: question 25 of A3
        ' test 18, 18 * 24 + 18 - 1.
        m600Canh(447) = 434 : m600Canh(448) = 435 : m600Canh(449) = 447
        m600Canh(450) = 448 : m600Canh(451) = 449 : m600Canh(452) = 450
        m600Canh(453) = 451 : m600Canh(454) = 452 : m600Canh(455) = 453
        m600Canh(456) = 454 : m600Canh(457) = 455 : m600Canh(458) = 457
        m600Canh(459) = 458 : m600Canh(460) = 460 : m600Canh(461) = 461
        m600Canh(462) = 462 : m600Canh(463) = 464 : m600Canh(464) = 465
        m600Canh(465) = 466 : m600Canh(466) = 467 : m600Canh(467) = 468
        m600Canh(468) = 469 : m600Canh(469) = 470 : m600Canh(470) = 471
        m600Canh(471) = 472 : m600Canh(472) = 473 : m600Canh(473) = 474
        m600Canh(474) = 475 : m600Canh(475) = 476 : m600Canh(476) = 477
        m600Canh(477) = 478 : m600Canh(478) = 479 : m600Canh(479) = 480
        m600Canh(480) = 481 : m600Canh(481) = 482 : m600Canh(482) = 483
        m600Canh(483) = 484 : m600Canh(484) = 485 : m600Canh(485) = 486
        m600Canh(486) = 528 : m600Canh(487) = 529 : m600Canh(488) = 493
        m600Canh(489) = 544 : m600Canh(490) = 491 : m600Canh(491) = 494
        m600Canh(492) = 498 : m600Canh(493) = 540 : m600Canh(494) = 501
        m600Canh(495) = 536 : m600Canh(496) = 488 : m600Canh(497) = 489
        m600Canh(498) = 495 : m600Canh(499) = 532 : m600Canh(500) = 499
        m600Canh(501) = 502 : m600Canh(502) = 517 : m600Canh(503) = 547
        m600Canh(504) = 591 : m600Canh(505) = 569 : m600Canh(506) = 553
        m600Canh(507) = 500 : m600Canh(508) = 565 : m600Canh(509) = 538
        m600Canh(510) = 503 : m600Canh(511) = 563 : m600Canh(512) = 560
        m600Canh(513) = 562 : m600Canh(514) = 561 : m600Canh(515) = 487
        m600Canh(516) = 496 : m600Canh(517) = 506 : m600Canh(518) = 525
        m600Canh(519) = 551 : m600Canh(520) = 567 : m600Canh(521) = 584
        m600Canh(522) = 549 : m600Canh(523) = 575 : m600Canh(524) = 585
        m600Canh(525) = 588 : m600Canh(526) = 533 : m600Canh(527) = 534
        m600Canh(528) = 497 : m600Canh(529) = 554 : m600Canh(530) = 505
        m600Canh(531) = 508 : m600Canh(532) = 509 : m600Canh(533) = 557
        m600Canh(534) = 558 : m600Canh(535) = 490 : m600Canh(536) = 520
        m600Canh(537) = 504 : m600Canh(538) = 507 : m600Canh(539) = 539
        m600Canh(540) = 492 : m600Canh(541) = 530 : m600Canh(542) = 556
        m600Canh(543) = 555 : m600Canh(544) = 559 : m600Canh(545) = 510
        m600Canh(546) = 518 : m600Canh(547) = 515 : m600Canh(548) = 526
        m600Canh(549) = 542 : m600Canh(550) = 550 : m600Canh(551) = 514
        m600Canh(552) = 519 : m600Canh(553) = 511 : m600Canh(554) = 512
        m600Canh(555) = 521 : m600Canh(556) = 522 : m600Canh(557) = 524
        m600Canh(558) = 535 : m600Canh(559) = 537 : m600Canh(560) = 523
        m600Canh(561) = 545 : m600Canh(562) = 516 : m600Canh(563) = 586
        m600Canh(564) = 570 : m600Canh(565) = 571 : m600Canh(566) = 543
        m600Canh(567) = 548 : m600Canh(568) = 566 : m600Canh(569) = 513
        m600Canh(570) = 531 : m600Canh(571) = 527 : m600Canh(572) = 598
        m600Canh(573) = 599 : m600Canh(574) = 546 : m600Canh(575) = 541
        m600Canh(576) = 552 : m600Canh(577) = 564 : m600Canh(578) = 568
        m600Canh(579) = 583 : m600Canh(580) = 589 : m600Canh(581) = 593
        m600Canh(582) = 594 : m600Canh(583) = 582 : m600Canh(584) = 587
        m600Canh(585) = 574 : m600Canh(586) = 572 : m600Canh(587) = 573
        m600Canh(588) = 579 : m600Canh(589) = 578 : m600Canh(590) = 576
        m600Canh(591) = 580 : m600Canh(592) = 577 : m600Canh(593) = 581
        m600Canh(594) = 590 : m600Canh(595) = 595 : m600Canh(596) = 592
        ' m600Canh(599) = 600 fills the last slot. The array has no slot 600, so one more entry in
        ' this list would throw IndexOutOfRangeException.
        m600Canh(597) = 596 : m600Canh(598) = 597 : m600Canh(599) = 600
        '
        m200Canh(0) = 20 : m200Canh(1) = 26 : m200Canh(2) = 39
        ' m200Canh feeds only A1 tests in TaoDeOnA. Eight tests of 25 questions, at index 8 * j +
        ' De - 1, use exactly the 200 slots, each slot belonging to one test. Index 3, which holds
        ' 37, is question 1 of test 4.
        m200Canh(3) = 37 : m200Canh(4) = 45 : m200Canh(5) = 46
        ' Index 8, which holds 50, is question 2 of test 1 (8 * 1 + 1 - 1).
        m200Canh(6) = 48 : m200Canh(7) = 49 : m200Canh(8) = 50
        m200Canh(9) = 112 : m200Canh(10) = 53 : m200Canh(11) = 52
        m200Canh(12) = 51 : m200Canh(13) = 24 : m200Canh(14) = 1
        m200Canh(15) = 2 : m200Canh(16) = 7 : m200Canh(17) = 6
        m200Canh(18) = 4 : m200Canh(19) = 5 : m200Canh(20) = 8
        m200Canh(21) = 9 : m200Canh(22) = 10 : m200Canh(23) = 12
        m200Canh(24) = 13 : m200Canh(25) = 11 : m200Canh(26) = 15
        m200Canh(27) = 14 : m200Canh(28) = 19 : m200Canh(29) = 23
        m200Canh(30) = 32 : m200Canh(31) = 31 : m200Canh(32) = 34
        m200Canh(33) = 38 : m200Canh(34) = 47 : m200Canh(35) = 59
        m200Canh(36) = 55 : m200Canh(37) = 60 : m200Canh(38) = 61
        m200Canh(39) = 82 : m200Canh(40) = 83 : m200Canh(41) = 157
        m200Canh(42) = 72 : m200Canh(43) = 73 : m200Canh(44) = 74
        m200Canh(45) = 75 : m200Canh(46) = 85 : m200Canh(47) = 81
        m200Canh(48) = 86 : m200Canh(49) = 87 : m200Canh(50) = 88
        m200Canh(51) = 89 : m200Canh(52) = 92 : m200Canh(53) = 95
        m200Canh(54) = 96 : m200Canh(55) = 97 : m200Canh(56) = 98
        m200Canh(57) = 109 : m200Canh(58) = 110 : m200Canh(59) = 111
        m200Canh(60) = 113 : m200Canh(61) = 116 : m200Canh(62) = 117
        m200Canh(63) = 115 : m200Canh(64) = 120 : m200Canh(65) = 122
        m200Canh(66) = 123 : m200Canh(67) = 124 : m200Canh(68) = 125
        m200Canh(69) = 126 : m200Canh(70) = 127 : m200Canh(71) = 140
        m200Canh(72) = 141 : m200Canh(73) = 146 : m200Canh(74) = 149
        m200Canh(75) = 152 : m200Canh(76) = 158 : m200Canh(77) = 159
        m200Canh(78) = 165 : m200Canh(79) = 166 : m200Canh(80) = 197
        m200Canh(81) = 204 : m200Canh(82) = 203 : m200Canh(83) = 213
        m200Canh(84) = 207 : m200Canh(85) = 219 : m200Canh(86) = 218
        m200Canh(87) = 223 : m200Canh(88) = 250 : m200Canh(89) = 262
        m200Canh(90) = 267 : m200Canh(91) = 265 : m200Canh(92) = 266
        m200Canh(93) = 263 : m200Canh(94) = 268 : m200Canh(95) = 269
        m200Canh(96) = 214 : m200Canh(97) = 144 : m200Canh(98) = 100
        m200Canh(99) = 104 : m200Canh(100) = 391 : m200Canh(101) = 386
        ' Index 104, which holds 374, is question 14 of test 1, since 8 * 13 + 1 - 1 = 104.
        m200Canh(102) = 387 : m200Canh(103) = 385 : m200Canh(104) = 374
        m200Canh(105) = 376 : m200Canh(106) = 375 : m200Canh(107) = 377
        m200Canh(108) = 378 : m200Canh(109) = 379 : m200Canh(110) = 388
        m200Canh(111) = 389 : m200Canh(112) = 396 : m200Canh(113) = 397
        m200Canh(114) = 399 : m200Canh(115) = 400 : m200Canh(116) = 401
        m200Canh(117) = 402 : m200Canh(118) = 415 : m200Canh(119) = 416
        m200Canh(120) = 424 : m200Canh(121) = 309 : m200Canh(122) = 310
        m200Canh(123) = 311 : m200Canh(124) = 317 : m200Canh(125) = 318
        m200Canh(126) = 319 : m200Canh(127) = 321 : m200Canh(128) = 322
        m200Canh(129) = 328 : m200Canh(130) = 329 : m200Canh(131) = 330
        m200Canh(132) = 333 : m200Canh(133) = 334 : m200Canh(134) = 336
        m200Canh(135) = 337 : m200Canh(136) = 339 : m200Canh(137) = 352
        m200Canh(138) = 354 : m200Canh(139) = 353 : m200Canh(140) = 371
        m200Canh(141) = 372 : m200Canh(142) = 373 : m200Canh(143) = 436
        m200Canh(144) = 439 : m200Canh(145) = 440 : m200Canh(146) = 441
        m200Canh(147) = 442 : m200Canh(148) = 443 : m200Canh(149) = 456
        m200Canh(150) = 326 : m200Canh(151) = 327 : m200Canh(152) = 365
        m200Canh(153) = 437 : m200Canh(154) = 438 : m200Canh(155) = 454
        m200Canh(156) = 455 : m200Canh(157) = 458 : m200Canh(158) = 462
        m200Canh(159) = 478 : m200Canh(160) = 479 : m200Canh(161) = 480
        m200Canh(162) = 481 : m200Canh(163) = 483 : m200Canh(164) = 486
        m200Canh(165) = 528 : m200Canh(166) = 529 : m200Canh(167) = 540
        m200Canh(168) = 495 : m200Canh(169) = 499 : m200Canh(170) = 517
        m200Canh(171) = 565 : m200Canh(172) = 538 : m200Canh(173) = 503
        m200Canh(174) = 560 : m200Canh(175) = 562 : m200Canh(176) = 561
        m200Canh(177) = 487 : m200Canh(178) = 525 : m200Canh(179) = 567
        m200Canh(180) = 505 : m200Canh(181) = 508 : m200Canh(182) = 509
        m200Canh(183) = 490 : m200Canh(184) = 520 : m200Canh(185) = 504
        m200Canh(186) = 507 : m200Canh(187) = 539 : m200Canh(188) = 492
        m200Canh(189) = 556 : m200Canh(190) = 559 : m200Canh(191) = 510
        m200Canh(192) = 543 : m200Canh(193) = 548 : m200Canh(194) = 527
        m200Canh(195) = 568 : m200Canh(196) = 572 : m200Canh(197) = 592
        ' Index 199, which holds 600, is question 25 of test 8 (8 * 24 + 8 - 1) and the last slot
        ' any A1 test reads.
        m200Canh(198) = 596 : m200Canh(199) = 600
    End Sub
    ''' <summary>
    ''' Loads B1 set Deso into mCauHoi(0 to 29) and shuffles it. Deso runs from 1 to 20. Deso - 1 is
    ''' computed as Integer, so 0 gives -1, and like any value above 20 it throws
    ''' IndexOutOfRangeException. TaoBoDeOn_B1 must have run first; otherwise all 30 positions load
    ''' 0.
    ''' </summary>
    Sub BoDeB1(ByVal Deso As Byte) 'Câu hỏi cho hạng B1
        Dim i As Byte
        For i = 0 To 29 'Gán Đề số veò Mảng câu hỏi
            ' The set number picks the column and the loop walks the rows. Set 3 therefore loads
            ' mHaiNam_B1(0, 2) = 3, then (1, 2) = 23, and so on down to (29, 2) = 583.
            mCauHoi(i) = mHaiNam_B1(i, Deso - 1)
        Next i
        ' The split depends on the set number. Sets 1–4 use blocks at rows 0–15, 16–24 and 25–29.
        ' Sets 5–6 use 0–14, 15–24 and 25–29. Sets 7–20 use 0–14, 15–23 and 24–29. Each triple
        ' adds up to 30. Rows of a set in TaoBoDeOn_B1 must stay ordered to fit these ranges,
        ' because the shuffle only moves questions inside each range.
        If Deso < 5 Then 'Đảo Câu hỏi
            ' Set 4, for example, is below 5 and gets 16, 9 and 5, so its row 15, which holds 304,
            ' stays in the first block with rows 0–14.
            DaoTTCauHoi(16, 9, 5)
        ElseIf Deso < 7 Then
            ' For set 5, row 15 holds 305 and is shuffled with rows 16–24 instead of with the
            ' lower rows.
            DaoTTCauHoi(15, 10, 5)
        Else
            ' For set 7, row 24 holds 487 and shares the last block with rows 25–29, which hold
            ' 507 to 587.
            DaoTTCauHoi(15, 9, 6)
        End If
    End Sub
    ''' <summary>
    ''' Loads B2 set Deso into mCauHoi(0 to 34) and shuffles it. Deso runs from 1 to 20, and 0 or
    ''' anything above 20 throws IndexOutOfRangeException. TaoBoDeOn_B2 must have run first;
    ''' otherwise every position loads 0.
    ''' </summary>
    Sub BoDeB2(ByVal Deso As Byte) 'Câu hỏi cho hạng B2
        Dim i As Byte
        For i = 0 To 34 'Gán Đề số veò Mảng câu hỏi
            ' Set 17, for example, loads column 16: rows 0–14 hold 17 to 297 and row 15 holds 301.
            mCauHoi(i) = mHaiNam_B2(i, Deso - 1)
        Next i
        ' In sets 1–16, row 15 is the first row of the second block; in sets 17–20 it is the last
        ' row of the first block. Changing what row 15 holds in mHaiNam_B2 for a set means this
        ' split must follow, since questions only move within their block. Both splits add up to
        ' 35.
        If Deso < 17 Then 'Đảo Câu hỏi()
            ' For set 2, row 15 holds 390 and is shuffled with rows 16–24, which hold 306 to 467.
            ' The block of rows 25–34 is the same in both splits.
            DaoTTCauHoi(15, 10, 10)
        Else
            ' Rows 0–15, 16–24 and 25–34. Only the border between the first two blocks moves.
            DaoTTCauHoi(16, 9, 10)
        End If
    End Sub
    ''' <summary>
    ''' Loads C set Deso into mCauHoi(0 to 39) and shuffles it. Deso runs from 1 to 15, and 0 or
    ''' anything above 15 throws IndexOutOfRangeException. TaoBoDeOn_C must have run first;
    ''' otherwise every position loads 0.
    ''' </summary>
    Sub BoDeC(ByVal Deso As Byte)
        Dim i As Byte
        For i = 0 To 39 'Gán Đề số veò Mảng câu hỏi
            ' Set 1, for example, loads 1, 16, 31 and onward in steps of 15, up to 586.
            mCauHoi(i) = mHaiNam_C(i, Deso - 1)
        Next i
        ' Sets 1–4 use blocks at rows 0–20, 21–32 and 33–39. Sets 5–6 use 0–19, 20–32 and 33–39.
        ' Sets 7–15 use 0–19, 20–31 and 32–39. Each triple adds up to 40, and the rows of each set
        ' in TaoBoDeOn_C must follow these ranges.
        If Deso < 5 Then 'Đảo Câu hỏi
            ' For set 1, the first block holds 1 to 301 (rows 0–20) and the last block holds 496
            ' to 586 (rows 33–39).
            DaoTTCauHoi(21, 12, 7)
        ElseIf Deso < 7 Then
            ' For set 5, row 20 holds 305 and joins the second block, which ends at row 32,
            ' holding 485.
            DaoTTCauHoi(20, 13, 7)
        Else
            ' For set 7, row 32 holds 487 and moves into the last block with rows 33–39.
            DaoTTCauHoi(20, 12, 8)
        End If
    End Sub
    ''' <summary>
    ''' Loads D set Deso into mCauHoi(0 to 44) and shuffles it. Deso runs from 1 to 15, and 0 or
    ''' anything above 15 throws IndexOutOfRangeException. TaoBoDeOn_D must have run first;
    ''' otherwise every position loads 0.
    ''' </summary>
    Sub BoDeD(ByVal Deso As Byte)
        Dim i As Byte
        For i = 0 To 44 'Gán Đề số veò Mảng câu hỏi
            ' Set 5, for example, loads 5, 20, and so on up to 290 in rows 0–19, then 100 in row
            ' 20.
            mCauHoi(i) = mHaiNam_D(i, Deso - 1)
        Next i
        ' One split serves all 15 sets: rows 0–22, 23–36 and 37–44, adding up to 45, the full size
        ' of mViTri.
        DaoTTCauHoi(23, 14, 8)
    End Sub
    ''' <summary>
    ''' Reads the answer key shipped beside the question images, one line a question: its number of
    ''' options, then its correct option. Then fills both fixed lists and takes the first 60 entries
    ''' of m600Canh as the critical questions.
    ''' </summary>
    Sub TaoDapAn()
        ' Application.StartupPath is the folder of the running program, so the file is found next
        ' to the executable whatever the current directory is. ReadAllLines loads the whole file
        ' at once, so a missing file or folder throws before any array is changed.
        Dim Dong() As String = IO.File.ReadAllLines(Application.StartupPath & "/Image/DapAn.txt")
        ' Short, because the loop runs to 599, beyond the Byte range of 0 to 255.
        Dim i As Short
        For i = 0 To 599
            ' Split with no delimiter splits on single spaces, so a line such as "4 2" gives the
            ' fields "4" and "2" and stores 4 here. Two spaces in a row produce an empty middle
            ' field, and a tab does not split the line at all; either way, the field read next is
            ' not the second number. A file with fewer than 600 lines throws
            ' IndexOutOfRangeException partway, after the earlier slots are already filled.
            mSoYTL(i) = Split(Dong(i))(0)
            ' The line is split a second time instead of once into a variable. The second field, 2
            ' in the example, goes here, and any lines after the 600th are ignored.
            mDapAn(i) = Split(Dong(i))(1)
        Next i
        ' TaoSachCanh must run before the copy below, or mCauLiet would receive 60 zeros. It also
        ' fills m200Canh, which TaoDeOnA needs for A1 tests.
        TaoSachCanh()
        ' The copy is by value, so mCauLiet(59) ends as m600Canh(59) = 29 and does not follow
        ' later changes to m600Canh.
        For i = 0 To 59
            mCauLiet(i) = m600Canh(i)
        Next i
    End Sub
    ''' <summary>
    ''' Loads motorcycle practice test De of class Hang (1 A1 with 8 tests, 2 A2 with 16, 3 A3 with
    ''' 18) into mCauHoi(0 to 24). Question j of test De is entry SoDe * j + De - 1 of the class's
    ''' list, so the tests of a class share no question. No shuffle.
    ''' </summary>
    Sub TaoDeOnA(ByVal Hang As Byte, ByVal De As Byte)
        ' Short, because the largest index, 18 * 24 + 18 - 1 = 449, is beyond the Byte range.
        Dim j, SoDe As Short
        ' A Hang outside 1 to 3 matches no case and leaves SoDe at 0, so every question reads the
        ' same index, De - 1. With Hang = 4 and De = 1, all 25 positions get m600Canh(0) = 18.
        Select Case Hang
            Case 1
                SoDe = 8
            Case 2
                SoDe = 16
            Case 3
                SoDe = 18
        End Select
        ' Writes positions 0 to 24 only, and nothing is shuffled afterwards. TaoSachCanh must have
        ' run first, as it does inside TaoDapAn; otherwise every position loads 0.
        For j = 0 To 24
            If Hang = 1 Then
                ' For A1 test 3: j = 0 reads index 2 (39), j = 1 reads index 10 (53) and j = 24
                ' reads index 194 (527). With De = 9, the reads overlap test 1's questions, and j
                ' = 24 then throws because index 200 is past the end.
                mCauHoi(j) = m200Canh(SoDe * j + De - 1)
            Else
                ' A2 and A3 share m600Canh but step by 16 and 18, so the same test number gives
                ' different questions. Question 2 of test 1 is index 16 (49) for A2 and index 18
                ' (153) for A3.
                mCauHoi(j) = m600Canh(SoDe * j + De - 1)
            End If
        Next j
    End Sub
    ''' <summary>
    ''' The random exams of the motorcycle classes: one of the class's practice tests.
    ''' </summary>
    Sub TaoDeSH_A1()
        ' Randomize reseeds from the timer on each call. Rnd is below 1, so Int(Rnd() * 8) + 1 is
        ' 1 to 8, always a valid A1 test number.
        Randomize()
        TaoDeOnA(1, Int(Rnd() * 8) + 1)
    End Sub
    ''' <summary>
    ''' The same pattern over 16 A2 tests. Rnd = 0.5 gives Int(8) + 1 = 9.
    ''' </summary>
    Sub TaoDeSH_A2()
        Randomize()
        TaoDeOnA(2, Int(Rnd() * 16) + 1)
    End Sub
    ''' <summary>
    ''' The same pattern over 18 A3 tests. The draw gives 1 to 18, so the highest index read is 449.
    ''' </summary>
    Sub TaoDeSH_A3()
        Randomize()
        TaoDeOnA(3, Int(Rnd() * 18) + 1)
    End Sub
    ''' <summary>
    ''' The random exam of a car class, Hang 1 B1, 2 B2, 3 C, 4 D: one of its fixed sets, loaded and
    ''' shuffled by BoDeX.
    ''' </summary>
    Sub TaoDeThiCacHang(ByVal Hang As Byte)
        ' The seed set here drives the choice of set number. DaoTTCauHoi calls Randomize again
        ' before it draws the order.
        Randomize()
        ' A Hang outside 1 to 4 matches no case and leaves mCauHoi exactly as it was.
        Select Case Hang
            Case 1
                ' The whole table is rewritten on every call before a set is picked, with the same
                ' values each time, so an exam needs no separate table setup.
                TaoBoDeOn_B1()
                ' Rnd = 0.97 gives Int(19.4) + 1 = 20, the last B1 set. The result is never 0 or
                ' 21, so BoDeB1's column index stays in range.
                BoDeB1(Int(Rnd() * 20) + 1)
            Case 2
                TaoBoDeOn_B2()
                ' B2 also has 20 sets, so the draw is again 1 to 20.
                BoDeB2(Int(Rnd() * 20) + 1)
            Case 3
                TaoBoDeOn_C()
                ' C and D have 15 sets, so the factor is 15 here and in the D branch. Rnd = 0.1,
                ' for example, gives Int(1.5) + 1 = 2.
                BoDeC(Int(Rnd() * 15) + 1)
            Case 4
                TaoBoDeOn_D()
                ' None of these branches sets mChon_Hang, so the shuffle inside BoDeD reorders the
                ' set only if the caller has already stored 7 there.
                BoDeD(Int(Rnd() * 15) + 1)
        End Select
    End Sub
    ''' <summary>
    ''' Fills the 20 B1 sets. Most entries follow 20 * row + set number; for example, row 13 of set
    ''' 1 is 261 and row 29 of set 20 is 600. Row 8 departs for sets 7–20, holding 61 to 74 instead
    ''' of 167 to 180. Row 9 departs for sets 1–12, holding 75 to 86 instead of 181 to 192. As a
    ''' result, questions 167–192 are in no B1 set, and each of 61–86 is in two sets. Within any one
    ''' set no number repeats.
    ''' </summary>
    Sub TaoBoDeOn_B1()
        ' Each set is written as one column, row 0 first. The second index is the set number minus
        ' 1, which is how BoDeB1 reads mHaiNam_B1(i, Deso - 1). Set 1 is shuffled as rows 0–15 (1
        ' to 301), rows 16–24 (321 to 481) and rows 25–29 (501 to 581).
        mHaiNam_B1(0, 0) = 1 : mHaiNam_B1(1, 0) = 21
        mHaiNam_B1(2, 0) = 41 : mHaiNam_B1(3, 0) = 61
        mHaiNam_B1(4, 0) = 81 : mHaiNam_B1(5, 0) = 101
        mHaiNam_B1(6, 0) = 121 : mHaiNam_B1(7, 0) = 141
        ' 75 in row 9 is also row 3 of set 15. In both sets it falls inside the first shuffle
        ' block.
        mHaiNam_B1(8, 0) = 161 : mHaiNam_B1(9, 0) = 75
        mHaiNam_B1(10, 0) = 201 : mHaiNam_B1(11, 0) = 221
        mHaiNam_B1(12, 0) = 241 : mHaiNam_B1(13, 0) = 261
        mHaiNam_B1(14, 0) = 281 : mHaiNam_B1(15, 0) = 301
        mHaiNam_B1(16, 0) = 321 : mHaiNam_B1(17, 0) = 341
        mHaiNam_B1(18, 0) = 361 : mHaiNam_B1(19, 0) = 381
        mHaiNam_B1(20, 0) = 401 : mHaiNam_B1(21, 0) = 421
        mHaiNam_B1(22, 0) = 441 : mHaiNam_B1(23, 0) = 461
        mHaiNam_B1(24, 0) = 481 : mHaiNam_B1(25, 0) = 501
        mHaiNam_B1(26, 0) = 521 : mHaiNam_B1(27, 0) = 541
        mHaiNam_B1(28, 0) = 561 : mHaiNam_B1(29, 0) = 581
        '
        mHaiNam_B1(0, 1) = 2 : mHaiNam_B1(1, 1) = 22
        ' Set 2, column 1, is 20 * row + 2 throughout, except for row 9, which holds 76.
        mHaiNam_B1(2, 1) = 42 : mHaiNam_B1(3, 1) = 62
        mHaiNam_B1(4, 1) = 82 : mHaiNam_B1(5, 1) = 102
        mHaiNam_B1(6, 1) = 122 : mHaiNam_B1(7, 1) = 142
        mHaiNam_B1(8, 1) = 162 : mHaiNam_B1(9, 1) = 76
        mHaiNam_B1(10, 1) = 202 : mHaiNam_B1(11, 1) = 222
        mHaiNam_B1(12, 1) = 242 : mHaiNam_B1(13, 1) = 262
        mHaiNam_B1(14, 1) = 282 : mHaiNam_B1(15, 1) = 302
        mHaiNam_B1(16, 1) = 322 : mHaiNam_B1(17, 1) = 342
        mHaiNam_B1(18, 1) = 362 : mHaiNam_B1(19, 1) = 382
        mHaiNam_B1(20, 1) = 402 : mHaiNam_B1(21, 1) = 422
        mHaiNam_B1(22, 1) = 442 : mHaiNam_B1(23, 1) = 462
        mHaiNam_B1(24, 1) = 482 : mHaiNam_B1(25, 1) = 502
        mHaiNam_B1(26, 1) = 522 : mHaiNam_B1(27, 1) = 542
        mHaiNam_B1(28, 1) = 562 : mHaiNam_B1(29, 1) = 582
        '
        mHaiNam_B1(0, 2) = 3 : mHaiNam_B1(1, 2) = 23
        mHaiNam_B1(2, 2) = 43 : mHaiNam_B1(3, 2) = 63
        mHaiNam_B1(4, 2) = 83 : mHaiNam_B1(5, 2) = 103
        mHaiNam_B1(6, 2) = 123 : mHaiNam_B1(7, 2) = 143
        mHaiNam_B1(8, 2) = 163 : mHaiNam_B1(9, 2) = 77
        mHaiNam_B1(10, 2) = 203 : mHaiNam_B1(11, 2) = 223
        mHaiNam_B1(12, 2) = 243 : mHaiNam_B1(13, 2) = 263
        mHaiNam_B1(14, 2) = 283 : mHaiNam_B1(15, 2) = 303
        mHaiNam_B1(16, 2) = 323 : mHaiNam_B1(17, 2) = 343
        mHaiNam_B1(18, 2) = 363 : mHaiNam_B1(19, 2) = 383
        mHaiNam_B1(20, 2) = 403 : mHaiNam_B1(21, 2) = 423
        mHaiNam_B1(22, 2) = 443 : mHaiNam_B1(23, 2) = 463
        mHaiNam_B1(24, 2) = 483 : mHaiNam_B1(25, 2) = 503
        mHaiNam_B1(26, 2) = 523 : mHaiNam_B1(27, 2) = 543
        mHaiNam_B1(28, 2) = 563 : mHaiNam_B1(29, 2) = 583
        '
        mHaiNam_B1(0, 3) = 4 : mHaiNam_B1(1, 3) = 24
        ' Set 4 is the last set with the 16, 9, 5 split. Its row 3 holds 64, which set 10 also
        ' uses, at row 8.
        mHaiNam_B1(2, 3) = 44 : mHaiNam_B1(3, 3) = 64
        mHaiNam_B1(4, 3) = 84 : mHaiNam_B1(5, 3) = 104
        mHaiNam_B1(6, 3) = 124 : mHaiNam_B1(7, 3) = 144
        mHaiNam_B1(8, 3) = 164 : mHaiNam_B1(9, 3) = 78
        mHaiNam_B1(10, 3) = 204 : mHaiNam_B1(11, 3) = 224
        mHaiNam_B1(12, 3) = 244 : mHaiNam_B1(13, 3) = 264
        mHaiNam_B1(14, 3) = 284 : mHaiNam_B1(15, 3) = 304
        mHaiNam_B1(16, 3) = 324 : mHaiNam_B1(17, 3) = 344
        mHaiNam_B1(18, 3) = 364 : mHaiNam_B1(19, 3) = 384
        mHaiNam_B1(20, 3) = 404 : mHaiNam_B1(21, 3) = 424
        mHaiNam_B1(22, 3) = 444 : mHaiNam_B1(23, 3) = 464
        mHaiNam_B1(24, 3) = 484 : mHaiNam_B1(25, 3) = 504
        mHaiNam_B1(26, 3) = 524 : mHaiNam_B1(27, 3) = 544
        mHaiNam_B1(28, 3) = 564 : mHaiNam_B1(29, 3) = 584
        '
        mHaiNam_B1(0, 4) = 5 : mHaiNam_B1(1, 4) = 25
        ' Set 5's row 3 holds 65, the same number as row 8 of set 11.
        mHaiNam_B1(2, 4) = 45 : mHaiNam_B1(3, 4) = 65
        mHaiNam_B1(4, 4) = 85 : mHaiNam_B1(5, 4) = 105
        mHaiNam_B1(6, 4) = 125 : mHaiNam_B1(7, 4) = 145
        mHaiNam_B1(8, 4) = 165 : mHaiNam_B1(9, 4) = 79
        mHaiNam_B1(10, 4) = 205 : mHaiNam_B1(11, 4) = 225
        mHaiNam_B1(12, 4) = 245 : mHaiNam_B1(13, 4) = 265
        mHaiNam_B1(14, 4) = 285 : mHaiNam_B1(15, 4) = 305
        mHaiNam_B1(16, 4) = 325 : mHaiNam_B1(17, 4) = 345
        mHaiNam_B1(18, 4) = 365 : mHaiNam_B1(19, 4) = 385
        mHaiNam_B1(20, 4) = 405 : mHaiNam_B1(21, 4) = 425
        mHaiNam_B1(22, 4) = 445 : mHaiNam_B1(23, 4) = 465
        mHaiNam_B1(24, 4) = 485 : mHaiNam_B1(25, 4) = 505
        mHaiNam_B1(26, 4) = 525 : mHaiNam_B1(27, 4) = 545
        mHaiNam_B1(28, 4) = 565 : mHaiNam_B1(29, 4) = 585
        '
        mHaiNam_B1(0, 5) = 6 : mHaiNam_B1(1, 5) = 26
        mHaiNam_B1(2, 5) = 46 : mHaiNam_B1(3, 5) = 66
        mHaiNam_B1(4, 5) = 86 : mHaiNam_B1(5, 5) = 106
        mHaiNam_B1(6, 5) = 126 : mHaiNam_B1(7, 5) = 146
        mHaiNam_B1(8, 5) = 166 : mHaiNam_B1(9, 5) = 80
        mHaiNam_B1(10, 5) = 206 : mHaiNam_B1(11, 5) = 226
        mHaiNam_B1(12, 5) = 246 : mHaiNam_B1(13, 5) = 266
        mHaiNam_B1(14, 5) = 286 : mHaiNam_B1(15, 5) = 306
        mHaiNam_B1(16, 5) = 326 : mHaiNam_B1(17, 5) = 346
        mHaiNam_B1(18, 5) = 366 : mHaiNam_B1(19, 5) = 386
        mHaiNam_B1(20, 5) = 406 : mHaiNam_B1(21, 5) = 426
        mHaiNam_B1(22, 5) = 446 : mHaiNam_B1(23, 5) = 466
        mHaiNam_B1(24, 5) = 486 : mHaiNam_B1(25, 5) = 506
        mHaiNam_B1(26, 5) = 526 : mHaiNam_B1(27, 5) = 546
        mHaiNam_B1(28, 5) = 566 : mHaiNam_B1(29, 5) = 586
        '
        mHaiNam_B1(0, 6) = 7 : mHaiNam_B1(1, 6) = 27
        ' Set 7 is the first set where row 8 leaves the formula as well as row 9: row 8 holds 61
        ' and row 9 holds 81, in place of 167 and 187. 81 is also row 4 of set 1.
        mHaiNam_B1(2, 6) = 47 : mHaiNam_B1(3, 6) = 67
        mHaiNam_B1(4, 6) = 87 : mHaiNam_B1(5, 6) = 107
        mHaiNam_B1(6, 6) = 127 : mHaiNam_B1(7, 6) = 147
        ' 61 matches row 3 of set 1, so sets 1 and 7 share it. Inside set 7, row 3 holds 67, so
        ' the set has no repeat.
        mHaiNam_B1(8, 6) = 61 : mHaiNam_B1(9, 6) = 81
        mHaiNam_B1(10, 6) = 207 : mHaiNam_B1(11, 6) = 227
        mHaiNam_B1(12, 6) = 247 : mHaiNam_B1(13, 6) = 267
        mHaiNam_B1(14, 6) = 287 : mHaiNam_B1(15, 6) = 307
        mHaiNam_B1(16, 6) = 327 : mHaiNam_B1(17, 6) = 347
        mHaiNam_B1(18, 6) = 367 : mHaiNam_B1(19, 6) = 387
        mHaiNam_B1(20, 6) = 407 : mHaiNam_B1(21, 6) = 427
        mHaiNam_B1(22, 6) = 447 : mHaiNam_B1(23, 6) = 467
        mHaiNam_B1(24, 6) = 487 : mHaiNam_B1(25, 6) = 507
        mHaiNam_B1(26, 6) = 527 : mHaiNam_B1(27, 6) = 547
        mHaiNam_B1(28, 6) = 567 : mHaiNam_B1(29, 6) = 587
        '
        mHaiNam_B1(0, 7) = 8 : mHaiNam_B1(1, 7) = 28
        mHaiNam_B1(2, 7) = 48 : mHaiNam_B1(3, 7) = 68
        mHaiNam_B1(4, 7) = 88 : mHaiNam_B1(5, 7) = 108
        mHaiNam_B1(6, 7) = 128 : mHaiNam_B1(7, 7) = 148
        mHaiNam_B1(8, 7) = 62 : mHaiNam_B1(9, 7) = 82
        mHaiNam_B1(10, 7) = 208 : mHaiNam_B1(11, 7) = 228
        mHaiNam_B1(12, 7) = 248 : mHaiNam_B1(13, 7) = 268
        mHaiNam_B1(14, 7) = 288 : mHaiNam_B1(15, 7) = 308
        mHaiNam_B1(16, 7) = 328 : mHaiNam_B1(17, 7) = 348
        mHaiNam_B1(18, 7) = 368 : mHaiNam_B1(19, 7) = 388
        mHaiNam_B1(20, 7) = 408 : mHaiNam_B1(21, 7) = 428
        mHaiNam_B1(22, 7) = 448 : mHaiNam_B1(23, 7) = 468
        mHaiNam_B1(24, 7) = 488 : mHaiNam_B1(25, 7) = 508
        mHaiNam_B1(26, 7) = 528 : mHaiNam_B1(27, 7) = 548
        mHaiNam_B1(28, 7) = 568 : mHaiNam_B1(29, 7) = 588
        '
        mHaiNam_B1(0, 8) = 9 : mHaiNam_B1(1, 8) = 29
        mHaiNam_B1(2, 8) = 49 : mHaiNam_B1(3, 8) = 69
        mHaiNam_B1(4, 8) = 89 : mHaiNam_B1(5, 8) = 109
        mHaiNam_B1(6, 8) = 129 : mHaiNam_B1(7, 8) = 149
        mHaiNam_B1(8, 8) = 63 : mHaiNam_B1(9, 8) = 83
        mHaiNam_B1(10, 8) = 209 : mHaiNam_B1(11, 8) = 229
        mHaiNam_B1(12, 8) = 249 : mHaiNam_B1(13, 8) = 269
        mHaiNam_B1(14, 8) = 289 : mHaiNam_B1(15, 8) = 309
        mHaiNam_B1(16, 8) = 329 : mHaiNam_B1(17, 8) = 349
        mHaiNam_B1(18, 8) = 369 : mHaiNam_B1(19, 8) = 389
        mHaiNam_B1(20, 8) = 409 : mHaiNam_B1(21, 8) = 429
        mHaiNam_B1(22, 8) = 449 : mHaiNam_B1(23, 8) = 469
        mHaiNam_B1(24, 8) = 489 : mHaiNam_B1(25, 8) = 509
        mHaiNam_B1(26, 8) = 529 : mHaiNam_B1(27, 8) = 549
        mHaiNam_B1(28, 8) = 569 : mHaiNam_B1(29, 8) = 589
        '
        mHaiNam_B1(0, 9) = 10 : mHaiNam_B1(1, 9) = 30
        mHaiNam_B1(2, 9) = 50 : mHaiNam_B1(3, 9) = 70
        mHaiNam_B1(4, 9) = 90 : mHaiNam_B1(5, 9) = 110
        mHaiNam_B1(6, 9) = 130 : mHaiNam_B1(7, 9) = 150
        ' Set 10's rows 8 and 9 hold 64 and 84, and both lie inside its first shuffle block, rows
        ' 0–14.
        mHaiNam_B1(8, 9) = 64 : mHaiNam_B1(9, 9) = 84
        mHaiNam_B1(10, 9) = 210 : mHaiNam_B1(11, 9) = 230
        mHaiNam_B1(12, 9) = 250 : mHaiNam_B1(13, 9) = 270
        mHaiNam_B1(14, 9) = 290 : mHaiNam_B1(15, 9) = 310
        mHaiNam_B1(16, 9) = 330 : mHaiNam_B1(17, 9) = 350
        mHaiNam_B1(18, 9) = 370 : mHaiNam_B1(19, 9) = 390
        mHaiNam_B1(20, 9) = 410 : mHaiNam_B1(21, 9) = 430
        mHaiNam_B1(22, 9) = 450 : mHaiNam_B1(23, 9) = 470
        mHaiNam_B1(24, 9) = 490 : mHaiNam_B1(25, 9) = 510
        mHaiNam_B1(26, 9) = 530 : mHaiNam_B1(27, 9) = 550
        mHaiNam_B1(28, 9) = 570 : mHaiNam_B1(29, 9) = 590
        '
        mHaiNam_B1(0, 10) = 11 : mHaiNam_B1(1, 10) = 31
        mHaiNam_B1(2, 10) = 51 : mHaiNam_B1(3, 10) = 71
        mHaiNam_B1(4, 10) = 91 : mHaiNam_B1(5, 10) = 111
        mHaiNam_B1(6, 10) = 131 : mHaiNam_B1(7, 10) = 151
        mHaiNam_B1(8, 10) = 65 : mHaiNam_B1(9, 10) = 85
        mHaiNam_B1(10, 10) = 211 : mHaiNam_B1(11, 10) = 231
        mHaiNam_B1(12, 10) = 251 : mHaiNam_B1(13, 10) = 271
        mHaiNam_B1(14, 10) = 291 : mHaiNam_B1(15, 10) = 311
        mHaiNam_B1(16, 10) = 331 : mHaiNam_B1(17, 10) = 351
        mHaiNam_B1(18, 10) = 371 : mHaiNam_B1(19, 10) = 391
        mHaiNam_B1(20, 10) = 411 : mHaiNam_B1(21, 10) = 431
        mHaiNam_B1(22, 10) = 451 : mHaiNam_B1(23, 10) = 471
        mHaiNam_B1(24, 10) = 491 : mHaiNam_B1(25, 10) = 511
        mHaiNam_B1(26, 10) = 531 : mHaiNam_B1(27, 10) = 551
        mHaiNam_B1(28, 10) = 571 : mHaiNam_B1(29, 10) = 591
        '
        mHaiNam_B1(0, 11) = 12 : mHaiNam_B1(1, 11) = 32
        mHaiNam_B1(2, 11) = 52 : mHaiNam_B1(3, 11) = 72
        mHaiNam_B1(4, 11) = 92 : mHaiNam_B1(5, 11) = 112
        mHaiNam_B1(6, 11) = 132 : mHaiNam_B1(7, 11) = 152
        ' Set 12 is the last set whose row 9 leaves the formula, holding 86 instead of 192. From
        ' set 13 on, row 9 is 20 * 9 + set number again.
        mHaiNam_B1(8, 11) = 66 : mHaiNam_B1(9, 11) = 86
        mHaiNam_B1(10, 11) = 212 : mHaiNam_B1(11, 11) = 232
        mHaiNam_B1(12, 11) = 252 : mHaiNam_B1(13, 11) = 272
        mHaiNam_B1(14, 11) = 292 : mHaiNam_B1(15, 11) = 312
        mHaiNam_B1(16, 11) = 332 : mHaiNam_B1(17, 11) = 352
        mHaiNam_B1(18, 11) = 372 : mHaiNam_B1(19, 11) = 392
        mHaiNam_B1(20, 11) = 412 : mHaiNam_B1(21, 11) = 432
        mHaiNam_B1(22, 11) = 452 : mHaiNam_B1(23, 11) = 472
        mHaiNam_B1(24, 11) = 492 : mHaiNam_B1(25, 11) = 512
        mHaiNam_B1(26, 11) = 532 : mHaiNam_B1(27, 11) = 552
        mHaiNam_B1(28, 11) = 572 : mHaiNam_B1(29, 11) = 592
        '
        mHaiNam_B1(0, 12) = 13 : mHaiNam_B1(1, 12) = 33
        mHaiNam_B1(2, 12) = 53 : mHaiNam_B1(3, 12) = 73
        mHaiNam_B1(4, 12) = 93 : mHaiNam_B1(5, 12) = 113
        mHaiNam_B1(6, 12) = 133 : mHaiNam_B1(7, 12) = 153
        ' Set 13: row 8 holds 67, shared with row 3 of set 7, and row 9 holds 193, which is 20 * 9
        ' + 13.
        mHaiNam_B1(8, 12) = 67 : mHaiNam_B1(9, 12) = 193
        mHaiNam_B1(10, 12) = 213 : mHaiNam_B1(11, 12) = 233
        mHaiNam_B1(12, 12) = 253 : mHaiNam_B1(13, 12) = 273
        mHaiNam_B1(14, 12) = 293 : mHaiNam_B1(15, 12) = 313
        mHaiNam_B1(16, 12) = 333 : mHaiNam_B1(17, 12) = 353
        mHaiNam_B1(18, 12) = 373 : mHaiNam_B1(19, 12) = 393
        mHaiNam_B1(20, 12) = 413 : mHaiNam_B1(21, 12) = 433
        mHaiNam_B1(22, 12) = 453 : mHaiNam_B1(23, 12) = 473
        mHaiNam_B1(24, 12) = 493 : mHaiNam_B1(25, 12) = 513
        mHaiNam_B1(26, 12) = 533 : mHaiNam_B1(27, 12) = 553
        mHaiNam_B1(28, 12) = 573 : mHaiNam_B1(29, 12) = 593
        '
        mHaiNam_B1(0, 13) = 14 : mHaiNam_B1(1, 13) = 34
        mHaiNam_B1(2, 13) = 54 : mHaiNam_B1(3, 13) = 74
        mHaiNam_B1(4, 13) = 94 : mHaiNam_B1(5, 13) = 114
        mHaiNam_B1(6, 13) = 134 : mHaiNam_B1(7, 13) = 154
        mHaiNam_B1(8, 13) = 68 : mHaiNam_B1(9, 13) = 194
        mHaiNam_B1(10, 13) = 214 : mHaiNam_B1(11, 13) = 234
        mHaiNam_B1(12, 13) = 254 : mHaiNam_B1(13, 13) = 274
        mHaiNam_B1(14, 13) = 294 : mHaiNam_B1(15, 13) = 314
        mHaiNam_B1(16, 13) = 334 : mHaiNam_B1(17, 13) = 354
        mHaiNam_B1(18, 13) = 374 : mHaiNam_B1(19, 13) = 394
        mHaiNam_B1(20, 13) = 414 : mHaiNam_B1(21, 13) = 434
        mHaiNam_B1(22, 13) = 454 : mHaiNam_B1(23, 13) = 474
        mHaiNam_B1(24, 13) = 494 : mHaiNam_B1(25, 13) = 514
        mHaiNam_B1(26, 13) = 534 : mHaiNam_B1(27, 13) = 554
        mHaiNam_B1(28, 13) = 574 : mHaiNam_B1(29, 13) = 594
        '
        mHaiNam_B1(0, 14) = 15 : mHaiNam_B1(1, 14) = 35
        mHaiNam_B1(2, 14) = 55 : mHaiNam_B1(3, 14) = 75
        mHaiNam_B1(4, 14) = 95 : mHaiNam_B1(5, 14) = 115
        mHaiNam_B1(6, 14) = 135 : mHaiNam_B1(7, 14) = 155
        ' Set 15: row 8 holds 69, which is also row 3 of set 9, and row 9 holds 195.
        mHaiNam_B1(8, 14) = 69 : mHaiNam_B1(9, 14) = 195
        mHaiNam_B1(10, 14) = 215 : mHaiNam_B1(11, 14) = 235
        mHaiNam_B1(12, 14) = 255 : mHaiNam_B1(13, 14) = 275
        mHaiNam_B1(14, 14) = 295 : mHaiNam_B1(15, 14) = 315
        mHaiNam_B1(16, 14) = 335 : mHaiNam_B1(17, 14) = 355
        mHaiNam_B1(18, 14) = 375 : mHaiNam_B1(19, 14) = 395
        mHaiNam_B1(20, 14) = 415 : mHaiNam_B1(21, 14) = 435
        mHaiNam_B1(22, 14) = 455 : mHaiNam_B1(23, 14) = 475
        mHaiNam_B1(24, 14) = 495 : mHaiNam_B1(25, 14) = 515
        mHaiNam_B1(26, 14) = 535 : mHaiNam_B1(27, 14) = 555
        mHaiNam_B1(28, 14) = 575 : mHaiNam_B1(29, 14) = 595
        '
        mHaiNam_B1(0, 15) = 16 : mHaiNam_B1(1, 15) = 36
        mHaiNam_B1(2, 15) = 56 : mHaiNam_B1(3, 15) = 76
        mHaiNam_B1(4, 15) = 96 : mHaiNam_B1(5, 15) = 116
        mHaiNam_B1(6, 15) = 136 : mHaiNam_B1(7, 15) = 156
        mHaiNam_B1(8, 15) = 70 : mHaiNam_B1(9, 15) = 196
        mHaiNam_B1(10, 15) = 216 : mHaiNam_B1(11, 15) = 236
        mHaiNam_B1(12, 15) = 256 : mHaiNam_B1(13, 15) = 276
        mHaiNam_B1(14, 15) = 296 : mHaiNam_B1(15, 15) = 316
        mHaiNam_B1(16, 15) = 336 : mHaiNam_B1(17, 15) = 356
        mHaiNam_B1(18, 15) = 376 : mHaiNam_B1(19, 15) = 396
        mHaiNam_B1(20, 15) = 416 : mHaiNam_B1(21, 15) = 436
        mHaiNam_B1(22, 15) = 456 : mHaiNam_B1(23, 15) = 476
        mHaiNam_B1(24, 15) = 496 : mHaiNam_B1(25, 15) = 516
        mHaiNam_B1(26, 15) = 536 : mHaiNam_B1(27, 15) = 556
        mHaiNam_B1(28, 15) = 576 : mHaiNam_B1(29, 15) = 596
        '
        mHaiNam_B1(0, 16) = 17 : mHaiNam_B1(1, 16) = 37
        mHaiNam_B1(2, 16) = 57 : mHaiNam_B1(3, 16) = 77
        mHaiNam_B1(4, 16) = 97 : mHaiNam_B1(5, 16) = 117
        mHaiNam_B1(6, 16) = 137 : mHaiNam_B1(7, 16) = 157
        mHaiNam_B1(8, 16) = 71 : mHaiNam_B1(9, 16) = 197
        mHaiNam_B1(10, 16) = 217 : mHaiNam_B1(11, 16) = 237
        mHaiNam_B1(12, 16) = 257 : mHaiNam_B1(13, 16) = 277
        mHaiNam_B1(14, 16) = 297 : mHaiNam_B1(15, 16) = 317
        mHaiNam_B1(16, 16) = 337 : mHaiNam_B1(17, 16) = 357
        mHaiNam_B1(18, 16) = 377 : mHaiNam_B1(19, 16) = 397
        mHaiNam_B1(20, 16) = 417 : mHaiNam_B1(21, 16) = 437
        mHaiNam_B1(22, 16) = 457 : mHaiNam_B1(23, 16) = 477
        mHaiNam_B1(24, 16) = 497 : mHaiNam_B1(25, 16) = 517
        mHaiNam_B1(26, 16) = 537 : mHaiNam_B1(27, 16) = 557
        mHaiNam_B1(28, 16) = 577 : mHaiNam_B1(29, 16) = 597
        '
        mHaiNam_B1(0, 17) = 18 : mHaiNam_B1(1, 17) = 38
        mHaiNam_B1(2, 17) = 58 : mHaiNam_B1(3, 17) = 78
        mHaiNam_B1(4, 17) = 98 : mHaiNam_B1(5, 17) = 118
        mHaiNam_B1(6, 17) = 138 : mHaiNam_B1(7, 17) = 158
        mHaiNam_B1(8, 17) = 72 : mHaiNam_B1(9, 17) = 198
        mHaiNam_B1(10, 17) = 218 : mHaiNam_B1(11, 17) = 238
        mHaiNam_B1(12, 17) = 258 : mHaiNam_B1(13, 17) = 278
        mHaiNam_B1(14, 17) = 298 : mHaiNam_B1(15, 17) = 318
        mHaiNam_B1(16, 17) = 338 : mHaiNam_B1(17, 17) = 358
        mHaiNam_B1(18, 17) = 378 : mHaiNam_B1(19, 17) = 398
        mHaiNam_B1(20, 17) = 418 : mHaiNam_B1(21, 17) = 438
        mHaiNam_B1(22, 17) = 458 : mHaiNam_B1(23, 17) = 478
        mHaiNam_B1(24, 17) = 498 : mHaiNam_B1(25, 17) = 518
        mHaiNam_B1(26, 17) = 538 : mHaiNam_B1(27, 17) = 558
        mHaiNam_B1(28, 17) = 578 : mHaiNam_B1(29, 17) = 598
        '
        mHaiNam_B1(0, 18) = 19 : mHaiNam_B1(1, 18) = 39
        mHaiNam_B1(2, 18) = 59 : mHaiNam_B1(3, 18) = 79
        mHaiNam_B1(4, 18) = 99 : mHaiNam_B1(5, 18) = 119
        mHaiNam_B1(6, 18) = 139 : mHaiNam_B1(7, 18) = 159
        mHaiNam_B1(8, 18) = 73 : mHaiNam_B1(9, 18) = 199
        mHaiNam_B1(10, 18) = 219 : mHaiNam_B1(11, 18) = 239
        mHaiNam_B1(12, 18) = 259 : mHaiNam_B1(13, 18) = 279
        mHaiNam_B1(14, 18) = 299 : mHaiNam_B1(15, 18) = 319
        mHaiNam_B1(16, 18) = 339 : mHaiNam_B1(17, 18) = 359
        mHaiNam_B1(18, 18) = 379 : mHaiNam_B1(19, 18) = 399
        mHaiNam_B1(20, 18) = 419 : mHaiNam_B1(21, 18) = 439
        mHaiNam_B1(22, 18) = 459 : mHaiNam_B1(23, 18) = 479
        mHaiNam_B1(24, 18) = 499 : mHaiNam_B1(25, 18) = 519
        mHaiNam_B1(26, 18) = 539 : mHaiNam_B1(27, 18) = 559
        mHaiNam_B1(28, 18) = 579 : mHaiNam_B1(29, 18) = 599
        '
        mHaiNam_B1(0, 19) = 20 : mHaiNam_B1(1, 19) = 40
        mHaiNam_B1(2, 19) = 60 : mHaiNam_B1(3, 19) = 80
        mHaiNam_B1(4, 19) = 100 : mHaiNam_B1(5, 19) = 120
        mHaiNam_B1(6, 19) = 140 : mHaiNam_B1(7, 19) = 160
        ' Set 20: row 8 holds 74, which is also row 3 of set 14, and row 9 holds 200, which is 20
        ' * 9 + 20.
        mHaiNam_B1(8, 19) = 74 : mHaiNam_B1(9, 19) = 200
        mHaiNam_B1(10, 19) = 220 : mHaiNam_B1(11, 19) = 240
        mHaiNam_B1(12, 19) = 260 : mHaiNam_B1(13, 19) = 280
        mHaiNam_B1(14, 19) = 300 : mHaiNam_B1(15, 19) = 320
        mHaiNam_B1(16, 19) = 340 : mHaiNam_B1(17, 19) = 360
        mHaiNam_B1(18, 19) = 380 : mHaiNam_B1(19, 19) = 400
        mHaiNam_B1(20, 19) = 420 : mHaiNam_B1(21, 19) = 440
        mHaiNam_B1(22, 19) = 460 : mHaiNam_B1(23, 19) = 480
        mHaiNam_B1(24, 19) = 500 : mHaiNam_B1(25, 19) = 520
        mHaiNam_B1(26, 19) = 540 : mHaiNam_B1(27, 19) = 560
        ' The last of the 600 cells, 30 rows for each of 20 sets. Row 29 of set 20 holds 600, the
        ' top of the range.
        mHaiNam_B1(28, 19) = 580 : mHaiNam_B1(29, 19) = 600
    End Sub
    ''' <summary>
    ''' Fills the 20 B2 sets. Rows 0 to 14 follow 20 * row + set number; for example, row 14 of set
    ''' 20 is 300. From row 16 on, each row counts up by one per set from its own start: row 16 from
    ''' 305, row 17 from 326, row 25 from 487, row 31 from 493. Rows 15 and 30 switch ranges
    ''' partway. Row 15 is 486 for set 1, 390 to 404 for sets 2–16, and 301 to 304 for sets 17–20.
    ''' Row 30 is 587 to 600 for sets 1–14 and 487 to 492 for sets 15–20. No single formula covers
    ''' the table.
    ''' </summary>
    Sub TaoBoDeOn_B2()
        ' Column 0 is set 1. Its rows fall into bands that match BoDeB2's blocks: rows 0–14 hold 1
        ' to 281, rows 15–24 hold 486 and then 305 to 466, and rows 25–34 hold 487 to 587 and then
        ' 493 to 553.
        mHaiNam_B2(0, 0) = 1 : mHaiNam_B2(1, 0) = 21
        mHaiNam_B2(2, 0) = 41 : mHaiNam_B2(3, 0) = 61
        mHaiNam_B2(4, 0) = 81 : mHaiNam_B2(5, 0) = 101
        mHaiNam_B2(6, 0) = 121 : mHaiNam_B2(7, 0) = 141
        mHaiNam_B2(8, 0) = 161 : mHaiNam_B2(9, 0) = 181
        mHaiNam_B2(10, 0) = 201 : mHaiNam_B2(11, 0) = 221
        mHaiNam_B2(12, 0) = 241 : mHaiNam_B2(13, 0) = 261
        ' 486 in row 15 appears nowhere else in the table. Row 24 stops at 485 and row 25 starts
        ' at 487, so set 1 is the only set that uses it.
        mHaiNam_B2(14, 0) = 281 : mHaiNam_B2(15, 0) = 486
        mHaiNam_B2(16, 0) = 305 : mHaiNam_B2(17, 0) = 326
        mHaiNam_B2(18, 0) = 346 : mHaiNam_B2(19, 0) = 366
        mHaiNam_B2(20, 0) = 386 : mHaiNam_B2(21, 0) = 406
        mHaiNam_B2(22, 0) = 426 : mHaiNam_B2(23, 0) = 446
        mHaiNam_B2(24, 0) = 466 : mHaiNam_B2(25, 0) = 487
        mHaiNam_B2(26, 0) = 507 : mHaiNam_B2(27, 0) = 527
        mHaiNam_B2(28, 0) = 547 : mHaiNam_B2(29, 0) = 567
        ' Rows 30 and 31 break the upward run, from 587 down to 493. Both rows stay in the last
        ' block, rows 25 to 34, so the shuffle mixes them anyway.
        mHaiNam_B2(30, 0) = 587 : mHaiNam_B2(31, 0) = 493
        mHaiNam_B2(32, 0) = 513 : mHaiNam_B2(33, 0) = 533
        mHaiNam_B2(34, 0) = 553
        '
        mHaiNam_B2(0, 1) = 2 : mHaiNam_B2(1, 1) = 22
        mHaiNam_B2(2, 1) = 42 : mHaiNam_B2(3, 1) = 62
        mHaiNam_B2(4, 1) = 82 : mHaiNam_B2(5, 1) = 102
        mHaiNam_B2(6, 1) = 122 : mHaiNam_B2(7, 1) = 142
        mHaiNam_B2(8, 1) = 162 : mHaiNam_B2(9, 1) = 182
        mHaiNam_B2(10, 1) = 202 : mHaiNam_B2(11, 1) = 222
        mHaiNam_B2(12, 1) = 242 : mHaiNam_B2(13, 1) = 262
        ' Set 2: row 15 holds 390, the first of the 390 to 404 run. The same number is row 20 of
        ' set 5, so sets 2 and 5 share it.
        mHaiNam_B2(14, 1) = 282 : mHaiNam_B2(15, 1) = 390
        mHaiNam_B2(16, 1) = 306 : mHaiNam_B2(17, 1) = 327
        mHaiNam_B2(18, 1) = 347 : mHaiNam_B2(19, 1) = 367
        mHaiNam_B2(20, 1) = 387 : mHaiNam_B2(21, 1) = 407
        mHaiNam_B2(22, 1) = 427 : mHaiNam_B2(23, 1) = 447
        mHaiNam_B2(24, 1) = 467 : mHaiNam_B2(25, 1) = 488
        mHaiNam_B2(26, 1) = 508 : mHaiNam_B2(27, 1) = 528
        mHaiNam_B2(28, 1) = 548 : mHaiNam_B2(29, 1) = 568
        mHaiNam_B2(30, 1) = 588 : mHaiNam_B2(31, 1) = 494
        mHaiNam_B2(32, 1) = 514 : mHaiNam_B2(33, 1) = 534
        mHaiNam_B2(34, 1) = 554
        '
        mHaiNam_B2(0, 2) = 3 : mHaiNam_B2(1, 2) = 23
        mHaiNam_B2(2, 2) = 43 : mHaiNam_B2(3, 2) = 63
        mHaiNam_B2(4, 2) = 83 : mHaiNam_B2(5, 2) = 103
        mHaiNam_B2(6, 2) = 123 : mHaiNam_B2(7, 2) = 143
        mHaiNam_B2(8, 2) = 163 : mHaiNam_B2(9, 2) = 183
        mHaiNam_B2(10, 2) = 203 : mHaiNam_B2(11, 2) = 223
        mHaiNam_B2(12, 2) = 243 : mHaiNam_B2(13, 2) = 263
        mHaiNam_B2(14, 2) = 283 : mHaiNam_B2(15, 2) = 391
        mHaiNam_B2(16, 2) = 307 : mHaiNam_B2(17, 2) = 328
        mHaiNam_B2(18, 2) = 348 : mHaiNam_B2(19, 2) = 368
        mHaiNam_B2(20, 2) = 388 : mHaiNam_B2(21, 2) = 408
        mHaiNam_B2(22, 2) = 428 : mHaiNam_B2(23, 2) = 448
        mHaiNam_B2(24, 2) = 468 : mHaiNam_B2(25, 2) = 489
        mHaiNam_B2(26, 2) = 509 : mHaiNam_B2(27, 2) = 529
        mHaiNam_B2(28, 2) = 549 : mHaiNam_B2(29, 2) = 569
        mHaiNam_B2(30, 2) = 589 : mHaiNam_B2(31, 2) = 495
        mHaiNam_B2(32, 2) = 515 : mHaiNam_B2(33, 2) = 535
        mHaiNam_B2(34, 2) = 555
        '
        mHaiNam_B2(0, 3) = 4 : mHaiNam_B2(1, 3) = 24
        mHaiNam_B2(2, 3) = 44 : mHaiNam_B2(3, 3) = 64
        mHaiNam_B2(4, 3) = 84 : mHaiNam_B2(5, 3) = 104
        mHaiNam_B2(6, 3) = 124 : mHaiNam_B2(7, 3) = 144
        mHaiNam_B2(8, 3) = 164 : mHaiNam_B2(9, 3) = 184
        mHaiNam_B2(10, 3) = 204 : mHaiNam_B2(11, 3) = 224
        mHaiNam_B2(12, 3) = 244 : mHaiNam_B2(13, 3) = 264
        mHaiNam_B2(14, 3) = 284 : mHaiNam_B2(15, 3) = 392
        mHaiNam_B2(16, 3) = 308 : mHaiNam_B2(17, 3) = 329
        mHaiNam_B2(18, 3) = 349 : mHaiNam_B2(19, 3) = 369
        mHaiNam_B2(20, 3) = 389 : mHaiNam_B2(21, 3) = 409
        mHaiNam_B2(22, 3) = 429 : mHaiNam_B2(23, 3) = 449
        mHaiNam_B2(24, 3) = 469 : mHaiNam_B2(25, 3) = 490
        mHaiNam_B2(26, 3) = 510 : mHaiNam_B2(27, 3) = 530
        mHaiNam_B2(28, 3) = 550 : mHaiNam_B2(29, 3) = 570
        mHaiNam_B2(30, 3) = 590 : mHaiNam_B2(31, 3) = 496
        mHaiNam_B2(32, 3) = 516 : mHaiNam_B2(33, 3) = 536
        mHaiNam_B2(34, 3) = 556
        '
        mHaiNam_B2(0, 4) = 5 : mHaiNam_B2(1, 4) = 25
        mHaiNam_B2(2, 4) = 45 : mHaiNam_B2(3, 4) = 65
        mHaiNam_B2(4, 4) = 85 : mHaiNam_B2(5, 4) = 105
        mHaiNam_B2(6, 4) = 125 : mHaiNam_B2(7, 4) = 145
        mHaiNam_B2(8, 4) = 165 : mHaiNam_B2(9, 4) = 185
        mHaiNam_B2(10, 4) = 205 : mHaiNam_B2(11, 4) = 225
        mHaiNam_B2(12, 4) = 245 : mHaiNam_B2(13, 4) = 265
        mHaiNam_B2(14, 4) = 285 : mHaiNam_B2(15, 4) = 393
        mHaiNam_B2(16, 4) = 309 : mHaiNam_B2(17, 4) = 330
        mHaiNam_B2(18, 4) = 350 : mHaiNam_B2(19, 4) = 370
        ' Set 5's row 20 holds 390 and its row 15 holds 393. Row 15 stays 3 above row 20 in each
        ' of sets 2 to 16, so these sets never repeat a number between the two rows.
        mHaiNam_B2(20, 4) = 390 : mHaiNam_B2(21, 4) = 410
        mHaiNam_B2(22, 4) = 430 : mHaiNam_B2(23, 4) = 450
        mHaiNam_B2(24, 4) = 470 : mHaiNam_B2(25, 4) = 491
        mHaiNam_B2(26, 4) = 511 : mHaiNam_B2(27, 4) = 531
        mHaiNam_B2(28, 4) = 551 : mHaiNam_B2(29, 4) = 571
        mHaiNam_B2(30, 4) = 591 : mHaiNam_B2(31, 4) = 497
        mHaiNam_B2(32, 4) = 517 : mHaiNam_B2(33, 4) = 537
        mHaiNam_B2(34, 4) = 557
        '
        mHaiNam_B2(0, 5) = 6 : mHaiNam_B2(1, 5) = 26
        mHaiNam_B2(2, 5) = 46 : mHaiNam_B2(3, 5) = 66
        mHaiNam_B2(4, 5) = 86 : mHaiNam_B2(5, 5) = 106
        mHaiNam_B2(6, 5) = 126 : mHaiNam_B2(7, 5) = 146
        mHaiNam_B2(8, 5) = 166 : mHaiNam_B2(9, 5) = 186
        mHaiNam_B2(10, 5) = 206 : mHaiNam_B2(11, 5) = 226
        mHaiNam_B2(12, 5) = 246 : mHaiNam_B2(13, 5) = 266
        mHaiNam_B2(14, 5) = 286 : mHaiNam_B2(15, 5) = 394
        mHaiNam_B2(16, 5) = 310 : mHaiNam_B2(17, 5) = 331
        mHaiNam_B2(18, 5) = 351 : mHaiNam_B2(19, 5) = 371
        ' Set 6's row 20 holds 391, which is also row 15 of set 3.
        mHaiNam_B2(20, 5) = 391 : mHaiNam_B2(21, 5) = 411
        mHaiNam_B2(22, 5) = 431 : mHaiNam_B2(23, 5) = 451
        mHaiNam_B2(24, 5) = 471 : mHaiNam_B2(25, 5) = 492
        mHaiNam_B2(26, 5) = 512 : mHaiNam_B2(27, 5) = 532
        mHaiNam_B2(28, 5) = 552 : mHaiNam_B2(29, 5) = 572
        mHaiNam_B2(30, 5) = 592 : mHaiNam_B2(31, 5) = 498
        mHaiNam_B2(32, 5) = 518 : mHaiNam_B2(33, 5) = 538
        mHaiNam_B2(34, 5) = 558
        '
        mHaiNam_B2(0, 6) = 7 : mHaiNam_B2(1, 6) = 27
        mHaiNam_B2(2, 6) = 47 : mHaiNam_B2(3, 6) = 67
        mHaiNam_B2(4, 6) = 87 : mHaiNam_B2(5, 6) = 107
        mHaiNam_B2(6, 6) = 127 : mHaiNam_B2(7, 6) = 147
        mHaiNam_B2(8, 6) = 167 : mHaiNam_B2(9, 6) = 187
        mHaiNam_B2(10, 6) = 207 : mHaiNam_B2(11, 6) = 227
        mHaiNam_B2(12, 6) = 247 : mHaiNam_B2(13, 6) = 267
        mHaiNam_B2(14, 6) = 287 : mHaiNam_B2(15, 6) = 395
        mHaiNam_B2(16, 6) = 311 : mHaiNam_B2(17, 6) = 332
        mHaiNam_B2(18, 6) = 352 : mHaiNam_B2(19, 6) = 372
        mHaiNam_B2(20, 6) = 392 : mHaiNam_B2(21, 6) = 412
        mHaiNam_B2(22, 6) = 432 : mHaiNam_B2(23, 6) = 452
        mHaiNam_B2(24, 6) = 472 : mHaiNam_B2(25, 6) = 493
        mHaiNam_B2(26, 6) = 513 : mHaiNam_B2(27, 6) = 533
        mHaiNam_B2(28, 6) = 553 : mHaiNam_B2(29, 6) = 573
        mHaiNam_B2(30, 6) = 593 : mHaiNam_B2(31, 6) = 499
        mHaiNam_B2(32, 6) = 519 : mHaiNam_B2(33, 6) = 539
        mHaiNam_B2(34, 6) = 559
        '
        mHaiNam_B2(0, 7) = 8 : mHaiNam_B2(1, 7) = 28
        mHaiNam_B2(2, 7) = 48 : mHaiNam_B2(3, 7) = 68
        mHaiNam_B2(4, 7) = 88 : mHaiNam_B2(5, 7) = 108
        mHaiNam_B2(6, 7) = 128 : mHaiNam_B2(7, 7) = 148
        mHaiNam_B2(8, 7) = 168 : mHaiNam_B2(9, 7) = 188
        mHaiNam_B2(10, 7) = 208 : mHaiNam_B2(11, 7) = 228
        mHaiNam_B2(12, 7) = 248 : mHaiNam_B2(13, 7) = 268
        mHaiNam_B2(14, 7) = 288 : mHaiNam_B2(15, 7) = 396
        mHaiNam_B2(16, 7) = 312 : mHaiNam_B2(17, 7) = 333
        mHaiNam_B2(18, 7) = 353 : mHaiNam_B2(19, 7) = 373
        mHaiNam_B2(20, 7) = 393 : mHaiNam_B2(21, 7) = 413
        mHaiNam_B2(22, 7) = 433 : mHaiNam_B2(23, 7) = 453
        mHaiNam_B2(24, 7) = 473 : mHaiNam_B2(25, 7) = 494
        mHaiNam_B2(26, 7) = 514 : mHaiNam_B2(27, 7) = 534
        mHaiNam_B2(28, 7) = 554 : mHaiNam_B2(29, 7) = 574
        mHaiNam_B2(30, 7) = 594 : mHaiNam_B2(31, 7) = 500
        mHaiNam_B2(32, 7) = 520 : mHaiNam_B2(33, 7) = 540
        mHaiNam_B2(34, 7) = 560
        '
        mHaiNam_B2(0, 8) = 9 : mHaiNam_B2(1, 8) = 29
        mHaiNam_B2(2, 8) = 49 : mHaiNam_B2(3, 8) = 69
        mHaiNam_B2(4, 8) = 89 : mHaiNam_B2(5, 8) = 109
        mHaiNam_B2(6, 8) = 129 : mHaiNam_B2(7, 8) = 149
        mHaiNam_B2(8, 8) = 169 : mHaiNam_B2(9, 8) = 189
        mHaiNam_B2(10, 8) = 209 : mHaiNam_B2(11, 8) = 229
        mHaiNam_B2(12, 8) = 249 : mHaiNam_B2(13, 8) = 269
        mHaiNam_B2(14, 8) = 289 : mHaiNam_B2(15, 8) = 397
        mHaiNam_B2(16, 8) = 313 : mHaiNam_B2(17, 8) = 334
        mHaiNam_B2(18, 8) = 354 : mHaiNam_B2(19, 8) = 374
        mHaiNam_B2(20, 8) = 394 : mHaiNam_B2(21, 8) = 414
        mHaiNam_B2(22, 8) = 434 : mHaiNam_B2(23, 8) = 454
        mHaiNam_B2(24, 8) = 474 : mHaiNam_B2(25, 8) = 495
        mHaiNam_B2(26, 8) = 515 : mHaiNam_B2(27, 8) = 535
        mHaiNam_B2(28, 8) = 555 : mHaiNam_B2(29, 8) = 575
        mHaiNam_B2(30, 8) = 595 : mHaiNam_B2(31, 8) = 501
        mHaiNam_B2(32, 8) = 521 : mHaiNam_B2(33, 8) = 541
        mHaiNam_B2(34, 8) = 561
        '
        mHaiNam_B2(0, 9) = 10 : mHaiNam_B2(1, 9) = 30
        mHaiNam_B2(2, 9) = 50 : mHaiNam_B2(3, 9) = 70
        mHaiNam_B2(4, 9) = 90 : mHaiNam_B2(5, 9) = 110
        mHaiNam_B2(6, 9) = 130 : mHaiNam_B2(7, 9) = 150
        mHaiNam_B2(8, 9) = 170 : mHaiNam_B2(9, 9) = 190
        mHaiNam_B2(10, 9) = 210 : mHaiNam_B2(11, 9) = 230
        mHaiNam_B2(12, 9) = 250 : mHaiNam_B2(13, 9) = 270
        mHaiNam_B2(14, 9) = 290 : mHaiNam_B2(15, 9) = 398
        mHaiNam_B2(16, 9) = 314 : mHaiNam_B2(17, 9) = 335
        mHaiNam_B2(18, 9) = 355 : mHaiNam_B2(19, 9) = 375
        mHaiNam_B2(20, 9) = 395 : mHaiNam_B2(21, 9) = 415
        mHaiNam_B2(22, 9) = 435 : mHaiNam_B2(23, 9) = 455
        mHaiNam_B2(24, 9) = 475 : mHaiNam_B2(25, 9) = 496
        mHaiNam_B2(26, 9) = 516 : mHaiNam_B2(27, 9) = 536
        mHaiNam_B2(28, 9) = 556 : mHaiNam_B2(29, 9) = 576
        mHaiNam_B2(30, 9) = 596 : mHaiNam_B2(31, 9) = 502
        mHaiNam_B2(32, 9) = 522 : mHaiNam_B2(33, 9) = 542
        mHaiNam_B2(34, 9) = 562
        '
        mHaiNam_B2(0, 10) = 11 : mHaiNam_B2(1, 10) = 31
        mHaiNam_B2(2, 10) = 51 : mHaiNam_B2(3, 10) = 71
        mHaiNam_B2(4, 10) = 91 : mHaiNam_B2(5, 10) = 111
        mHaiNam_B2(6, 10) = 131 : mHaiNam_B2(7, 10) = 151
        mHaiNam_B2(8, 10) = 171 : mHaiNam_B2(9, 10) = 191
        mHaiNam_B2(10, 10) = 211 : mHaiNam_B2(11, 10) = 231
        mHaiNam_B2(12, 10) = 251 : mHaiNam_B2(13, 10) = 271
        mHaiNam_B2(14, 10) = 291 : mHaiNam_B2(15, 10) = 399
        mHaiNam_B2(16, 10) = 315 : mHaiNam_B2(17, 10) = 336
        mHaiNam_B2(18, 10) = 356 : mHaiNam_B2(19, 10) = 376
        mHaiNam_B2(20, 10) = 396 : mHaiNam_B2(21, 10) = 416
        mHaiNam_B2(22, 10) = 436 : mHaiNam_B2(23, 10) = 456
        mHaiNam_B2(24, 10) = 476 : mHaiNam_B2(25, 10) = 497
        mHaiNam_B2(26, 10) = 517 : mHaiNam_B2(27, 10) = 537
        mHaiNam_B2(28, 10) = 557 : mHaiNam_B2(29, 10) = 577
        mHaiNam_B2(30, 10) = 597 : mHaiNam_B2(31, 10) = 503
        mHaiNam_B2(32, 10) = 523 : mHaiNam_B2(33, 10) = 543
        mHaiNam_B2(34, 10) = 563
        '
        mHaiNam_B2(0, 11) = 12 : mHaiNam_B2(1, 11) = 32
        mHaiNam_B2(2, 11) = 52 : mHaiNam_B2(3, 11) = 72
        mHaiNam_B2(4, 11) = 92 : mHaiNam_B2(5, 11) = 112
        mHaiNam_B2(6, 11) = 132 : mHaiNam_B2(7, 11) = 152
        mHaiNam_B2(8, 11) = 172 : mHaiNam_B2(9, 11) = 192
        mHaiNam_B2(10, 11) = 212 : mHaiNam_B2(11, 11) = 232
        mHaiNam_B2(12, 11) = 252 : mHaiNam_B2(13, 11) = 272
        ' Set 12's row 15 holds 400, which is also row 20 of set 15.
        mHaiNam_B2(14, 11) = 292 : mHaiNam_B2(15, 11) = 400
        mHaiNam_B2(16, 11) = 316 : mHaiNam_B2(17, 11) = 337
        mHaiNam_B2(18, 11) = 357 : mHaiNam_B2(19, 11) = 377
        mHaiNam_B2(20, 11) = 397 : mHaiNam_B2(21, 11) = 417
        mHaiNam_B2(22, 11) = 437 : mHaiNam_B2(23, 11) = 457
        mHaiNam_B2(24, 11) = 477 : mHaiNam_B2(25, 11) = 498
        mHaiNam_B2(26, 11) = 518 : mHaiNam_B2(27, 11) = 538
        mHaiNam_B2(28, 11) = 558 : mHaiNam_B2(29, 11) = 578
        mHaiNam_B2(30, 11) = 598 : mHaiNam_B2(31, 11) = 504
        mHaiNam_B2(32, 11) = 524 : mHaiNam_B2(33, 11) = 544
        mHaiNam_B2(34, 11) = 564
        '
        mHaiNam_B2(0, 12) = 13 : mHaiNam_B2(1, 12) = 33
        mHaiNam_B2(2, 12) = 53 : mHaiNam_B2(3, 12) = 73
        mHaiNam_B2(4, 12) = 93 : mHaiNam_B2(5, 12) = 113
        mHaiNam_B2(6, 12) = 133 : mHaiNam_B2(7, 12) = 153
        mHaiNam_B2(8, 12) = 173 : mHaiNam_B2(9, 12) = 193
        mHaiNam_B2(10, 12) = 213 : mHaiNam_B2(11, 12) = 233
        mHaiNam_B2(12, 12) = 253 : mHaiNam_B2(13, 12) = 273
        mHaiNam_B2(14, 12) = 293 : mHaiNam_B2(15, 12) = 401
        mHaiNam_B2(16, 12) = 317 : mHaiNam_B2(17, 12) = 338
        mHaiNam_B2(18, 12) = 358 : mHaiNam_B2(19, 12) = 378
        mHaiNam_B2(20, 12) = 398 : mHaiNam_B2(21, 12) = 418
        mHaiNam_B2(22, 12) = 438 : mHaiNam_B2(23, 12) = 458
        mHaiNam_B2(24, 12) = 478 : mHaiNam_B2(25, 12) = 499
        mHaiNam_B2(26, 12) = 519 : mHaiNam_B2(27, 12) = 539
        mHaiNam_B2(28, 12) = 559 : mHaiNam_B2(29, 12) = 579
        mHaiNam_B2(30, 12) = 599 : mHaiNam_B2(31, 12) = 505
        mHaiNam_B2(32, 12) = 525 : mHaiNam_B2(33, 12) = 545
        mHaiNam_B2(34, 12) = 565
        '
        mHaiNam_B2(0, 13) = 14 : mHaiNam_B2(1, 13) = 34
        mHaiNam_B2(2, 13) = 54 : mHaiNam_B2(3, 13) = 74
        mHaiNam_B2(4, 13) = 94 : mHaiNam_B2(5, 13) = 114
        mHaiNam_B2(6, 13) = 134 : mHaiNam_B2(7, 13) = 154
        mHaiNam_B2(8, 13) = 174 : mHaiNam_B2(9, 13) = 194
        mHaiNam_B2(10, 13) = 214 : mHaiNam_B2(11, 13) = 234
        mHaiNam_B2(12, 13) = 254 : mHaiNam_B2(13, 13) = 274
        mHaiNam_B2(14, 13) = 294 : mHaiNam_B2(15, 13) = 402
        mHaiNam_B2(16, 13) = 318 : mHaiNam_B2(17, 13) = 339
        mHaiNam_B2(18, 13) = 359 : mHaiNam_B2(19, 13) = 379
        mHaiNam_B2(20, 13) = 399 : mHaiNam_B2(21, 13) = 419
        mHaiNam_B2(22, 13) = 439 : mHaiNam_B2(23, 13) = 459
        mHaiNam_B2(24, 13) = 479 : mHaiNam_B2(25, 13) = 500
        mHaiNam_B2(26, 13) = 520 : mHaiNam_B2(27, 13) = 540
        mHaiNam_B2(28, 13) = 560 : mHaiNam_B2(29, 13) = 580
        ' 600 appears only here, in row 30 of set 14. Every other cell of the table is at most
        ' 599.
        mHaiNam_B2(30, 13) = 600 : mHaiNam_B2(31, 13) = 506
        mHaiNam_B2(32, 13) = 526 : mHaiNam_B2(33, 13) = 546
        mHaiNam_B2(34, 13) = 566
        '
        mHaiNam_B2(0, 14) = 15 : mHaiNam_B2(1, 14) = 35
        mHaiNam_B2(2, 14) = 55 : mHaiNam_B2(3, 14) = 75
        mHaiNam_B2(4, 14) = 95 : mHaiNam_B2(5, 14) = 115
        mHaiNam_B2(6, 14) = 135 : mHaiNam_B2(7, 14) = 155
        mHaiNam_B2(8, 14) = 175 : mHaiNam_B2(9, 14) = 195
        mHaiNam_B2(10, 14) = 215 : mHaiNam_B2(11, 14) = 235
        mHaiNam_B2(12, 14) = 255 : mHaiNam_B2(13, 14) = 275
        mHaiNam_B2(14, 14) = 295 : mHaiNam_B2(15, 14) = 403
        mHaiNam_B2(16, 14) = 319 : mHaiNam_B2(17, 14) = 340
        mHaiNam_B2(18, 14) = 360 : mHaiNam_B2(19, 14) = 380
        mHaiNam_B2(20, 14) = 400 : mHaiNam_B2(21, 14) = 420
        mHaiNam_B2(22, 14) = 440 : mHaiNam_B2(23, 14) = 460
        mHaiNam_B2(24, 14) = 480 : mHaiNam_B2(25, 14) = 501
        mHaiNam_B2(26, 14) = 521 : mHaiNam_B2(27, 14) = 541
        mHaiNam_B2(28, 14) = 561 : mHaiNam_B2(29, 14) = 581
        ' 487 in row 30 is also row 25 of set 1. Inside set 15, row 25 holds 501, so the set
        ' itself has no repeat.
        mHaiNam_B2(30, 14) = 487 : mHaiNam_B2(31, 14) = 507
        mHaiNam_B2(32, 14) = 527 : mHaiNam_B2(33, 14) = 547
        mHaiNam_B2(34, 14) = 567
        '
        mHaiNam_B2(0, 15) = 16 : mHaiNam_B2(1, 15) = 36
        mHaiNam_B2(2, 15) = 56 : mHaiNam_B2(3, 15) = 76
        mHaiNam_B2(4, 15) = 96 : mHaiNam_B2(5, 15) = 116
        mHaiNam_B2(6, 15) = 136 : mHaiNam_B2(7, 15) = 156
        mHaiNam_B2(8, 15) = 176 : mHaiNam_B2(9, 15) = 196
        mHaiNam_B2(10, 15) = 216 : mHaiNam_B2(11, 15) = 236
        mHaiNam_B2(12, 15) = 256 : mHaiNam_B2(13, 15) = 276
        ' Set 16 is the last set whose row 15 is in the 390 to 404 run, and the last that BoDeB2
        ' shuffles as 15, 10, 10.
        mHaiNam_B2(14, 15) = 296 : mHaiNam_B2(15, 15) = 404
        mHaiNam_B2(16, 15) = 320 : mHaiNam_B2(17, 15) = 341
        mHaiNam_B2(18, 15) = 361 : mHaiNam_B2(19, 15) = 381
        mHaiNam_B2(20, 15) = 401 : mHaiNam_B2(21, 15) = 421
        mHaiNam_B2(22, 15) = 441 : mHaiNam_B2(23, 15) = 461
        mHaiNam_B2(24, 15) = 481 : mHaiNam_B2(25, 15) = 502
        mHaiNam_B2(26, 15) = 522 : mHaiNam_B2(27, 15) = 542
        mHaiNam_B2(28, 15) = 562 : mHaiNam_B2(29, 15) = 582
        mHaiNam_B2(30, 15) = 488 : mHaiNam_B2(31, 15) = 508
        mHaiNam_B2(32, 15) = 528 : mHaiNam_B2(33, 15) = 548
        mHaiNam_B2(34, 15) = 568
        '
        mHaiNam_B2(0, 16) = 17 : mHaiNam_B2(1, 16) = 37
        mHaiNam_B2(2, 16) = 57 : mHaiNam_B2(3, 16) = 77
        mHaiNam_B2(4, 16) = 97 : mHaiNam_B2(5, 16) = 117
        mHaiNam_B2(6, 16) = 137 : mHaiNam_B2(7, 16) = 157
        mHaiNam_B2(8, 16) = 177 : mHaiNam_B2(9, 16) = 197
        mHaiNam_B2(10, 16) = 217 : mHaiNam_B2(11, 16) = 237
        mHaiNam_B2(12, 16) = 257 : mHaiNam_B2(13, 16) = 277
        ' Set 17: row 15 holds 301 and follows row 14's 297. BoDeB2 keeps rows 0–15 together for
        ' this set, so 301 is shuffled with the lower numbers.
        mHaiNam_B2(14, 16) = 297 : mHaiNam_B2(15, 16) = 301
        mHaiNam_B2(16, 16) = 321 : mHaiNam_B2(17, 16) = 342
        mHaiNam_B2(18, 16) = 362 : mHaiNam_B2(19, 16) = 382
        mHaiNam_B2(20, 16) = 402 : mHaiNam_B2(21, 16) = 422
        mHaiNam_B2(22, 16) = 442 : mHaiNam_B2(23, 16) = 462
        mHaiNam_B2(24, 16) = 482 : mHaiNam_B2(25, 16) = 503
        mHaiNam_B2(26, 16) = 523 : mHaiNam_B2(27, 16) = 543
        mHaiNam_B2(28, 16) = 563 : mHaiNam_B2(29, 16) = 583
        mHaiNam_B2(30, 16) = 489 : mHaiNam_B2(31, 16) = 509
        mHaiNam_B2(32, 16) = 529 : mHaiNam_B2(33, 16) = 549
        mHaiNam_B2(34, 16) = 569
        '
        mHaiNam_B2(0, 17) = 18 : mHaiNam_B2(1, 17) = 38
        mHaiNam_B2(2, 17) = 58 : mHaiNam_B2(3, 17) = 78
        mHaiNam_B2(4, 17) = 98 : mHaiNam_B2(5, 17) = 118
        mHaiNam_B2(6, 17) = 138 : mHaiNam_B2(7, 17) = 158
        mHaiNam_B2(8, 17) = 178 : mHaiNam_B2(9, 17) = 198
        mHaiNam_B2(10, 17) = 218 : mHaiNam_B2(11, 17) = 238
        mHaiNam_B2(12, 17) = 258 : mHaiNam_B2(13, 17) = 278
        mHaiNam_B2(14, 17) = 298 : mHaiNam_B2(15, 17) = 302
        mHaiNam_B2(16, 17) = 322 : mHaiNam_B2(17, 17) = 343
        mHaiNam_B2(18, 17) = 363 : mHaiNam_B2(19, 17) = 383
        mHaiNam_B2(20, 17) = 403 : mHaiNam_B2(21, 17) = 423
        mHaiNam_B2(22, 17) = 443 : mHaiNam_B2(23, 17) = 463
        mHaiNam_B2(24, 17) = 483 : mHaiNam_B2(25, 17) = 504
        mHaiNam_B2(26, 17) = 524 : mHaiNam_B2(27, 17) = 544
        mHaiNam_B2(28, 17) = 564 : mHaiNam_B2(29, 17) = 584
        mHaiNam_B2(30, 17) = 490 : mHaiNam_B2(31, 17) = 510
        mHaiNam_B2(32, 17) = 530 : mHaiNam_B2(33, 17) = 550
        mHaiNam_B2(34, 17) = 570
        '
        mHaiNam_B2(0, 18) = 19 : mHaiNam_B2(1, 18) = 39
        mHaiNam_B2(2, 18) = 59 : mHaiNam_B2(3, 18) = 79
        mHaiNam_B2(4, 18) = 99 : mHaiNam_B2(5, 18) = 119
        mHaiNam_B2(6, 18) = 139 : mHaiNam_B2(7, 18) = 159
        mHaiNam_B2(8, 18) = 179 : mHaiNam_B2(9, 18) = 199
        mHaiNam_B2(10, 18) = 219 : mHaiNam_B2(11, 18) = 239
        mHaiNam_B2(12, 18) = 259 : mHaiNam_B2(13, 18) = 279
        mHaiNam_B2(14, 18) = 299 : mHaiNam_B2(15, 18) = 303
        mHaiNam_B2(16, 18) = 323 : mHaiNam_B2(17, 18) = 344
        mHaiNam_B2(18, 18) = 364 : mHaiNam_B2(19, 18) = 384
        mHaiNam_B2(20, 18) = 404 : mHaiNam_B2(21, 18) = 424
        mHaiNam_B2(22, 18) = 444 : mHaiNam_B2(23, 18) = 464
        mHaiNam_B2(24, 18) = 484 : mHaiNam_B2(25, 18) = 505
        mHaiNam_B2(26, 18) = 525 : mHaiNam_B2(27, 18) = 545
        mHaiNam_B2(28, 18) = 565 : mHaiNam_B2(29, 18) = 585
        mHaiNam_B2(30, 18) = 491 : mHaiNam_B2(31, 18) = 511
        mHaiNam_B2(32, 18) = 531 : mHaiNam_B2(33, 18) = 551
        mHaiNam_B2(34, 18) = 571
        '
        mHaiNam_B2(0, 19) = 20 : mHaiNam_B2(1, 19) = 40
        mHaiNam_B2(2, 19) = 60 : mHaiNam_B2(3, 19) = 80
        mHaiNam_B2(4, 19) = 100 : mHaiNam_B2(5, 19) = 120
        mHaiNam_B2(6, 19) = 140 : mHaiNam_B2(7, 19) = 160
        mHaiNam_B2(8, 19) = 180 : mHaiNam_B2(9, 19) = 200
        mHaiNam_B2(10, 19) = 220 : mHaiNam_B2(11, 19) = 240
        mHaiNam_B2(12, 19) = 260 : mHaiNam_B2(13, 19) = 280
        mHaiNam_B2(14, 19) = 300 : mHaiNam_B2(15, 19) = 304
        mHaiNam_B2(16, 19) = 324 : mHaiNam_B2(17, 19) = 345
        mHaiNam_B2(18, 19) = 365 : mHaiNam_B2(19, 19) = 385
        mHaiNam_B2(20, 19) = 405 : mHaiNam_B2(21, 19) = 425
        mHaiNam_B2(22, 19) = 445 : mHaiNam_B2(23, 19) = 465
        mHaiNam_B2(24, 19) = 485 : mHaiNam_B2(25, 19) = 506
        mHaiNam_B2(26, 19) = 526 : mHaiNam_B2(27, 19) = 546
        mHaiNam_B2(28, 19) = 566 : mHaiNam_B2(29, 19) = 586
        ' 492 in row 30 closes that row's second run. It is also row 25 of set 6.
        mHaiNam_B2(30, 19) = 492 : mHaiNam_B2(31, 19) = 512
        mHaiNam_B2(32, 19) = 532 : mHaiNam_B2(33, 19) = 552
        mHaiNam_B2(34, 19) = 572
    End Sub
    ''' <summary>
    ''' Every entry equals 15 * row + set number; for example, row 0 of set 1 is 1 and row 39 of set
    ''' 15 is 600. The 15 sets of 40 therefore use each question from 1 to 600 exactly once between
    ''' them.
    ''' </summary>
    Sub TaoBoDeOn_C()
        ' Column 0 is set 1: 1, 16, 31 and onward in steps of 15. BoDeC cuts set 1 into rows 0–20
        ' (1 to 301), rows 21–32 (316 to 481) and rows 33–39 (496 to 586).
        mHaiNam_C(0, 0) = 1 : mHaiNam_C(1, 0) = 16
        mHaiNam_C(2, 0) = 31 : mHaiNam_C(3, 0) = 46
        mHaiNam_C(4, 0) = 61 : mHaiNam_C(5, 0) = 76
        mHaiNam_C(6, 0) = 91 : mHaiNam_C(7, 0) = 106
        mHaiNam_C(8, 0) = 121 : mHaiNam_C(9, 0) = 136
        mHaiNam_C(10, 0) = 151 : mHaiNam_C(11, 0) = 166
        mHaiNam_C(12, 0) = 181 : mHaiNam_C(13, 0) = 196
        mHaiNam_C(14, 0) = 211 : mHaiNam_C(15, 0) = 226
        mHaiNam_C(16, 0) = 241 : mHaiNam_C(17, 0) = 256
        mHaiNam_C(18, 0) = 271 : mHaiNam_C(19, 0) = 286
        ' Row 20 holds 300 + set number. It falls in the first block for sets 1 to 4 and in the
        ' second block for sets 5 to 15.
        mHaiNam_C(20, 0) = 301 : mHaiNam_C(21, 0) = 316
        mHaiNam_C(22, 0) = 331 : mHaiNam_C(23, 0) = 346
        mHaiNam_C(24, 0) = 361 : mHaiNam_C(25, 0) = 376
        mHaiNam_C(26, 0) = 391 : mHaiNam_C(27, 0) = 406
        mHaiNam_C(28, 0) = 421 : mHaiNam_C(29, 0) = 436
        mHaiNam_C(30, 0) = 451 : mHaiNam_C(31, 0) = 466
        ' Row 32 holds 480 + set number. It falls in the second block for sets 1 to 6 and in the
        ' third block for sets 7 to 15.
        mHaiNam_C(32, 0) = 481 : mHaiNam_C(33, 0) = 496
        mHaiNam_C(34, 0) = 511 : mHaiNam_C(35, 0) = 526
        mHaiNam_C(36, 0) = 541 : mHaiNam_C(37, 0) = 556
        mHaiNam_C(38, 0) = 571 : mHaiNam_C(39, 0) = 586
        '
        mHaiNam_C(0, 1) = 2 : mHaiNam_C(1, 1) = 17
        mHaiNam_C(2, 1) = 32 : mHaiNam_C(3, 1) = 47
        mHaiNam_C(4, 1) = 62 : mHaiNam_C(5, 1) = 77
        mHaiNam_C(6, 1) = 92 : mHaiNam_C(7, 1) = 107
        mHaiNam_C(8, 1) = 122 : mHaiNam_C(9, 1) = 137
        mHaiNam_C(10, 1) = 152 : mHaiNam_C(11, 1) = 167
        mHaiNam_C(12, 1) = 182 : mHaiNam_C(13, 1) = 197
        mHaiNam_C(14, 1) = 212 : mHaiNam_C(15, 1) = 227
        mHaiNam_C(16, 1) = 242 : mHaiNam_C(17, 1) = 257
        mHaiNam_C(18, 1) = 272 : mHaiNam_C(19, 1) = 287
        mHaiNam_C(20, 1) = 302 : mHaiNam_C(21, 1) = 317
        mHaiNam_C(22, 1) = 332 : mHaiNam_C(23, 1) = 347
        mHaiNam_C(24, 1) = 362 : mHaiNam_C(25, 1) = 377
        mHaiNam_C(26, 1) = 392 : mHaiNam_C(27, 1) = 407
        mHaiNam_C(28, 1) = 422 : mHaiNam_C(29, 1) = 437
        mHaiNam_C(30, 1) = 452 : mHaiNam_C(31, 1) = 467
        mHaiNam_C(32, 1) = 482 : mHaiNam_C(33, 1) = 497
        mHaiNam_C(34, 1) = 512 : mHaiNam_C(35, 1) = 527
        mHaiNam_C(36, 1) = 542 : mHaiNam_C(37, 1) = 557
        mHaiNam_C(38, 1) = 572 : mHaiNam_C(39, 1) = 587
        '
        mHaiNam_C(0, 2) = 3 : mHaiNam_C(1, 2) = 18
        ' Set 3's first shuffle block ends at row 20, which holds 303.
        mHaiNam_C(2, 2) = 33 : mHaiNam_C(3, 2) = 48
        mHaiNam_C(4, 2) = 63 : mHaiNam_C(5, 2) = 78
        mHaiNam_C(6, 2) = 93 : mHaiNam_C(7, 2) = 108
        mHaiNam_C(8, 2) = 123 : mHaiNam_C(9, 2) = 138
        mHaiNam_C(10, 2) = 153 : mHaiNam_C(11, 2) = 168
        mHaiNam_C(12, 2) = 183 : mHaiNam_C(13, 2) = 198
        mHaiNam_C(14, 2) = 213 : mHaiNam_C(15, 2) = 228
        mHaiNam_C(16, 2) = 243 : mHaiNam_C(17, 2) = 258
        mHaiNam_C(18, 2) = 273 : mHaiNam_C(19, 2) = 288
        mHaiNam_C(20, 2) = 303 : mHaiNam_C(21, 2) = 318
        mHaiNam_C(22, 2) = 333 : mHaiNam_C(23, 2) = 348
        mHaiNam_C(24, 2) = 363 : mHaiNam_C(25, 2) = 378
        mHaiNam_C(26, 2) = 393 : mHaiNam_C(27, 2) = 408
        mHaiNam_C(28, 2) = 423 : mHaiNam_C(29, 2) = 438
        mHaiNam_C(30, 2) = 453 : mHaiNam_C(31, 2) = 468
        mHaiNam_C(32, 2) = 483 : mHaiNam_C(33, 2) = 498
        mHaiNam_C(34, 2) = 513 : mHaiNam_C(35, 2) = 528
        mHaiNam_C(36, 2) = 543 : mHaiNam_C(37, 2) = 558
        mHaiNam_C(38, 2) = 573 : mHaiNam_C(39, 2) = 588
        '
        mHaiNam_C(0, 3) = 4 : mHaiNam_C(1, 3) = 19
        mHaiNam_C(2, 3) = 34 : mHaiNam_C(3, 3) = 49
        mHaiNam_C(4, 3) = 64 : mHaiNam_C(5, 3) = 79
        mHaiNam_C(6, 3) = 94 : mHaiNam_C(7, 3) = 109
        mHaiNam_C(8, 3) = 124 : mHaiNam_C(9, 3) = 139
        mHaiNam_C(10, 3) = 154 : mHaiNam_C(11, 3) = 169
        mHaiNam_C(12, 3) = 184 : mHaiNam_C(13, 3) = 199
        mHaiNam_C(14, 3) = 214 : mHaiNam_C(15, 3) = 229
        mHaiNam_C(16, 3) = 244 : mHaiNam_C(17, 3) = 259
        mHaiNam_C(18, 3) = 274 : mHaiNam_C(19, 3) = 289
        mHaiNam_C(20, 3) = 304 : mHaiNam_C(21, 3) = 319
        mHaiNam_C(22, 3) = 334 : mHaiNam_C(23, 3) = 349
        mHaiNam_C(24, 3) = 364 : mHaiNam_C(25, 3) = 379
        mHaiNam_C(26, 3) = 394 : mHaiNam_C(27, 3) = 409
        mHaiNam_C(28, 3) = 424 : mHaiNam_C(29, 3) = 439
        mHaiNam_C(30, 3) = 454 : mHaiNam_C(31, 3) = 469
        mHaiNam_C(32, 3) = 484 : mHaiNam_C(33, 3) = 499
        mHaiNam_C(34, 3) = 514 : mHaiNam_C(35, 3) = 529
        mHaiNam_C(36, 3) = 544 : mHaiNam_C(37, 3) = 559
        mHaiNam_C(38, 3) = 574 : mHaiNam_C(39, 3) = 589
        '
        mHaiNam_C(0, 4) = 5 : mHaiNam_C(1, 4) = 20
        mHaiNam_C(2, 4) = 35 : mHaiNam_C(3, 4) = 50
        mHaiNam_C(4, 4) = 65 : mHaiNam_C(5, 4) = 80
        mHaiNam_C(6, 4) = 95 : mHaiNam_C(7, 4) = 110
        mHaiNam_C(8, 4) = 125 : mHaiNam_C(9, 4) = 140
        mHaiNam_C(10, 4) = 155 : mHaiNam_C(11, 4) = 170
        mHaiNam_C(12, 4) = 185 : mHaiNam_C(13, 4) = 200
        mHaiNam_C(14, 4) = 215 : mHaiNam_C(15, 4) = 230
        mHaiNam_C(16, 4) = 245 : mHaiNam_C(17, 4) = 260
        mHaiNam_C(18, 4) = 275 : mHaiNam_C(19, 4) = 290
        mHaiNam_C(20, 4) = 305 : mHaiNam_C(21, 4) = 320
        mHaiNam_C(22, 4) = 335 : mHaiNam_C(23, 4) = 350
        mHaiNam_C(24, 4) = 365 : mHaiNam_C(25, 4) = 380
        mHaiNam_C(26, 4) = 395 : mHaiNam_C(27, 4) = 410
        mHaiNam_C(28, 4) = 425 : mHaiNam_C(29, 4) = 440
        mHaiNam_C(30, 4) = 455 : mHaiNam_C(31, 4) = 470
        mHaiNam_C(32, 4) = 485 : mHaiNam_C(33, 4) = 500
        mHaiNam_C(34, 4) = 515 : mHaiNam_C(35, 4) = 530
        mHaiNam_C(36, 4) = 545 : mHaiNam_C(37, 4) = 560
        mHaiNam_C(38, 4) = 575 : mHaiNam_C(39, 4) = 590
        '
        mHaiNam_C(0, 5) = 6 : mHaiNam_C(1, 5) = 21
        mHaiNam_C(2, 5) = 36 : mHaiNam_C(3, 5) = 51
        mHaiNam_C(4, 5) = 66 : mHaiNam_C(5, 5) = 81
        mHaiNam_C(6, 5) = 96 : mHaiNam_C(7, 5) = 111
        mHaiNam_C(8, 5) = 126 : mHaiNam_C(9, 5) = 141
        mHaiNam_C(10, 5) = 156 : mHaiNam_C(11, 5) = 171
        mHaiNam_C(12, 5) = 186 : mHaiNam_C(13, 5) = 201
        mHaiNam_C(14, 5) = 216 : mHaiNam_C(15, 5) = 231
        mHaiNam_C(16, 5) = 246 : mHaiNam_C(17, 5) = 261
        mHaiNam_C(18, 5) = 276 : mHaiNam_C(19, 5) = 291
        mHaiNam_C(20, 5) = 306 : mHaiNam_C(21, 5) = 321
        mHaiNam_C(22, 5) = 336 : mHaiNam_C(23, 5) = 351
        mHaiNam_C(24, 5) = 366 : mHaiNam_C(25, 5) = 381
        mHaiNam_C(26, 5) = 396 : mHaiNam_C(27, 5) = 411
        mHaiNam_C(28, 5) = 426 : mHaiNam_C(29, 5) = 441
        mHaiNam_C(30, 5) = 456 : mHaiNam_C(31, 5) = 471
        mHaiNam_C(32, 5) = 486 : mHaiNam_C(33, 5) = 501
        mHaiNam_C(34, 5) = 516 : mHaiNam_C(35, 5) = 531
        mHaiNam_C(36, 5) = 546 : mHaiNam_C(37, 5) = 561
        mHaiNam_C(38, 5) = 576 : mHaiNam_C(39, 5) = 591
        '
        mHaiNam_C(0, 6) = 7 : mHaiNam_C(1, 6) = 22
        mHaiNam_C(2, 6) = 37 : mHaiNam_C(3, 6) = 52
        mHaiNam_C(4, 6) = 67 : mHaiNam_C(5, 6) = 82
        mHaiNam_C(6, 6) = 97 : mHaiNam_C(7, 6) = 112
        mHaiNam_C(8, 6) = 127 : mHaiNam_C(9, 6) = 142
        mHaiNam_C(10, 6) = 157 : mHaiNam_C(11, 6) = 172
        mHaiNam_C(12, 6) = 187 : mHaiNam_C(13, 6) = 202
        mHaiNam_C(14, 6) = 217 : mHaiNam_C(15, 6) = 232
        mHaiNam_C(16, 6) = 247 : mHaiNam_C(17, 6) = 262
        mHaiNam_C(18, 6) = 277 : mHaiNam_C(19, 6) = 292
        mHaiNam_C(20, 6) = 307 : mHaiNam_C(21, 6) = 322
        mHaiNam_C(22, 6) = 337 : mHaiNam_C(23, 6) = 352
        mHaiNam_C(24, 6) = 367 : mHaiNam_C(25, 6) = 382
        mHaiNam_C(26, 6) = 397 : mHaiNam_C(27, 6) = 412
        mHaiNam_C(28, 6) = 427 : mHaiNam_C(29, 6) = 442
        mHaiNam_C(30, 6) = 457 : mHaiNam_C(31, 6) = 472
        mHaiNam_C(32, 6) = 487 : mHaiNam_C(33, 6) = 502
        mHaiNam_C(34, 6) = 517 : mHaiNam_C(35, 6) = 532
        mHaiNam_C(36, 6) = 547 : mHaiNam_C(37, 6) = 562
        mHaiNam_C(38, 6) = 577 : mHaiNam_C(39, 6) = 592
        '
        mHaiNam_C(0, 7) = 8 : mHaiNam_C(1, 7) = 23
        mHaiNam_C(2, 7) = 38 : mHaiNam_C(3, 7) = 53
        mHaiNam_C(4, 7) = 68 : mHaiNam_C(5, 7) = 83
        mHaiNam_C(6, 7) = 98 : mHaiNam_C(7, 7) = 113
        mHaiNam_C(8, 7) = 128 : mHaiNam_C(9, 7) = 143
        mHaiNam_C(10, 7) = 158 : mHaiNam_C(11, 7) = 173
        mHaiNam_C(12, 7) = 188 : mHaiNam_C(13, 7) = 203
        mHaiNam_C(14, 7) = 218 : mHaiNam_C(15, 7) = 233
        mHaiNam_C(16, 7) = 248 : mHaiNam_C(17, 7) = 263
        mHaiNam_C(18, 7) = 278 : mHaiNam_C(19, 7) = 293
        mHaiNam_C(20, 7) = 308 : mHaiNam_C(21, 7) = 323
        mHaiNam_C(22, 7) = 338 : mHaiNam_C(23, 7) = 353
        mHaiNam_C(24, 7) = 368 : mHaiNam_C(25, 7) = 383
        mHaiNam_C(26, 7) = 398 : mHaiNam_C(27, 7) = 413
        mHaiNam_C(28, 7) = 428 : mHaiNam_C(29, 7) = 443
        mHaiNam_C(30, 7) = 458 : mHaiNam_C(31, 7) = 473
        mHaiNam_C(32, 7) = 488 : mHaiNam_C(33, 7) = 503
        mHaiNam_C(34, 7) = 518 : mHaiNam_C(35, 7) = 533
        mHaiNam_C(36, 7) = 548 : mHaiNam_C(37, 7) = 563
        mHaiNam_C(38, 7) = 578 : mHaiNam_C(39, 7) = 593
        '
        mHaiNam_C(0, 8) = 9 : mHaiNam_C(1, 8) = 24
        mHaiNam_C(2, 8) = 39 : mHaiNam_C(3, 8) = 54
        mHaiNam_C(4, 8) = 69 : mHaiNam_C(5, 8) = 84
        mHaiNam_C(6, 8) = 99 : mHaiNam_C(7, 8) = 114
        mHaiNam_C(8, 8) = 129 : mHaiNam_C(9, 8) = 144
        mHaiNam_C(10, 8) = 159 : mHaiNam_C(11, 8) = 174
        mHaiNam_C(12, 8) = 189 : mHaiNam_C(13, 8) = 204
        mHaiNam_C(14, 8) = 219 : mHaiNam_C(15, 8) = 234
        mHaiNam_C(16, 8) = 249 : mHaiNam_C(17, 8) = 264
        mHaiNam_C(18, 8) = 279 : mHaiNam_C(19, 8) = 294
        mHaiNam_C(20, 8) = 309 : mHaiNam_C(21, 8) = 324
        mHaiNam_C(22, 8) = 339 : mHaiNam_C(23, 8) = 354
        mHaiNam_C(24, 8) = 369 : mHaiNam_C(25, 8) = 384
        mHaiNam_C(26, 8) = 399 : mHaiNam_C(27, 8) = 414
        mHaiNam_C(28, 8) = 429 : mHaiNam_C(29, 8) = 444
        mHaiNam_C(30, 8) = 459 : mHaiNam_C(31, 8) = 474
        mHaiNam_C(32, 8) = 489 : mHaiNam_C(33, 8) = 504
        mHaiNam_C(34, 8) = 519 : mHaiNam_C(35, 8) = 534
        mHaiNam_C(36, 8) = 549 : mHaiNam_C(37, 8) = 564
        mHaiNam_C(38, 8) = 579 : mHaiNam_C(39, 8) = 594
        '
        mHaiNam_C(0, 9) = 10 : mHaiNam_C(1, 9) = 25
        mHaiNam_C(2, 9) = 40 : mHaiNam_C(3, 9) = 55
        mHaiNam_C(4, 9) = 70 : mHaiNam_C(5, 9) = 85
        mHaiNam_C(6, 9) = 100 : mHaiNam_C(7, 9) = 115
        mHaiNam_C(8, 9) = 130 : mHaiNam_C(9, 9) = 145
        mHaiNam_C(10, 9) = 160 : mHaiNam_C(11, 9) = 175
        mHaiNam_C(12, 9) = 190 : mHaiNam_C(13, 9) = 205
        mHaiNam_C(14, 9) = 220 : mHaiNam_C(15, 9) = 235
        mHaiNam_C(16, 9) = 250 : mHaiNam_C(17, 9) = 265
        mHaiNam_C(18, 9) = 280 : mHaiNam_C(19, 9) = 295
        mHaiNam_C(20, 9) = 310 : mHaiNam_C(21, 9) = 325
        mHaiNam_C(22, 9) = 340 : mHaiNam_C(23, 9) = 355
        mHaiNam_C(24, 9) = 370 : mHaiNam_C(25, 9) = 385
        mHaiNam_C(26, 9) = 400 : mHaiNam_C(27, 9) = 415
        mHaiNam_C(28, 9) = 430 : mHaiNam_C(29, 9) = 445
        mHaiNam_C(30, 9) = 460 : mHaiNam_C(31, 9) = 475
        mHaiNam_C(32, 9) = 490 : mHaiNam_C(33, 9) = 505
        mHaiNam_C(34, 9) = 520 : mHaiNam_C(35, 9) = 535
        ' A check of an inner cell: row 37 of set 10 is 15 * 37 + 10 = 565.
        mHaiNam_C(36, 9) = 550 : mHaiNam_C(37, 9) = 565
        mHaiNam_C(38, 9) = 580 : mHaiNam_C(39, 9) = 595
        '
        mHaiNam_C(0, 10) = 11 : mHaiNam_C(1, 10) = 26
        mHaiNam_C(2, 10) = 41 : mHaiNam_C(3, 10) = 56
        mHaiNam_C(4, 10) = 71 : mHaiNam_C(5, 10) = 86
        mHaiNam_C(6, 10) = 101 : mHaiNam_C(7, 10) = 116
        mHaiNam_C(8, 10) = 131 : mHaiNam_C(9, 10) = 146
        mHaiNam_C(10, 10) = 161 : mHaiNam_C(11, 10) = 176
        mHaiNam_C(12, 10) = 191 : mHaiNam_C(13, 10) = 206
        mHaiNam_C(14, 10) = 221 : mHaiNam_C(15, 10) = 236
        mHaiNam_C(16, 10) = 251 : mHaiNam_C(17, 10) = 266
        mHaiNam_C(18, 10) = 281 : mHaiNam_C(19, 10) = 296
        mHaiNam_C(20, 10) = 311 : mHaiNam_C(21, 10) = 326
        mHaiNam_C(22, 10) = 341 : mHaiNam_C(23, 10) = 356
        mHaiNam_C(24, 10) = 371 : mHaiNam_C(25, 10) = 386
        mHaiNam_C(26, 10) = 401 : mHaiNam_C(27, 10) = 416
        mHaiNam_C(28, 10) = 431 : mHaiNam_C(29, 10) = 446
        mHaiNam_C(30, 10) = 461 : mHaiNam_C(31, 10) = 476
        mHaiNam_C(32, 10) = 491 : mHaiNam_C(33, 10) = 506
        mHaiNam_C(34, 10) = 521 : mHaiNam_C(35, 10) = 536
        mHaiNam_C(36, 10) = 551 : mHaiNam_C(37, 10) = 566
        mHaiNam_C(38, 10) = 581 : mHaiNam_C(39, 10) = 596
        '
        mHaiNam_C(0, 11) = 12 : mHaiNam_C(1, 11) = 27
        mHaiNam_C(2, 11) = 42 : mHaiNam_C(3, 11) = 57
        mHaiNam_C(4, 11) = 72 : mHaiNam_C(5, 11) = 87
        mHaiNam_C(6, 11) = 102 : mHaiNam_C(7, 11) = 117
        mHaiNam_C(8, 11) = 132 : mHaiNam_C(9, 11) = 147
        mHaiNam_C(10, 11) = 162 : mHaiNam_C(11, 11) = 177
        mHaiNam_C(12, 11) = 192 : mHaiNam_C(13, 11) = 207
        mHaiNam_C(14, 11) = 222 : mHaiNam_C(15, 11) = 237
        mHaiNam_C(16, 11) = 252 : mHaiNam_C(17, 11) = 267
        mHaiNam_C(18, 11) = 282 : mHaiNam_C(19, 11) = 297
        mHaiNam_C(20, 11) = 312 : mHaiNam_C(21, 11) = 327
        mHaiNam_C(22, 11) = 342 : mHaiNam_C(23, 11) = 357
        mHaiNam_C(24, 11) = 372 : mHaiNam_C(25, 11) = 387
        mHaiNam_C(26, 11) = 402 : mHaiNam_C(27, 11) = 417
        mHaiNam_C(28, 11) = 432 : mHaiNam_C(29, 11) = 447
        mHaiNam_C(30, 11) = 462 : mHaiNam_C(31, 11) = 477
        mHaiNam_C(32, 11) = 492 : mHaiNam_C(33, 11) = 507
        mHaiNam_C(34, 11) = 522 : mHaiNam_C(35, 11) = 537
        mHaiNam_C(36, 11) = 552 : mHaiNam_C(37, 11) = 567
        mHaiNam_C(38, 11) = 582 : mHaiNam_C(39, 11) = 597
        '
        mHaiNam_C(0, 12) = 13 : mHaiNam_C(1, 12) = 28
        mHaiNam_C(2, 12) = 43 : mHaiNam_C(3, 12) = 58
        mHaiNam_C(4, 12) = 73 : mHaiNam_C(5, 12) = 88
        mHaiNam_C(6, 12) = 103 : mHaiNam_C(7, 12) = 118
        mHaiNam_C(8, 12) = 133 : mHaiNam_C(9, 12) = 148
        mHaiNam_C(10, 12) = 163 : mHaiNam_C(11, 12) = 178
        mHaiNam_C(12, 12) = 193 : mHaiNam_C(13, 12) = 208
        mHaiNam_C(14, 12) = 223 : mHaiNam_C(15, 12) = 238
        mHaiNam_C(16, 12) = 253 : mHaiNam_C(17, 12) = 268
        mHaiNam_C(18, 12) = 283 : mHaiNam_C(19, 12) = 298
        mHaiNam_C(20, 12) = 313 : mHaiNam_C(21, 12) = 328
        mHaiNam_C(22, 12) = 343 : mHaiNam_C(23, 12) = 358
        mHaiNam_C(24, 12) = 373 : mHaiNam_C(25, 12) = 388
        mHaiNam_C(26, 12) = 403 : mHaiNam_C(27, 12) = 418
        mHaiNam_C(28, 12) = 433 : mHaiNam_C(29, 12) = 448
        mHaiNam_C(30, 12) = 463 : mHaiNam_C(31, 12) = 478
        mHaiNam_C(32, 12) = 493 : mHaiNam_C(33, 12) = 508
        mHaiNam_C(34, 12) = 523 : mHaiNam_C(35, 12) = 538
        mHaiNam_C(36, 12) = 553 : mHaiNam_C(37, 12) = 568
        mHaiNam_C(38, 12) = 583 : mHaiNam_C(39, 12) = 598
        '
        mHaiNam_C(0, 13) = 14 : mHaiNam_C(1, 13) = 29
        mHaiNam_C(2, 13) = 44 : mHaiNam_C(3, 13) = 59
        mHaiNam_C(4, 13) = 74 : mHaiNam_C(5, 13) = 89
        mHaiNam_C(6, 13) = 104 : mHaiNam_C(7, 13) = 119
        mHaiNam_C(8, 13) = 134 : mHaiNam_C(9, 13) = 149
        mHaiNam_C(10, 13) = 164 : mHaiNam_C(11, 13) = 179
        mHaiNam_C(12, 13) = 194 : mHaiNam_C(13, 13) = 209
        mHaiNam_C(14, 13) = 224 : mHaiNam_C(15, 13) = 239
        mHaiNam_C(16, 13) = 254 : mHaiNam_C(17, 13) = 269
        mHaiNam_C(18, 13) = 284 : mHaiNam_C(19, 13) = 299
        mHaiNam_C(20, 13) = 314 : mHaiNam_C(21, 13) = 329
        mHaiNam_C(22, 13) = 344 : mHaiNam_C(23, 13) = 359
        mHaiNam_C(24, 13) = 374 : mHaiNam_C(25, 13) = 389
        mHaiNam_C(26, 13) = 404 : mHaiNam_C(27, 13) = 419
        mHaiNam_C(28, 13) = 434 : mHaiNam_C(29, 13) = 449
        mHaiNam_C(30, 13) = 464 : mHaiNam_C(31, 13) = 479
        mHaiNam_C(32, 13) = 494 : mHaiNam_C(33, 13) = 509
        mHaiNam_C(34, 13) = 524 : mHaiNam_C(35, 13) = 539
        mHaiNam_C(36, 13) = 554 : mHaiNam_C(37, 13) = 569
        mHaiNam_C(38, 13) = 584 : mHaiNam_C(39, 13) = 599
        '
        mHaiNam_C(0, 14) = 15 : mHaiNam_C(1, 14) = 30
        mHaiNam_C(2, 14) = 45 : mHaiNam_C(3, 14) = 60
        mHaiNam_C(4, 14) = 75 : mHaiNam_C(5, 14) = 90
        mHaiNam_C(6, 14) = 105 : mHaiNam_C(7, 14) = 120
        mHaiNam_C(8, 14) = 135 : mHaiNam_C(9, 14) = 150
        mHaiNam_C(10, 14) = 165 : mHaiNam_C(11, 14) = 180
        mHaiNam_C(12, 14) = 195 : mHaiNam_C(13, 14) = 210
        mHaiNam_C(14, 14) = 225 : mHaiNam_C(15, 14) = 240
        mHaiNam_C(16, 14) = 255 : mHaiNam_C(17, 14) = 270
        mHaiNam_C(18, 14) = 285 : mHaiNam_C(19, 14) = 300
        mHaiNam_C(20, 14) = 315 : mHaiNam_C(21, 14) = 330
        mHaiNam_C(22, 14) = 345 : mHaiNam_C(23, 14) = 360
        mHaiNam_C(24, 14) = 375 : mHaiNam_C(25, 14) = 390
        mHaiNam_C(26, 14) = 405 : mHaiNam_C(27, 14) = 420
        mHaiNam_C(28, 14) = 435 : mHaiNam_C(29, 14) = 450
        mHaiNam_C(30, 14) = 465 : mHaiNam_C(31, 14) = 480
        mHaiNam_C(32, 14) = 495 : mHaiNam_C(33, 14) = 510
        mHaiNam_C(34, 14) = 525 : mHaiNam_C(35, 14) = 540
        mHaiNam_C(36, 14) = 555 : mHaiNam_C(37, 14) = 570
        mHaiNam_C(38, 14) = 585 : mHaiNam_C(39, 14) = 600
    End Sub
    ''' <summary>
    ''' Fills the 15 D sets. Rows 0 to 19 follow 15 * row + set number. Later rows count up by one
    ''' per set from their own start: row 21 from 140, row 23 from 305, row 37 from 487. Rows 20,
    ''' 22, 35 and 44 switch ranges partway; for example, row 20 holds 301 to 304 for sets 1–4 and
    ''' 100 to 110 for sets 5–15. Numbers repeat across sets but never within one set.
    ''' </summary>
    Sub TaoBoDeOn_D()
        ' Column 0 is set 1. BoDeD shuffles rows 0–22 (1 to 286, then 301, 140 and 155), rows
        ' 23–36 (305 to 485, then 318) and rows 37–44 (487 to 592).
        mHaiNam_D(0, 0) = 1 : mHaiNam_D(1, 0) = 16
        mHaiNam_D(2, 0) = 31 : mHaiNam_D(3, 0) = 46
        mHaiNam_D(4, 0) = 61 : mHaiNam_D(5, 0) = 76
        mHaiNam_D(6, 0) = 91 : mHaiNam_D(7, 0) = 106
        mHaiNam_D(8, 0) = 121 : mHaiNam_D(9, 0) = 136
        mHaiNam_D(10, 0) = 151 : mHaiNam_D(11, 0) = 166
        mHaiNam_D(12, 0) = 181 : mHaiNam_D(13, 0) = 196
        mHaiNam_D(14, 0) = 211 : mHaiNam_D(15, 0) = 226
        mHaiNam_D(16, 0) = 241 : mHaiNam_D(17, 0) = 256
        mHaiNam_D(18, 0) = 271 : mHaiNam_D(19, 0) = 286
        ' 301 to 304 appear only in row 20 of sets 1 to 4. The 140 in row 21 is also row 9 of set
        ' 5.
        mHaiNam_D(20, 0) = 301 : mHaiNam_D(21, 0) = 140
        ' Row 23 holds 304 + set number, from 305 to 319. 305 returns as row 35 of set 3.
        mHaiNam_D(22, 0) = 155 : mHaiNam_D(23, 0) = 305
        mHaiNam_D(24, 0) = 320 : mHaiNam_D(25, 0) = 335
        mHaiNam_D(26, 0) = 350 : mHaiNam_D(27, 0) = 365
        mHaiNam_D(28, 0) = 380 : mHaiNam_D(29, 0) = 395
        mHaiNam_D(30, 0) = 410 : mHaiNam_D(31, 0) = 425
        mHaiNam_D(32, 0) = 440 : mHaiNam_D(33, 0) = 455
        ' Row 35 holds 485 for set 1 and 486 for set 2, continuing row 34's step of 15, and drops
        ' to 305 from set 3 on.
        mHaiNam_D(34, 0) = 470 : mHaiNam_D(35, 0) = 485
        ' Row 36 holds 317 + set number. The 318 here is also row 23 of set 14.
        mHaiNam_D(36, 0) = 318 : mHaiNam_D(37, 0) = 487
        mHaiNam_D(38, 0) = 502 : mHaiNam_D(39, 0) = 517
        mHaiNam_D(40, 0) = 532 : mHaiNam_D(41, 0) = 547
        mHaiNam_D(42, 0) = 562 : mHaiNam_D(43, 0) = 577
        ' Row 44 holds 591 + set number for sets 1 to 9 and reaches 600 at set 9.
        mHaiNam_D(44, 0) = 592
        '
        mHaiNam_D(0, 1) = 2 : mHaiNam_D(1, 1) = 17
        mHaiNam_D(2, 1) = 32 : mHaiNam_D(3, 1) = 47
        mHaiNam_D(4, 1) = 62 : mHaiNam_D(5, 1) = 77
        mHaiNam_D(6, 1) = 92 : mHaiNam_D(7, 1) = 107
        mHaiNam_D(8, 1) = 122 : mHaiNam_D(9, 1) = 137
        mHaiNam_D(10, 1) = 152 : mHaiNam_D(11, 1) = 167
        mHaiNam_D(12, 1) = 182 : mHaiNam_D(13, 1) = 197
        mHaiNam_D(14, 1) = 212 : mHaiNam_D(15, 1) = 227
        mHaiNam_D(16, 1) = 242 : mHaiNam_D(17, 1) = 257
        mHaiNam_D(18, 1) = 272 : mHaiNam_D(19, 1) = 287
        mHaiNam_D(20, 1) = 302 : mHaiNam_D(21, 1) = 141
        mHaiNam_D(22, 1) = 156 : mHaiNam_D(23, 1) = 306
        mHaiNam_D(24, 1) = 321 : mHaiNam_D(25, 1) = 336
        mHaiNam_D(26, 1) = 351 : mHaiNam_D(27, 1) = 366
        mHaiNam_D(28, 1) = 381 : mHaiNam_D(29, 1) = 396
        mHaiNam_D(30, 1) = 411 : mHaiNam_D(31, 1) = 426
        mHaiNam_D(32, 1) = 441 : mHaiNam_D(33, 1) = 456
        mHaiNam_D(34, 1) = 471 : mHaiNam_D(35, 1) = 486
        mHaiNam_D(36, 1) = 319 : mHaiNam_D(37, 1) = 488
        mHaiNam_D(38, 1) = 503 : mHaiNam_D(39, 1) = 518
        mHaiNam_D(40, 1) = 533 : mHaiNam_D(41, 1) = 548
        mHaiNam_D(42, 1) = 563 : mHaiNam_D(43, 1) = 578
        mHaiNam_D(44, 1) = 593
        '
        mHaiNam_D(0, 2) = 3 : mHaiNam_D(1, 2) = 18
        mHaiNam_D(2, 2) = 33 : mHaiNam_D(3, 2) = 48
        mHaiNam_D(4, 2) = 63 : mHaiNam_D(5, 2) = 78
        mHaiNam_D(6, 2) = 93 : mHaiNam_D(7, 2) = 108
        mHaiNam_D(8, 2) = 123 : mHaiNam_D(9, 2) = 138
        mHaiNam_D(10, 2) = 153 : mHaiNam_D(11, 2) = 168
        mHaiNam_D(12, 2) = 183 : mHaiNam_D(13, 2) = 198
        mHaiNam_D(14, 2) = 213 : mHaiNam_D(15, 2) = 228
        mHaiNam_D(16, 2) = 243 : mHaiNam_D(17, 2) = 258
        mHaiNam_D(18, 2) = 273 : mHaiNam_D(19, 2) = 288
        mHaiNam_D(20, 2) = 303 : mHaiNam_D(21, 2) = 142
        mHaiNam_D(22, 2) = 157 : mHaiNam_D(23, 2) = 307
        mHaiNam_D(24, 2) = 322 : mHaiNam_D(25, 2) = 337
        mHaiNam_D(26, 2) = 352 : mHaiNam_D(27, 2) = 367
        mHaiNam_D(28, 2) = 382 : mHaiNam_D(29, 2) = 397
        mHaiNam_D(30, 2) = 412 : mHaiNam_D(31, 2) = 427
        mHaiNam_D(32, 2) = 442 : mHaiNam_D(33, 2) = 457
        mHaiNam_D(34, 2) = 472 : mHaiNam_D(35, 2) = 305
        ' Set 3's row 35 drops to 305 while its row 23 holds 307, so the set still holds each
        ' number once.
        mHaiNam_D(36, 2) = 320 : mHaiNam_D(37, 2) = 489
        mHaiNam_D(38, 2) = 504 : mHaiNam_D(39, 2) = 519
        mHaiNam_D(40, 2) = 534 : mHaiNam_D(41, 2) = 549
        mHaiNam_D(42, 2) = 564 : mHaiNam_D(43, 2) = 579
        mHaiNam_D(44, 2) = 594
        '
        mHaiNam_D(0, 3) = 4 : mHaiNam_D(1, 3) = 19
        mHaiNam_D(2, 3) = 34 : mHaiNam_D(3, 3) = 49
        mHaiNam_D(4, 3) = 64 : mHaiNam_D(5, 3) = 79
        mHaiNam_D(6, 3) = 94 : mHaiNam_D(7, 3) = 109
        mHaiNam_D(8, 3) = 124 : mHaiNam_D(9, 3) = 139
        mHaiNam_D(10, 3) = 154 : mHaiNam_D(11, 3) = 169
        mHaiNam_D(12, 3) = 184 : mHaiNam_D(13, 3) = 199
        mHaiNam_D(14, 3) = 214 : mHaiNam_D(15, 3) = 229
        mHaiNam_D(16, 3) = 244 : mHaiNam_D(17, 3) = 259
        mHaiNam_D(18, 3) = 274 : mHaiNam_D(19, 3) = 289
        mHaiNam_D(20, 3) = 304 : mHaiNam_D(21, 3) = 143
        mHaiNam_D(22, 3) = 158 : mHaiNam_D(23, 3) = 308
        mHaiNam_D(24, 3) = 323 : mHaiNam_D(25, 3) = 338
        mHaiNam_D(26, 3) = 353 : mHaiNam_D(27, 3) = 368
        mHaiNam_D(28, 3) = 383 : mHaiNam_D(29, 3) = 398
        mHaiNam_D(30, 3) = 413 : mHaiNam_D(31, 3) = 428
        mHaiNam_D(32, 3) = 443 : mHaiNam_D(33, 3) = 458
        mHaiNam_D(34, 3) = 473 : mHaiNam_D(35, 3) = 306
        mHaiNam_D(36, 3) = 321 : mHaiNam_D(37, 3) = 490
        mHaiNam_D(38, 3) = 505 : mHaiNam_D(39, 3) = 520
        mHaiNam_D(40, 3) = 535 : mHaiNam_D(41, 3) = 550
        mHaiNam_D(42, 3) = 565 : mHaiNam_D(43, 3) = 580
        mHaiNam_D(44, 3) = 595
        '
        mHaiNam_D(0, 4) = 5 : mHaiNam_D(1, 4) = 20
        mHaiNam_D(2, 4) = 35 : mHaiNam_D(3, 4) = 50
        mHaiNam_D(4, 4) = 65 : mHaiNam_D(5, 4) = 80
        mHaiNam_D(6, 4) = 95 : mHaiNam_D(7, 4) = 110
        mHaiNam_D(8, 4) = 125 : mHaiNam_D(9, 4) = 140
        mHaiNam_D(10, 4) = 155 : mHaiNam_D(11, 4) = 170
        mHaiNam_D(12, 4) = 185 : mHaiNam_D(13, 4) = 200
        mHaiNam_D(14, 4) = 215 : mHaiNam_D(15, 4) = 230
        mHaiNam_D(16, 4) = 245 : mHaiNam_D(17, 4) = 260
        mHaiNam_D(18, 4) = 275 : mHaiNam_D(19, 4) = 290
        ' Set 5 is the first set whose row 20 holds 100 instead of 305. 100 is also row 6 of set
        ' 10, and set 5's own row 6 holds 95.
        mHaiNam_D(20, 4) = 100 : mHaiNam_D(21, 4) = 144
        mHaiNam_D(22, 4) = 159 : mHaiNam_D(23, 4) = 309
        mHaiNam_D(24, 4) = 324 : mHaiNam_D(25, 4) = 339
        mHaiNam_D(26, 4) = 354 : mHaiNam_D(27, 4) = 369
        mHaiNam_D(28, 4) = 384 : mHaiNam_D(29, 4) = 399
        mHaiNam_D(30, 4) = 414 : mHaiNam_D(31, 4) = 429
        mHaiNam_D(32, 4) = 444 : mHaiNam_D(33, 4) = 459
        mHaiNam_D(34, 4) = 474 : mHaiNam_D(35, 4) = 307
        mHaiNam_D(36, 4) = 322 : mHaiNam_D(37, 4) = 491
        mHaiNam_D(38, 4) = 506 : mHaiNam_D(39, 4) = 521
        mHaiNam_D(40, 4) = 536 : mHaiNam_D(41, 4) = 551
        mHaiNam_D(42, 4) = 566 : mHaiNam_D(43, 4) = 581
        mHaiNam_D(44, 4) = 596
        '
        mHaiNam_D(0, 5) = 6 : mHaiNam_D(1, 5) = 21
        mHaiNam_D(2, 5) = 36 : mHaiNam_D(3, 5) = 51
        mHaiNam_D(4, 5) = 66 : mHaiNam_D(5, 5) = 81
        mHaiNam_D(6, 5) = 96 : mHaiNam_D(7, 5) = 111
        mHaiNam_D(8, 5) = 126 : mHaiNam_D(9, 5) = 141
        mHaiNam_D(10, 5) = 156 : mHaiNam_D(11, 5) = 171
        mHaiNam_D(12, 5) = 186 : mHaiNam_D(13, 5) = 201
        mHaiNam_D(14, 5) = 216 : mHaiNam_D(15, 5) = 231
        mHaiNam_D(16, 5) = 246 : mHaiNam_D(17, 5) = 261
        mHaiNam_D(18, 5) = 276 : mHaiNam_D(19, 5) = 291
        ' Set 6's row 20 holds 101, which is also row 6 of set 11.
        mHaiNam_D(20, 5) = 101 : mHaiNam_D(21, 5) = 145
        mHaiNam_D(22, 5) = 160 : mHaiNam_D(23, 5) = 310
        mHaiNam_D(24, 5) = 325 : mHaiNam_D(25, 5) = 340
        mHaiNam_D(26, 5) = 355 : mHaiNam_D(27, 5) = 370
        mHaiNam_D(28, 5) = 385 : mHaiNam_D(29, 5) = 400
        mHaiNam_D(30, 5) = 415 : mHaiNam_D(31, 5) = 430
        mHaiNam_D(32, 5) = 445 : mHaiNam_D(33, 5) = 460
        mHaiNam_D(34, 5) = 475 : mHaiNam_D(35, 5) = 308
        mHaiNam_D(36, 5) = 323 : mHaiNam_D(37, 5) = 492
        mHaiNam_D(38, 5) = 507 : mHaiNam_D(39, 5) = 522
        mHaiNam_D(40, 5) = 537 : mHaiNam_D(41, 5) = 552
        mHaiNam_D(42, 5) = 567 : mHaiNam_D(43, 5) = 582
        mHaiNam_D(44, 5) = 597
        '
        mHaiNam_D(0, 6) = 7 : mHaiNam_D(1, 6) = 22
        mHaiNam_D(2, 6) = 37 : mHaiNam_D(3, 6) = 52
        mHaiNam_D(4, 6) = 67 : mHaiNam_D(5, 6) = 82
        mHaiNam_D(6, 6) = 97 : mHaiNam_D(7, 6) = 112
        mHaiNam_D(8, 6) = 127 : mHaiNam_D(9, 6) = 142
        mHaiNam_D(10, 6) = 157 : mHaiNam_D(11, 6) = 172
        mHaiNam_D(12, 6) = 187 : mHaiNam_D(13, 6) = 202
        mHaiNam_D(14, 6) = 217 : mHaiNam_D(15, 6) = 232
        mHaiNam_D(16, 6) = 247 : mHaiNam_D(17, 6) = 262
        mHaiNam_D(18, 6) = 277 : mHaiNam_D(19, 6) = 292
        mHaiNam_D(20, 6) = 102 : mHaiNam_D(21, 6) = 146
        mHaiNam_D(22, 6) = 161 : mHaiNam_D(23, 6) = 311
        mHaiNam_D(24, 6) = 326 : mHaiNam_D(25, 6) = 341
        mHaiNam_D(26, 6) = 356 : mHaiNam_D(27, 6) = 371
        mHaiNam_D(28, 6) = 386 : mHaiNam_D(29, 6) = 401
        mHaiNam_D(30, 6) = 416 : mHaiNam_D(31, 6) = 431
        mHaiNam_D(32, 6) = 446 : mHaiNam_D(33, 6) = 461
        mHaiNam_D(34, 6) = 476 : mHaiNam_D(35, 6) = 309
        mHaiNam_D(36, 6) = 324 : mHaiNam_D(37, 6) = 493
        mHaiNam_D(38, 6) = 508 : mHaiNam_D(39, 6) = 523
        mHaiNam_D(40, 6) = 538 : mHaiNam_D(41, 6) = 553
        mHaiNam_D(42, 6) = 568 : mHaiNam_D(43, 6) = 583
        mHaiNam_D(44, 6) = 598
        '
        mHaiNam_D(0, 7) = 8 : mHaiNam_D(1, 7) = 23
        mHaiNam_D(2, 7) = 38 : mHaiNam_D(3, 7) = 53
        mHaiNam_D(4, 7) = 68 : mHaiNam_D(5, 7) = 83
        mHaiNam_D(6, 7) = 98 : mHaiNam_D(7, 7) = 113
        mHaiNam_D(8, 7) = 128 : mHaiNam_D(9, 7) = 143
        mHaiNam_D(10, 7) = 158 : mHaiNam_D(11, 7) = 173
        mHaiNam_D(12, 7) = 188 : mHaiNam_D(13, 7) = 203
        mHaiNam_D(14, 7) = 218 : mHaiNam_D(15, 7) = 233
        mHaiNam_D(16, 7) = 248 : mHaiNam_D(17, 7) = 263
        mHaiNam_D(18, 7) = 278 : mHaiNam_D(19, 7) = 293
        ' Set 8's row 20 holds 103, which is also row 6 of set 13.
        mHaiNam_D(20, 7) = 103 : mHaiNam_D(21, 7) = 147
        mHaiNam_D(22, 7) = 162 : mHaiNam_D(23, 7) = 312
        mHaiNam_D(24, 7) = 327 : mHaiNam_D(25, 7) = 342
        mHaiNam_D(26, 7) = 357 : mHaiNam_D(27, 7) = 372
        mHaiNam_D(28, 7) = 387 : mHaiNam_D(29, 7) = 402
        mHaiNam_D(30, 7) = 417 : mHaiNam_D(31, 7) = 432
        mHaiNam_D(32, 7) = 447 : mHaiNam_D(33, 7) = 462
        mHaiNam_D(34, 7) = 477 : mHaiNam_D(35, 7) = 310
        mHaiNam_D(36, 7) = 325 : mHaiNam_D(37, 7) = 494
        mHaiNam_D(38, 7) = 509 : mHaiNam_D(39, 7) = 524
        mHaiNam_D(40, 7) = 539 : mHaiNam_D(41, 7) = 554
        mHaiNam_D(42, 7) = 569 : mHaiNam_D(43, 7) = 584
        mHaiNam_D(44, 7) = 599
        '
        mHaiNam_D(0, 8) = 9 : mHaiNam_D(1, 8) = 24
        mHaiNam_D(2, 8) = 39 : mHaiNam_D(3, 8) = 54
        mHaiNam_D(4, 8) = 69 : mHaiNam_D(5, 8) = 84
        mHaiNam_D(6, 8) = 99 : mHaiNam_D(7, 8) = 114
        mHaiNam_D(8, 8) = 129 : mHaiNam_D(9, 8) = 144
        mHaiNam_D(10, 8) = 159 : mHaiNam_D(11, 8) = 174
        mHaiNam_D(12, 8) = 189 : mHaiNam_D(13, 8) = 204
        mHaiNam_D(14, 8) = 219 : mHaiNam_D(15, 8) = 234
        mHaiNam_D(16, 8) = 249 : mHaiNam_D(17, 8) = 264
        mHaiNam_D(18, 8) = 279 : mHaiNam_D(19, 8) = 294
        mHaiNam_D(20, 8) = 104 : mHaiNam_D(21, 8) = 148
        mHaiNam_D(22, 8) = 163 : mHaiNam_D(23, 8) = 313
        mHaiNam_D(24, 8) = 328 : mHaiNam_D(25, 8) = 343
        mHaiNam_D(26, 8) = 358 : mHaiNam_D(27, 8) = 373
        mHaiNam_D(28, 8) = 388 : mHaiNam_D(29, 8) = 403
        mHaiNam_D(30, 8) = 418 : mHaiNam_D(31, 8) = 433
        mHaiNam_D(32, 8) = 448 : mHaiNam_D(33, 8) = 463
        mHaiNam_D(34, 8) = 478 : mHaiNam_D(35, 8) = 311
        mHaiNam_D(36, 8) = 326 : mHaiNam_D(37, 8) = 495
        mHaiNam_D(38, 8) = 510 : mHaiNam_D(39, 8) = 525
        mHaiNam_D(40, 8) = 540 : mHaiNam_D(41, 8) = 555
        mHaiNam_D(42, 8) = 570 : mHaiNam_D(43, 8) = 585
        mHaiNam_D(44, 8) = 600
        '
        mHaiNam_D(0, 9) = 10 : mHaiNam_D(1, 9) = 25
        mHaiNam_D(2, 9) = 40 : mHaiNam_D(3, 9) = 55
        mHaiNam_D(4, 9) = 70 : mHaiNam_D(5, 9) = 85
        mHaiNam_D(6, 9) = 100 : mHaiNam_D(7, 9) = 115
        mHaiNam_D(8, 9) = 130 : mHaiNam_D(9, 9) = 145
        mHaiNam_D(10, 9) = 160 : mHaiNam_D(11, 9) = 175
        mHaiNam_D(12, 9) = 190 : mHaiNam_D(13, 9) = 205
        mHaiNam_D(14, 9) = 220 : mHaiNam_D(15, 9) = 235
        mHaiNam_D(16, 9) = 250 : mHaiNam_D(17, 9) = 265
        mHaiNam_D(18, 9) = 280 : mHaiNam_D(19, 9) = 295
        mHaiNam_D(20, 9) = 105 : mHaiNam_D(21, 9) = 149
        mHaiNam_D(22, 9) = 164 : mHaiNam_D(23, 9) = 314
        mHaiNam_D(24, 9) = 329 : mHaiNam_D(25, 9) = 344
        mHaiNam_D(26, 9) = 359 : mHaiNam_D(27, 9) = 374
        mHaiNam_D(28, 9) = 389 : mHaiNam_D(29, 9) = 404
        mHaiNam_D(30, 9) = 419 : mHaiNam_D(31, 9) = 434
        mHaiNam_D(32, 9) = 449 : mHaiNam_D(33, 9) = 464
        mHaiNam_D(34, 9) = 479 : mHaiNam_D(35, 9) = 312
        mHaiNam_D(36, 9) = 327 : mHaiNam_D(37, 9) = 496
        mHaiNam_D(38, 9) = 511 : mHaiNam_D(39, 9) = 526
        mHaiNam_D(40, 9) = 541 : mHaiNam_D(41, 9) = 556
        mHaiNam_D(42, 9) = 571 : mHaiNam_D(43, 9) = 586
        ' Set 10 is the first set whose row 44 leaves the 592 run. It holds 487, the same number
        ' as row 37 of set 1.
        mHaiNam_D(44, 9) = 487
        '
        mHaiNam_D(0, 10) = 11 : mHaiNam_D(1, 10) = 26
        mHaiNam_D(2, 10) = 41 : mHaiNam_D(3, 10) = 56
        mHaiNam_D(4, 10) = 71 : mHaiNam_D(5, 10) = 86
        mHaiNam_D(6, 10) = 101 : mHaiNam_D(7, 10) = 116
        mHaiNam_D(8, 10) = 131 : mHaiNam_D(9, 10) = 146
        mHaiNam_D(10, 10) = 161 : mHaiNam_D(11, 10) = 176
        mHaiNam_D(12, 10) = 191 : mHaiNam_D(13, 10) = 206
        mHaiNam_D(14, 10) = 221 : mHaiNam_D(15, 10) = 236
        mHaiNam_D(16, 10) = 251 : mHaiNam_D(17, 10) = 266
        mHaiNam_D(18, 10) = 281 : mHaiNam_D(19, 10) = 296
        mHaiNam_D(20, 10) = 106 : mHaiNam_D(21, 10) = 150
        mHaiNam_D(22, 10) = 165 : mHaiNam_D(23, 10) = 315
        mHaiNam_D(24, 10) = 330 : mHaiNam_D(25, 10) = 345
        mHaiNam_D(26, 10) = 360 : mHaiNam_D(27, 10) = 375
        mHaiNam_D(28, 10) = 390 : mHaiNam_D(29, 10) = 405
        mHaiNam_D(30, 10) = 420 : mHaiNam_D(31, 10) = 435
        mHaiNam_D(32, 10) = 450 : mHaiNam_D(33, 10) = 465
        mHaiNam_D(34, 10) = 480 : mHaiNam_D(35, 10) = 313
        mHaiNam_D(36, 10) = 328 : mHaiNam_D(37, 10) = 497
        mHaiNam_D(38, 10) = 512 : mHaiNam_D(39, 10) = 527
        mHaiNam_D(40, 10) = 542 : mHaiNam_D(41, 10) = 557
        mHaiNam_D(42, 10) = 572 : mHaiNam_D(43, 10) = 587
        mHaiNam_D(44, 10) = 488
        '
        mHaiNam_D(0, 11) = 12 : mHaiNam_D(1, 11) = 27
        mHaiNam_D(2, 11) = 42 : mHaiNam_D(3, 11) = 57
        mHaiNam_D(4, 11) = 72 : mHaiNam_D(5, 11) = 87
        mHaiNam_D(6, 11) = 102 : mHaiNam_D(7, 11) = 117
        mHaiNam_D(8, 11) = 132 : mHaiNam_D(9, 11) = 147
        mHaiNam_D(10, 11) = 162 : mHaiNam_D(11, 11) = 177
        mHaiNam_D(12, 11) = 192 : mHaiNam_D(13, 11) = 207
        mHaiNam_D(14, 11) = 222 : mHaiNam_D(15, 11) = 237
        mHaiNam_D(16, 11) = 252 : mHaiNam_D(17, 11) = 267
        mHaiNam_D(18, 11) = 282 : mHaiNam_D(19, 11) = 297
        mHaiNam_D(20, 11) = 107 : mHaiNam_D(21, 11) = 151
        mHaiNam_D(22, 11) = 166 : mHaiNam_D(23, 11) = 316
        mHaiNam_D(24, 11) = 331 : mHaiNam_D(25, 11) = 346
        mHaiNam_D(26, 11) = 361 : mHaiNam_D(27, 11) = 376
        mHaiNam_D(28, 11) = 391 : mHaiNam_D(29, 11) = 406
        mHaiNam_D(30, 11) = 421 : mHaiNam_D(31, 11) = 436
        mHaiNam_D(32, 11) = 451 : mHaiNam_D(33, 11) = 466
        mHaiNam_D(34, 11) = 481 : mHaiNam_D(35, 11) = 314
        mHaiNam_D(36, 11) = 329 : mHaiNam_D(37, 11) = 498
        mHaiNam_D(38, 11) = 513 : mHaiNam_D(39, 11) = 528
        mHaiNam_D(40, 11) = 543 : mHaiNam_D(41, 11) = 558
        mHaiNam_D(42, 11) = 573 : mHaiNam_D(43, 11) = 588
        mHaiNam_D(44, 11) = 489
        '
        mHaiNam_D(0, 12) = 13 : mHaiNam_D(1, 12) = 28
        mHaiNam_D(2, 12) = 43 : mHaiNam_D(3, 12) = 58
        mHaiNam_D(4, 12) = 73 : mHaiNam_D(5, 12) = 88
        mHaiNam_D(6, 12) = 103 : mHaiNam_D(7, 12) = 118
        mHaiNam_D(8, 12) = 133 : mHaiNam_D(9, 12) = 148
        mHaiNam_D(10, 12) = 163 : mHaiNam_D(11, 12) = 178
        mHaiNam_D(12, 12) = 193 : mHaiNam_D(13, 12) = 208
        mHaiNam_D(14, 12) = 223 : mHaiNam_D(15, 12) = 238
        mHaiNam_D(16, 12) = 253 : mHaiNam_D(17, 12) = 268
        mHaiNam_D(18, 12) = 283 : mHaiNam_D(19, 12) = 298
        mHaiNam_D(20, 12) = 108 : mHaiNam_D(21, 12) = 152
        ' Set 13 is the first set whose row 22 holds 111 instead of 167. 111 is also row 7 of set
        ' 6.
        mHaiNam_D(22, 12) = 111 : mHaiNam_D(23, 12) = 317
        mHaiNam_D(24, 12) = 332 : mHaiNam_D(25, 12) = 347
        mHaiNam_D(26, 12) = 362 : mHaiNam_D(27, 12) = 377
        mHaiNam_D(28, 12) = 392 : mHaiNam_D(29, 12) = 407
        mHaiNam_D(30, 12) = 422 : mHaiNam_D(31, 12) = 437
        mHaiNam_D(32, 12) = 452 : mHaiNam_D(33, 12) = 467
        mHaiNam_D(34, 12) = 482 : mHaiNam_D(35, 12) = 315
        mHaiNam_D(36, 12) = 330 : mHaiNam_D(37, 12) = 499
        mHaiNam_D(38, 12) = 514 : mHaiNam_D(39, 12) = 529
        mHaiNam_D(40, 12) = 544 : mHaiNam_D(41, 12) = 559
        mHaiNam_D(42, 12) = 574 : mHaiNam_D(43, 12) = 589
        mHaiNam_D(44, 12) = 490
        '
        mHaiNam_D(0, 13) = 14 : mHaiNam_D(1, 13) = 29
        mHaiNam_D(2, 13) = 44 : mHaiNam_D(3, 13) = 59
        mHaiNam_D(4, 13) = 74 : mHaiNam_D(5, 13) = 89
        mHaiNam_D(6, 13) = 104 : mHaiNam_D(7, 13) = 119
        mHaiNam_D(8, 13) = 134 : mHaiNam_D(9, 13) = 149
        mHaiNam_D(10, 13) = 164 : mHaiNam_D(11, 13) = 179
        mHaiNam_D(12, 13) = 194 : mHaiNam_D(13, 13) = 209
        mHaiNam_D(14, 13) = 224 : mHaiNam_D(15, 13) = 239
        mHaiNam_D(16, 13) = 254 : mHaiNam_D(17, 13) = 269
        mHaiNam_D(18, 13) = 284 : mHaiNam_D(19, 13) = 299
        mHaiNam_D(20, 13) = 109 : mHaiNam_D(21, 13) = 153
        mHaiNam_D(22, 13) = 112 : mHaiNam_D(23, 13) = 318
        mHaiNam_D(24, 13) = 333 : mHaiNam_D(25, 13) = 348
        mHaiNam_D(26, 13) = 363 : mHaiNam_D(27, 13) = 378
        mHaiNam_D(28, 13) = 393 : mHaiNam_D(29, 13) = 408
        mHaiNam_D(30, 13) = 423 : mHaiNam_D(31, 13) = 438
        mHaiNam_D(32, 13) = 453 : mHaiNam_D(33, 13) = 468
        mHaiNam_D(34, 13) = 483 : mHaiNam_D(35, 13) = 316
        mHaiNam_D(36, 13) = 331 : mHaiNam_D(37, 13) = 500
        mHaiNam_D(38, 13) = 515 : mHaiNam_D(39, 13) = 530
        mHaiNam_D(40, 13) = 545 : mHaiNam_D(41, 13) = 560
        mHaiNam_D(42, 13) = 575 : mHaiNam_D(43, 13) = 590
        mHaiNam_D(44, 13) = 491
        '
        mHaiNam_D(0, 14) = 15 : mHaiNam_D(1, 14) = 30
        mHaiNam_D(2, 14) = 45 : mHaiNam_D(3, 14) = 60
        mHaiNam_D(4, 14) = 75 : mHaiNam_D(5, 14) = 90
        mHaiNam_D(6, 14) = 105 : mHaiNam_D(7, 14) = 120
        mHaiNam_D(8, 14) = 135 : mHaiNam_D(9, 14) = 150
        mHaiNam_D(10, 14) = 165 : mHaiNam_D(11, 14) = 180
        mHaiNam_D(12, 14) = 195 : mHaiNam_D(13, 14) = 210
        mHaiNam_D(14, 14) = 225 : mHaiNam_D(15, 14) = 240
        mHaiNam_D(16, 14) = 255 : mHaiNam_D(17, 14) = 270
        mHaiNam_D(18, 14) = 285 : mHaiNam_D(19, 14) = 300
        ' Set 15: row 20 holds 110 and row 22 holds 113, while rows 6 and 7 of the same set hold
        ' 105 and 120, so none of them repeats inside the set.
        mHaiNam_D(20, 14) = 110 : mHaiNam_D(21, 14) = 154
        mHaiNam_D(22, 14) = 113 : mHaiNam_D(23, 14) = 319
        mHaiNam_D(24, 14) = 334 : mHaiNam_D(25, 14) = 349
        mHaiNam_D(26, 14) = 364 : mHaiNam_D(27, 14) = 379
        mHaiNam_D(28, 14) = 394 : mHaiNam_D(29, 14) = 409
        mHaiNam_D(30, 14) = 424 : mHaiNam_D(31, 14) = 439
        mHaiNam_D(32, 14) = 454 : mHaiNam_D(33, 14) = 469
        mHaiNam_D(34, 14) = 484 : mHaiNam_D(35, 14) = 317
        mHaiNam_D(36, 14) = 332 : mHaiNam_D(37, 14) = 501
        mHaiNam_D(38, 14) = 516 : mHaiNam_D(39, 14) = 531
        mHaiNam_D(40, 14) = 546 : mHaiNam_D(41, 14) = 561
        mHaiNam_D(42, 14) = 576 : mHaiNam_D(43, 14) = 591
        ' Row 44 ends at 492, which is 477 + 15. After this write, all 675 cells (45 rows × 15
        ' sets) are set.
        mHaiNam_D(44, 14) = 492
    End Sub
End Module
