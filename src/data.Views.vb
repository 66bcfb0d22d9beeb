' Computes derived columns for each row of the tb table in K225DataSet and draws them into
' TbDataGridView, where grid row i and cell c are taken to be table row i and column c. Column 1
' holds five drawn numbers and column 26 holds ten selected numbers, each as two-character fields
' three characters apart. s_yn_come24 writes hits and a grade into columns 27 and 28, s_yn_worry
' counts "×" marks into column 29, s_zoushi draws tail-digit images and s_yilou draws miss-count
' images for numbers 1 to 22. The five view buttons go through s_btn_releas, which recomputes the
' chosen view and disables its button, so the disabled button marks the active view that
' s_btn_station replays after S_allyn. s_yn_worry reads column 28, so it must run after
' s_yn_come24.
Partial Public Class data
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 计算whold24
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub s_yn_come24()
        ' Each row falls into exactly one of four cases, decided by whether column 1 (drawn) and
        ' column 26 (selection) are empty. Hits are counted only when both are present.
        For i = 0 To K225DataSet.tb.Rows.Count - 1
            If K225DataSet.tb.Rows(i).Item(1).ToString = "" And K225DataSet.tb.Rows(i).Item(26).ToString = "" Then ' 26是开号号码列
                K225DataSet.tb.Rows(i).Item(28) = ""
            End If
            If K225DataSet.tb.Rows(i).Item(1).ToString = "" And K225DataSet.tb.Rows(i).Item(26).ToString <> "" Then
                ' A selection with no draw yet gets "?" in column 28. Column 27 is not touched
                ' here or in the other no-count cases, so it keeps any earlier value.
                K225DataSet.tb.Rows(i).Item(28) = "?"
            End If
            If K225DataSet.tb.Rows(i).Item(1).ToString <> "" And K225DataSet.tb.Rows(i).Item(26).ToString = "" Then
                K225DataSet.tb.Rows(i).Item(28) = ""
            End If
            If K225DataSet.tb.Rows(i).Item(1).ToString <> "" And K225DataSet.tb.Rows(i).Item(26).ToString <> "" Then
                Dim com24(9) As String
                ' Mid is 1-based, so fields start at 1, 4, 7 … 28 and skip one separator
                ' character. A start past the end of a shorter string gives an empty slot.
                com24(0) = Mid(K225DataSet.tb.Rows(i).Item(26).ToString, 1, 2)
                com24(1) = Mid(K225DataSet.tb.Rows(i).Item(26).ToString, 4, 2)
                com24(2) = Mid(K225DataSet.tb.Rows(i).Item(26).ToString, 7, 2)
                com24(3) = Mid(K225DataSet.tb.Rows(i).Item(26).ToString, 10, 2)
                com24(4) = Mid(K225DataSet.tb.Rows(i).Item(26).ToString, 13, 2)
                com24(5) = Mid(K225DataSet.tb.Rows(i).Item(26).ToString, 16, 2)
                com24(6) = Mid(K225DataSet.tb.Rows(i).Item(26).ToString, 19, 2)
                com24(7) = Mid(K225DataSet.tb.Rows(i).Item(26).ToString, 22, 2)
                com24(8) = Mid(K225DataSet.tb.Rows(i).Item(26).ToString, 25, 2)
                com24(9) = Mid(K225DataSet.tb.Rows(i).Item(26).ToString, 28, 2)
                Dim drawn(4) As String
                ' Matching below is a plain string compare, so the drawn fields must use the same
                ' two-character padding as the selection ("05" does not equal "5 ").
                drawn(0) = Mid(K225DataSet.tb.Rows(i).Item(1).ToString, 1, 2)
                drawn(1) = Mid(K225DataSet.tb.Rows(i).Item(1).ToString, 4, 2)
                drawn(2) = Mid(K225DataSet.tb.Rows(i).Item(1).ToString, 7, 2)
                drawn(3) = Mid(K225DataSet.tb.Rows(i).Item(1).ToString, 10, 2)
                drawn(4) = Mid(K225DataSet.tb.Rows(i).Item(1).ToString, 13, 2)
                Dim hits, j, k1 As Integer
                hits = 0
                j = 0
                ' The nested loops compare all ten selection slots with all five drawn slots and
                ' count every equal pair. For example, drawn "01 05 09 14 20" with 05 and 14 among
                ' the selection gives hits = 2.
                Do
                    k1 = 0
                    Do
                        If drawn(k1) = com24(j) Then
                            hits += 1
                        End If
                        k1 += 1
                    Loop Until k1 > 4
                    j += 1
                Loop Until j > 9
                ' The raw hit count is stored in column 27, and the grade derived from it goes to
                ' column 28.
                K225DataSet.tb.Rows(i).Item(27) = hits
                If hits < 2 Then
                    ' Cell colour is set by row index, so this relies on grid row i showing table
                    ' row i. Two or more hits turn the count red.
                    TbDataGridView.Rows(i).Cells(27).Style.ForeColor = Color.Black
                Else : TbDataGridView.Rows(i).Cells(27).Style.ForeColor = Color.Red
                End If
                ' Grades are 0–1 hits "×", 2–3 hits "√", and 4 or more "★". With the example
                ' above, 2 hits gives "√".
                If hits > 1 And hits < 4 Then
                    K225DataSet.tb.Rows(i).Item(28) = "√"
                ElseIf hits > 3 Then
                    K225DataSet.tb.Rows(i).Item(28) = "★"
                Else : K225DataSet.tb.Rows(i).Item(28) = "×"
                End If
            End If

        Next
    End Sub
    ''' <summary>
    ''' 计算worry，
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub s_yn_worry()
        ' Computes column 29 for every row from twelve mark columns, regardless of whether the row
        ' has a draw.
        For i = 0 To K225DataSet.tb.Rows.Count - 1
            ' The mark columns are 3, 5, 7, 9, 11, 13, 16, 19, 21, 23, 25 and 28. The last one is
            ' the grade written by s_yn_come24, so that method must run first.
            Dim marks(11) As String
            marks(0) = K225DataSet.tb.Rows(i).Item(3).ToString
            marks(1) = K225DataSet.tb.Rows(i).Item(5).ToString
            marks(2) = K225DataSet.tb.Rows(i).Item(7).ToString
            marks(3) = K225DataSet.tb.Rows(i).Item(9).ToString
            marks(4) = K225DataSet.tb.Rows(i).Item(11).ToString
            marks(5) = K225DataSet.tb.Rows(i).Item(13).ToString
            marks(6) = K225DataSet.tb.Rows(i).Item(16).ToString
            marks(7) = K225DataSet.tb.Rows(i).Item(19).ToString
            marks(8) = K225DataSet.tb.Rows(i).Item(21).ToString
            marks(9) = K225DataSet.tb.Rows(i).Item(23).ToString
            marks(10) = K225DataSet.tb.Rows(i).Item(25).ToString
            marks(11) = K225DataSet.tb.Rows(i).Item(28).ToString

            Dim blanks, wrongs, j As Integer
            blanks = 0
            wrongs = 0
            ' A mark can be blank, "×", or anything else. Only the first two kinds are counted.
            For j = 0 To 11
                If marks(j) = "" Then
                    blanks += 1
                End If
                If marks(j) = "×" Then
                    wrongs += 1
                End If
            Next

            ' A single blank mark leaves column 29 empty, so a count appears only once all twelve
            ' marks are filled.
            If blanks > 0 Then K225DataSet.tb.Rows(i).Item(29) = ""
            If blanks = 0 Then
                ' With every mark filled, a row without a draw shows "?", and otherwise the number
                ' of "×" marks as text. For example, three "×" among the twelve gives "3".
                If K225DataSet.tb.Rows(i).Item(1).ToString = "" Then
                    K225DataSet.tb.Rows(i).Item(29) = "?"
                Else
                    K225DataSet.tb.Rows(i).Item(29) = wrongs.ToString
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' 更新镜面数据，为show函数叫用
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub S_allyn()
        ' Recomputes every mark in the order shown. s_yn_come24 comes before s_yn_worry because
        ' the latter reads column 28. S_update_mdb runs after all values are set, and
        ' s_btn_station comes last so the active view is redrawn from the fresh data.
        s_yn_kfirst()
        s_yn_kmiddle()
        s_yn_kend()
        s_yn_khewei()

        s_yn_ksouweihe()
        s_yn_k24cha()
        s_yn_knum()
        s_yn_cwei()

        s_yn_kzuhe1()
        s_yn_kzuhe2()
        s_yn_kzuhe3()
        s_yn_come24()
        s_yn_worry()
        S_update_mdb()
        s_btn_station()

    End Sub
    ''' <summary>
    ''' 显示走势 
    ''' </summary>
    ''' <param name="s"></param>
    ''' <remarks></remarks>
    Public Sub s_zoushi(ByVal s As Integer)
        '显示的个数要大于开号的个数
        Dim ga(15) As Image
        ' Image slots: 0–9 hold digit images, 10–11 are picked by the dx flag, 12–13 by the zh
        ' flag, and 14–15 by the parity flag. The mod-3 remainder reuses digit images 0–2.
        ga(0) = My.Resources.Resources.dis0
        ga(1) = My.Resources.Resources.dis1
        ga(2) = My.Resources.Resources.dis2
        ga(3) = My.Resources.Resources.dis3
        ga(4) = My.Resources.Resources.dis4
        ga(5) = My.Resources.Resources.dis5
        ga(6) = My.Resources.Resources.dis6
        ga(7) = My.Resources.Resources.dis7
        ga(8) = My.Resources.Resources.dis8
        ga(9) = My.Resources.Resources.dis9
        ga(10) = My.Resources.Resources.small
        ga(11) = My.Resources.Resources.big
        ga(12) = My.Resources.Resources.he
        ga(13) = My.Resources.Resources.zi
        ga(14) = My.Resources.Resources.rou
        ga(15) = My.Resources.Resources.ji

        For h = 0 To K225DataSet.tb.Rows.Count - 1 '行数
            Dim n1, n2, n3, n4, n5, hewei, swh, hewei_jr, swh_jr, hewei_zh, swh_zh, hewei_dx, swh_dx, hewei_012, swh_012 As Integer

            ' Val of an empty or non-numeric field gives 0. Rows with an empty column 1 are
            ' skipped before anything is drawn.
            n1 = Val(Mid(K225DataSet.tb.Rows(h).Item(1).ToString, 1, 2))
            n2 = Val(Mid(K225DataSet.tb.Rows(h).Item(1).ToString, 4, 2))
            n3 = Val(Mid(K225DataSet.tb.Rows(h).Item(1).ToString, 7, 2))
            n4 = Val(Mid(K225DataSet.tb.Rows(h).Item(1).ToString, 10, 2))
            n5 = Val(Mid(K225DataSet.tb.Rows(h).Item(1).ToString, 13, 2))
            ' Sum minus Int(sum/10)*10 is the last digit of the sum. For example, 03+11+15+20+22 =
            ' 71 gives hewei = 1.
            hewei = n1 + n2 + n3 + n4 + n5 - Int((n1 + n2 + n3 + n4 + n5) / 10) * 10
            ' Last digit of the first plus the fifth number. For example, 03+22 = 25 gives swh =
            ' 5.
            swh = n1 + n5 - Int((n1 + n5) / 10) * 10
            hewei_012 = hewei Mod 3
            swh_012 = swh Mod 3
            ' Parity is 0 for even and 1 for odd, and it selects ga(14) or ga(15).
            hewei_jr = hewei Mod 2
            swh_jr = swh Mod 2
            ' Digits 5 to 9 give 1 and 0 to 4 give 0; the image is then ga(10 + hewei_dx).
            If hewei > 4 Then
                hewei_dx = 1
            Else : hewei_dx = 0
            End If
            If swh > 4 Then
                swh_dx = 1
            Else : swh_dx = 0
            End If

            ' Digits 1, 2, 3, 5 and 7 give 1 and every other digit gives 0; the image is then
            ' ga(12 + hewei_zh).
            If hewei = 1 Or hewei = 2 Or hewei = 3 Or hewei = 5 Or hewei = 7 Then
                hewei_zh = 1
            Else : hewei_zh = 0
            End If
            If swh = 1 Or swh = 2 Or swh = 3 Or swh = 5 Or swh = 7 Then
                swh_zh = 1
            Else : swh_zh = 0
            End If
            '下行是已开号的显示
            If s = 1 Then
                If K225DataSet.tb.Rows(h).Item(1).ToString <> "" Then
                    ' Each group of columns has one cell per possible value. Only the cell equal
                    ' to the value gets an image, and the others are cleared, so a rerun leaves no
                    ' stale marks. Columns 39 to 48 hold digits 0 to 9, 30-31 hewei_jr, 32-33
                    ' hewei_zh, 34-35 hewei_dx and 36-38 hewei_012.
                    For i = 39 To 48
                        If i - 39 = hewei Then
                            TbDataGridView.Rows(h).Cells(i).Value = ga(hewei)
                        Else
                            TbDataGridView.Rows(h).Cells(i).Value = Nothing
                        End If
                    Next
                    For i = 30 To 31
                        If i - 30 = hewei_jr Then
                            TbDataGridView.Rows(h).Cells(i).Value = ga(hewei_jr + 14)
                        Else
                            TbDataGridView.Rows(h).Cells(i).Value = Nothing
                        End If
                    Next
                    For i = 32 To 33
                        If i - 32 = hewei_zh Then
                            TbDataGridView.Rows(h).Cells(i).Value = ga(hewei_zh + 12)
                        Else
                            TbDataGridView.Rows(h).Cells(i).Value = Nothing
                        End If
                    Next
                    For i = 34 To 35
                        If i - 34 = hewei_dx Then
                            TbDataGridView.Rows(h).Cells(i).Value = ga(hewei_dx + 10)
                        Else
                            TbDataGridView.Rows(h).Cells(i).Value = Nothing
                        End If
                    Next
                    For i = 36 To 38
                        If i - 36 = hewei_012 Then
                            ' Continuing the example where hewei = 1: cell 40 gets ga(1), cell 31
                            ' ga(15), cell 33 ga(13), cell 34 ga(10) and cell 37 ga(1).
                            TbDataGridView.Rows(h).Cells(i).Value = ga(hewei_012)
                        Else
                            TbDataGridView.Rows(h).Cells(i).Value = Nothing
                        End If
                    Next
                End If
            ElseIf s = 2 Then
                If K225DataSet.tb.Rows(h).Item(1).ToString <> "" Then
                    ' Same layout for swh: 71 to 80 the digit, 81-82 swh_jr, 83-84 swh_zh, 85-86
                    ' swh_dx, 87-89 swh_012.
                    For i = 71 To 80
                        If i - 71 = swh Then
                            TbDataGridView.Rows(h).Cells(i).Value = ga(swh)
                        Else
                            TbDataGridView.Rows(h).Cells(i).Value = Nothing
                        End If
                    Next
                    For i = 81 To 82
                        If i - 81 = swh_jr Then
                            TbDataGridView.Rows(h).Cells(i).Value = ga(swh_jr + 14)
                        Else
                            TbDataGridView.Rows(h).Cells(i).Value = Nothing
                        End If
                    Next
                    For i = 83 To 84
                        If i - 83 = swh_zh Then
                            TbDataGridView.Rows(h).Cells(i).Value = ga(swh_zh + 12)
                        Else
                            TbDataGridView.Rows(h).Cells(i).Value = Nothing
                        End If
                    Next
                    For i = 85 To 86
                        If i - 85 = swh_dx Then
                            TbDataGridView.Rows(h).Cells(i).Value = ga(swh_dx + 10)
                        Else
                            TbDataGridView.Rows(h).Cells(i).Value = Nothing
                        End If
                    Next
                    For i = 87 To 89
                        If i - 87 = swh_012 Then
                            ' Continuing the example where swh = 5: cell 76 gets ga(5), cell 82
                            ' ga(15), cell 84 ga(13), cell 86 ga(11) and cell 89 ga(2).
                            TbDataGridView.Rows(h).Cells(i).Value = ga(swh_012)
                        Else
                            TbDataGridView.Rows(h).Cells(i).Value = Nothing
                        End If
                    Next
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' 过号统计
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub s_yilou()
        Dim h, i, k1 As Integer
        ' ga(n) is the image for a miss count of n from 1 to 100. Slot 0 is never filled, and any
        ' count above 100 shows ga(101).
        Dim ga(101) As Image
        ga(1) = My.Resources.Resources.k1
        ga(2) = My.Resources.Resources.k2
        ga(3) = My.Resources.Resources.k3
        ga(4) = My.Resources.Resources.k4
        ga(5) = My.Resources.Resources.k5
        ga(6) = My.Resources.Resources.k6
        ga(7) = My.Resources.Resources.k7
        ga(8) = My.Resources.Resources.k8
        ga(9) = My.Resources.Resources.k9
        ga(10) = My.Resources.Resources.k10
        ga(11) = My.Resources.Resources.k11
        ga(12) = My.Resources.Resources.k12
        ga(13) = My.Resources.Resources.k13
        ga(14) = My.Resources.Resources.k14
        ga(15) = My.Resources.Resources.k15
        ga(16) = My.Resources.Resources.k16
        ga(17) = My.Resources.Resources.k17
        ga(18) = My.Resources.Resources.k18
        ga(19) = My.Resources.Resources.k19
        ga(20) = My.Resources.Resources.k20
        ga(21) = My.Resources.Resources.k21
        ga(22) = My.Resources.Resources.k22
        ga(23) = My.Resources.Resources.k23
        ga(24) = My.Resources.Resources.k24
        ga(25) = My.Resources.Resources.k25
        ga(26) = My.Resources.Resources.k26
        ga(27) = My.Resources.Resources.k27
        ga(28) = My.Resources.Resources.k28
        ga(29) = My.Resources.Resources.k29
        ga(30) = My.Resources.Resources.k30
        ga(31) = My.Resources.Resources.k31
        ga(32) = My.Resources.Resources.k32
        ga(33) = My.Resources.Resources.k33
        ga(34) = My.Resources.Resources.k34
        ga(35) = My.Resources.Resources.k35
        ga(36) = My.Resources.Resources.k36
        ga(37) = My.Resources.Resources.k37
        ga(38) = My.Resources.Resources.k38
        ga(39) = My.Resources.Resources.k39
        ga(40) = My.Resources.Resources.k40
        ga(41) = My.Resources.Resources.k41
        ga(42) = My.Resources.Resources.k42
        ga(43) = My.Resources.Resources.k43
        ga(44) = My.Resources.Resources.k44
        ga(45) = My.Resources.Resources.k45
        ga(46) = My.Resources.Resources.k46
        ga(47) = My.Resources.Resources.k47
        ga(48) = My.Resources.Resources.k48
        ga(49) = My.Resources.Resources.k49
        ga(50) = My.Resources.Resources.k50
        ga(51) = My.Resources.Resources.k51
        ga(52) = My.Resources.Resources.k52
        ga(53) = My.Resources.Resources.k53
        ga(54) = My.Resources.Resources.k54
        ga(55) = My.Resources.Resources.k55
        ga(56) = My.Resources.Resources.k56
        ga(57) = My.Resources.Resources.k57
        ga(58) = My.Resources.Resources.k58
        ga(59) = My.Resources.Resources.k59
        ga(60) = My.Resources.Resources.k60
        ga(61) = My.Resources.Resources.k61
        ga(62) = My.Resources.Resources.k62
        ga(63) = My.Resources.Resources.k63
        ga(64) = My.Resources.Resources.k64
        ga(65) = My.Resources.Resources.k65
        ga(66) = My.Resources.Resources.k66
        ga(67) = My.Resources.Resources.k67
        ga(68) = My.Resources.Resources.k68
        ga(69) = My.Resources.Resources.k69
        ga(70) = My.Resources.Resources.k70
        ga(71) = My.Resources.Resources.k71
        ga(72) = My.Resources.Resources.k72
        ga(73) = My.Resources.Resources.k73
        ga(74) = My.Resources.Resources.k74
        ga(75) = My.Resources.Resources.k75
        ga(76) = My.Resources.Resources.k76
        ga(77) = My.Resources.Resources.k77
        ga(78) = My.Resources.Resources.k78
        ga(79) = My.Resources.Resources.k79
        ga(80) = My.Resources.Resources.k80
        ga(81) = My.Resources.Resources.k81
        ga(82) = My.Resources.Resources.k82
        ga(83) = My.Resources.Resources.k83
        ga(84) = My.Resources.Resources.k84
        ga(85) = My.Resources.Resources.k85
        ga(86) = My.Resources.Resources.k86
        ga(87) = My.Resources.Resources.k87
        ga(88) = My.Resources.Resources.k88
        ga(89) = My.Resources.Resources.k89
        ga(90) = My.Resources.Resources.K90
        ga(91) = My.Resources.Resources.k91
        ga(92) = My.Resources.Resources.k92
        ga(93) = My.Resources.Resources.k93
        ga(94) = My.Resources.Resources.k94
        ga(95) = My.Resources.Resources.k95
        ga(96) = My.Resources.Resources.k96
        ga(97) = My.Resources.Resources.k97
        ga(98) = My.Resources.Resources.k98
        ga(99) = My.Resources.Resources.k99
        ga(100) = My.Resources.Resources.k100
        ga(101) = My.Resources.Resources.K101
        ' mi(n) is the image shown in a row where number n, from 1 to 22, was drawn.
        Dim mi(22) As Image
        mi(1) = My.Resources.Resources.disred01
        mi(2) = My.Resources.Resources.disred02
        mi(3) = My.Resources.Resources.disred03
        mi(4) = My.Resources.Resources.disred04
        mi(5) = My.Resources.Resources.disred05
        mi(6) = My.Resources.Resources.disred06
        mi(7) = My.Resources.Resources.disred07
        mi(8) = My.Resources.Resources.disred08
        mi(9) = My.Resources.Resources.disred09
        mi(10) = My.Resources.Resources.disred10
        mi(11) = My.Resources.Resources.disred11
        mi(12) = My.Resources.Resources.disred12
        mi(13) = My.Resources.Resources.disred13
        mi(14) = My.Resources.Resources.disred14
        mi(15) = My.Resources.Resources.disred15
        mi(16) = My.Resources.Resources.disred16
        mi(17) = My.Resources.Resources.disred17
        mi(18) = My.Resources.Resources.disred18
        mi(19) = My.Resources.Resources.disred19
        mi(20) = My.Resources.Resources.disred20
        mi(21) = My.Resources.Resources.disred21
        mi(22) = My.Resources.Resources.disred22
        ' Starting yi count for each number 1 to 22 before the first row; index 0 is unused.
        ' Example: yi(8) starts at 13, so after two rows without 8 its cell shows ga(15).
        Dim yi(22) As Integer
        yi(1) = 0
        yi(2) = 0
        yi(3) = 1
        yi(4) = 6
        yi(5) = 4
        yi(6) = 0
        yi(7) = 0
        yi(8) = 13
        yi(9) = 1
        yi(10) = 0
        yi(11) = 0
        yi(12) = 2
        yi(13) = 2
        yi(14) = 1
        yi(15) = 14
        yi(16) = 4
        yi(17) = 0
        yi(18) = 3
        yi(19) = 2
        yi(20) = 0
        yi(21) = 0
        yi(22) = 1
        ' The yi counters carry over from row to row, so each count depends on every earlier row
        ' in table order. Rows with an empty column 1 are skipped and leave the counters
        ' unchanged.
        For h = 0 To K225DataSet.tb.Rows.Count - 1 '行数
            If K225DataSet.tb.Rows(h).Item(1).ToString <> "" Then
                Dim drawn(5) As Integer
                ' drawn(0) is unused. A field that Val reads as 0 matches none of the numbers 1 to
                ' 22.
                drawn(1) = Val(Mid(K225DataSet.tb.Rows(h).Item(1).ToString, 1, 2))
                drawn(2) = Val(Mid(K225DataSet.tb.Rows(h).Item(1).ToString, 4, 2))
                drawn(3) = Val(Mid(K225DataSet.tb.Rows(h).Item(1).ToString, 7, 2))
                drawn(4) = Val(Mid(K225DataSet.tb.Rows(h).Item(1).ToString, 10, 2))
                drawn(5) = Val(Mid(K225DataSet.tb.Rows(h).Item(1).ToString, 13, 2))
                ' Number i is drawn in grid cell i + 48, so 1 to 22 map to cells 49 to 70.
                For i = 1 To 22
                    For k1 = 1 To 5
                        ' A hit resets that number's counter to 0 and shows its mi image instead
                        ' of a count.
                        If drawn(k1) = i Then
                            yi(i) = 0
                            TbDataGridView.Rows(h).Cells(i + 48).Value = mi(drawn(k1))
                        End If
                    Next k1
                    ' A miss increments the counter before display. For example, yi(3) starts at
                    ' 1, so a first row without 3 shows ga(2) in cell 51. A following row
                    ' containing 3 resets it to 0 and shows mi(3).
                    If drawn(1) <> i And drawn(2) <> i And drawn(3) <> i And drawn(4) <> i And drawn(5) <> i Then
                        yi(i) += 1
                        If yi(i) > 100 Then
                            TbDataGridView.Rows(h).Cells(i + 48).Value = ga(101)
                        Else
                            TbDataGridView.Rows(h).Cells(i + 48).Value = ga(yi(i))
                        End If
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' 隐藏、显示相应的button
    ''' </summary>
    ''' <param name="s"></param>
    ''' <remarks></remarks>
    Public Sub s_btn_hidden(ByVal s As Integer)
        ' The button slots 1 to 5 use the same numbering as s_btn_releas. Slot 0 is unused.
        Dim buttons(5) As Button
        buttons(1) = Btn_d_changgui
        buttons(2) = Btn_d_kzuhe
        buttons(3) = Btn_d_wei
        buttons(4) = btn_d_swh
        buttons(5) = btn_d_award

        ' Disables only button s and enables the rest. An s outside 1 to 5 leaves every button
        ' enabled.
        For i = 1 To 5
            If i = s Then
                buttons(i).Enabled = False
            Else : buttons(i).Enabled = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' 判定按键开启与否，开启则执行功能s_btn_releas
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub s_btn_station()
        ' Same slot numbering as in s_btn_hidden.
        Dim buttons(5) As Button
        buttons(1) = Btn_d_changgui
        buttons(2) = Btn_d_kzuhe
        buttons(3) = Btn_d_wei
        buttons(4) = btn_d_swh
        buttons(5) = btn_d_award
        ' A disabled button marks the view on screen, so that view is rebuilt. If no button is
        ' disabled, nothing is redrawn.
        For i = 1 To 5
            If buttons(i).Enabled = False Then
                s_btn_releas(i)
            End If
        Next
    End Sub
    ''' <summary>
    ''' 显示取消 s 为button号
    ''' </summary>
    ''' <param name="s">button号</param>
    ''' <remarks></remarks>
    Public Sub s_btn_releas(ByVal s As Integer)
        ' Each branch updates the labels and items, marks its button as active, then recomputes.
        ' Views 1 and 2 split the S_allyn computations between them, and view 2 keeps s_yn_come24
        ' before s_yn_worry. Views 3 and 4 are the two s_zoushi modes and view 5 is s_yilou.
        If s = 1 Then
            s_dis_lb(1)
            s_dis_item(1)
            s_btn_hidden(1)
            s_yn_kfirst()
            s_yn_kmiddle()
            s_yn_kend()
            s_yn_khewei()
            s_yn_ksouweihe()
            s_yn_k24cha()
            s_yn_knum()
            s_yn_cwei()
        ElseIf s = 2 Then
            s_dis_lb(2)
            s_dis_item(2)
            s_btn_hidden(2)
            s_yn_kzuhe1()
            s_yn_kzuhe2()
            s_yn_kzuhe3()
            s_yn_come24()
            s_yn_worry()
        ElseIf s = 3 Then
            s_dis_lb(3)
            s_dis_item(3)
            s_btn_hidden(3)
            s_zoushi(1)

        ElseIf s = 4 Then
            s_dis_lb(4)
            s_dis_item(4)
            s_btn_hidden(4)
            s_zoushi(2)
        ElseIf s = 5 Then
            s_dis_lb(5)
            s_dis_item(5)
            s_btn_hidden(5)
            s_yilou()
        End If
        ' Grid colouring runs after every call, even for an s that matched no branch.
        s_DataGridView_color()
    End Sub
    Private Sub Btn_d_changgui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_d_changgui.Click
        ' Each view button passes its own slot number to s_btn_releas.
        s_btn_releas(1)
    End Sub
    Private Sub Btn_d_kzuhe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_d_kzuhe.Click
        s_btn_releas(2)
    End Sub
    Private Sub Btn_d_wei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_d_wei.Click
        s_btn_releas(3)

    End Sub
    Private Sub btn_d_swh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_d_swh.Click
        s_btn_releas(4)

    End Sub
    Private Sub btn_d_award_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_d_award.Click
        s_btn_releas(5)

    End Sub
    Private Sub Btn_d_cln_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_d_cln.Click
        ' Runs s_d_tbx_condition with 0, then disables this button until something enables it
        ' again.
        s_d_tbx_condition(0)
        Btn_d_cln.Enabled = False
    End Sub
    Private Sub Btn_d_sv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_d_sv.Click
        ' Saving is handled entirely by s_d_input_verification.
        s_d_input_verification()
    End Sub
End Class
