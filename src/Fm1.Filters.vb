' Filters a grid of five-number rows held in Dview. Columns 1 to 5 hold each row's numbers, read
' through Val. Each s_cal_ routine scans every row and adds 1 to column 6 for each rule the row
' breaks. S_dadi_guolu runs those routines in turn and then lists only the rows whose column 6 is
' still 0. The combo boxes hold start/end ranges for the filters, the 22 numbered check boxes pick
' up to four required numbers, and twelve result check boxes may have at most two ticked; the
' other methods validate, preset, clear or limit these controls.
Imports VB = Microsoft.VisualBasic
Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the seven start/end pairs in a fixed order and stops at the first fault, moving focus
    ''' to the box that needs fixing. Each pair must be either both empty or both set, and the end
    ''' must not be below the start. When both boxes are empty, Val gives 0 for each, so the range
    ''' test passes and the pair counts as unset. S_dadi_touzu is called only after every pair
    ''' passes.
    ''' </summary>
    Public Sub s_cbxsel()
        '------------------------------------------------------------------------------------------------------------
        'step：检查操作合法性,并进行投注计算...
        '------------------------------------------------------------------------------------------------------------
        If (Me.Cbx_fa.Text <> Nothing And Me.Cbx_fb.Text = Nothing) Then
            ' For example, start "03" with an empty end lands here, and focus goes to the end box
            ' so that the missing half can be entered.
            S_msg_totalrc("您选择了【首号】的起始值,", "请同时指定【首号】的终止值!")
            Me.Cbx_fb.Select()
            Return
        ElseIf (Me.Cbx_fa.Text = Nothing And Me.Cbx_fb.Text <> Nothing) Then
            S_msg_totalrc("您选择了【首号】的值终止,", "请同时指定【首号】的起始值!")
            Me.Cbx_fa.Select()
            Return
        ElseIf (VB.Val(Me.Cbx_fb.Text) < VB.Val(Me.Cbx_fa.Text)) Then
            S_msg_totalrc("您的【首号】起/止值设置不正确,", "终止值应大于或等于起始值!")
            Me.Cbx_fb.Select()
            Return
        End If

        If (Me.Cbx_ea.Text <> Nothing And Me.Cbx_eb.Text = Nothing) Then
            S_msg_totalrc("您选择了【尾号】的起始值,", "请同时指定【尾号】的终止值!")
            Me.Cbx_eb.Select()
            Return
        ElseIf (Me.Cbx_ea.Text = Nothing And Me.Cbx_eb.Text <> Nothing) Then
            S_msg_totalrc("您选择了【尾号】的终止值,", "请同时指定【尾号】的起始值!")
            Me.Cbx_ea.Select()
            Return
        ElseIf (VB.Val(Me.Cbx_eb.Text) < VB.Val(Me.Cbx_ea.Text)) Then
            S_msg_totalrc("您【尾号】起/止值设置不正确,", "终止值应大于或等于起始值!")
            Me.Cbx_eb.Select()
            Return
        End If

        '单双 (1、奇号个数 2、大号个数)...
        If (Me.Cbx_ja.Text <> Nothing And Me.cbx_jb.Text = Nothing) Then
            S_msg_totalrc("您选择了【奇号个数】的起始值,", "请同时指定【奇号个数】的终止值!")
            Me.cbx_jb.Select()
            Return
        ElseIf (Me.Cbx_ja.Text = Nothing And Me.cbx_jb.Text <> Nothing) Then
            S_msg_totalrc("您选择了【奇号个数】的终止值,", "请同时指定【奇号个数】的起始值!")
            Me.Cbx_ja.Select()
            Return
        ElseIf (VB.Val(Me.cbx_jb.Text) < VB.Val(Me.Cbx_ja.Text)) Then
            S_msg_totalrc("您【奇号个数】的起/止值设置不正确,", "终止值应大于或等于起始值!")
            Me.cbx_jb.Select()
            Return
        End If

        If (Me.cbx_da.Text <> Nothing And Me.Cbx_db.Text = Nothing) Then
            S_msg_totalrc("您选择了【大号个数】的起始值,", "请同时指定【大号个数】的终止值!")
            Me.Cbx_db.Select()
            Return
        ElseIf (Me.cbx_da.Text = Nothing And Me.Cbx_db.Text <> Nothing) Then
            S_msg_totalrc("您选择了【大号个数】的终止值,", "请同时指定【大号个数】的起始值!")
            Me.cbx_da.Select()
            Return
        ElseIf (VB.Val(Me.Cbx_db.Text) < VB.Val(Me.cbx_da.Text)) Then
            S_msg_totalrc("您【大号个数】的起/止值设置不正确,", "终止值应大于或等于起始值!")
            Me.Cbx_db.Select()
            Return
        End If

        If (Me.Cbx_la.Text <> Nothing And Me.Cbx_lb.Text = Nothing) Then
            S_msg_totalrc("您选择了【连号个数】的起始值,", "请同时指定【连号个数】的终止值!")
            Me.Cbx_lb.Select()
            Return
        ElseIf (Me.Cbx_la.Text = Nothing And Me.Cbx_lb.Text <> Nothing) Then
            S_msg_totalrc("您选择了【连号个数】的终止值,", "请同时指定【连号个数】的起始值!")
            Me.Cbx_la.Select()
            Return
        ElseIf (VB.Val(Me.Cbx_lb.Text) < VB.Val(Me.Cbx_la.Text)) Then
            S_msg_totalrc("您【连号个数】的起/止值设置不正确,", "终止值应大于或等于起始值!")
            Me.Cbx_lb.Select()
            Return
        End If

        If (Me.Cbx_wa.Text <> Nothing And Me.Cbx_wb.Text = Nothing) Then
            S_msg_totalrc("您选择了【尾数组数】的起始值,", "请同时指定【尾数组数】的终止值!")
            Me.Cbx_wb.Select()
            Return
        ElseIf (Me.Cbx_wa.Text = Nothing And Me.Cbx_wb.Text <> Nothing) Then
            S_msg_totalrc("您选择了【尾数组数】的终止值,", "请同时指定【尾数组数】的起始值!")
            Me.Cbx_wa.Select()
            Return
        ElseIf (VB.Val(Me.Cbx_wb.Text) < VB.Val(Me.Cbx_wa.Text)) Then
            S_msg_totalrc("您【尾数组数】的起/止值设置不正确,", "终止值应大于或等于起始值!")
            Me.Cbx_wb.Select()
            Return
        End If

        If (Me.Cbx_aca.Text <> Nothing And Me.Cbx_acb.Text = Nothing) Then
            S_msg_totalrc("您选择了【投注AC值】的起始值,", "请同时指定【投注AC值】的终止值!")
            Me.Cbx_acb.Select()
            Return
        ElseIf (Me.Cbx_aca.Text = Nothing And Me.Cbx_acb.Text <> Nothing) Then
            S_msg_totalrc("您选择了【投注AC值】的终止值,", "请同时指定【投注AC值】的起始值!")
            Me.Cbx_aca.Select()
            Return
        ElseIf (VB.Val(Me.Cbx_acb.Text) < VB.Val(Me.Cbx_aca.Text)) Then
            S_msg_totalrc("您【投注AC值】的起/止值设置不正确,", "终止值应大于或等于起始值!")
            Me.Cbx_acb.Select()
            Return
        End If
        ' As shown, S_dadi_touzu only displays an information message; it does not run the
        ' S_dadi_guolu filters.
        Call S_dadi_touzu()
    End Sub
    ''' <summary>
    ''' Clears the result list and puts "?" in the count box in place of a number.
    ''' </summary>
    Public Sub s_cbx_station()
        Me.Tbx_result.Text = ""
        Me.Tbx_num.Text = "?"
    End Sub
    Public Sub s_chkcalresult_sel(ByVal s As System.Windows.Forms.CheckBox)
        'step：指定怀疑的开奖啥值...
        Dim checks() As System.Windows.Forms.CheckBox = New System.Windows.Forms.CheckBox(11) {}
        checks(0) = Me.Chk_cal_first
        checks(1) = Me.Chk_cal_mod
        checks(2) = Me.Chk_cal_end
        checks(3) = Me.Chk_cal_hewei
        checks(4) = Me.Chk_cal_swh
        checks(5) = Me.Chk_cal_24ca
        checks(6) = Me.Chk_cal_comwei
        checks(7) = Me.Chk_cal_killsn
        checks(8) = Me.Chk_cal_kzuhea
        checks(9) = Me.Chk_cal_kzuheb
        checks(10) = Me.Chk_cal_kzuhec
        checks(11) = Me.Chk_cal_com24

        Dim iok As Integer = 0  '已经选定怀疑的开奖啥值..
        Dim j As Integer = 0
        ' The count includes s if s is ticked, so when s has just been ticked beside two others,
        ' iok reaches 3.
        For j = 0 To 11
            If (checks(j).Checked) Then
                iok = iok + 1
            End If
        Next j

        ' Equals resolves to the shared Object.Equals, which compares these check boxes by
        ' reference. The block therefore fires only when s is one of the twelve and more than two
        ' are ticked; for example, ticking a third box gives iok 3, and that box is unticked
        ' again.
        If (iok > 2 And (Equals(s, checks(0)) Or Equals(s, checks(1)) Or Equals(s, checks(2)) Or Equals(s, checks(3)) _
            Or Equals(s, checks(4)) Or Equals(s, checks(5)) Or Equals(s, checks(6)) Or Equals(s, checks(7)) _
            Or Equals(s, checks(8)) Or Equals(s, checks(9)) Or Equals(s, checks(10)) Or Equals(s, checks(11)))) Then
            MsgBox("提醒:" & vbCrLf & _
                "   最多仅允许怀疑二项," & vbCrLf & "   如果选择过多就没有意义了!", MsgBoxStyle.Exclamation, "谨慎操作...")
            ' Only s is reverted; boxes that were already ticked stay as they were.
            s.Checked = False
        End If
    End Sub
    Public Sub s_chkcalresult_cln()
        'step：清除指定怀疑的开奖啥值...
        Dim checks() As System.Windows.Forms.CheckBox = New System.Windows.Forms.CheckBox(11) {}
        checks(0) = Me.Chk_cal_first
        checks(1) = Me.Chk_cal_mod
        checks(2) = Me.Chk_cal_end
        checks(3) = Me.Chk_cal_hewei
        checks(4) = Me.Chk_cal_swh
        checks(5) = Me.Chk_cal_24ca
        checks(6) = Me.Chk_cal_comwei
        checks(7) = Me.Chk_cal_killsn
        checks(8) = Me.Chk_cal_kzuhea
        checks(9) = Me.Chk_cal_kzuheb
        checks(10) = Me.Chk_cal_kzuhec
        checks(11) = Me.Chk_cal_com24

        Dim j As Integer = 0
        ' Unticks all twelve result boxes, so s_cal_shanma again applies all three of its position
        ' tests.
        For j = 0 To 11
            checks(j).Checked = False
        Next
    End Sub
    ''' <summary>
    ''' Shows an information message only; no rows are computed or written here.
    ''' </summary>
    Public Sub S_dadi_touzu()
        MsgBox("抱歉:" & vbCrLf & vbCrLf & "注册版才能显示大底结果!", MsgBoxStyle.Information)
    End Sub
    ''' <summary>
    ''' Each s_cal_ call only adds to column 6, so their order does not change which rows survive; a
    ''' row survives only if no filter marked it. Column 6 is not reset here, so a second call adds
    ''' to the earlier marks.
    ''' </summary>
    Public Sub S_dadi_guolu()
        'step：复式过滤...
        Call s_cal_danma() '胆码(拖码)...
        Call s_cal_kills() '杀号...
        Call s_cal_shanma() '首位/中位/尾位暗杀...
        Call s_cal_jrdx() '奇号|大号(个数)...
        Call s_cal_lian() '连号个数范围设置...
        Call s_cal_wei() '尾数设置...
        Call s_cal_ac() '投注AC...
        Call s_cal_zuheabc()
        Call s_cal_comweisn() '综合玩法~关注尾数和相同...

        Dim mytext As String = ""
        Dim count As Integer = 0
        ' Rows still at 0 have passed every filter. Each is written as five two-digit numbers, one
        ' row per line; for example, 3, 11, 17, 20, 22 becomes "03 11 17 20 22".
        For i As Integer = 0 To Me.Dview.RowCount - 1
            If (Me.Dview.Rows(i).Cells(6).Value = 0) Then
                count = count + 1
                mytext = mytext & _
                   VB.Val(Me.Dview.Rows(i).Cells(1).Value).ToString("#00") & " " & _
                   VB.Val(Me.Dview.Rows(i).Cells(2).Value).ToString("#00") & " " & _
                   VB.Val(Me.Dview.Rows(i).Cells(3).Value).ToString("#00") & " " & _
                   VB.Val(Me.Dview.Rows(i).Cells(4).Value).ToString("#00") & " " & _
                   VB.Val(Me.Dview.Rows(i).Cells(5).Value).ToString("#00") & vbCrLf

            End If
        Next i
        Me.Tbx_result.Text = mytext
        ' count is an Integer assigned to Text, so it is converted to its decimal string.
        Me.Tbx_num.Text = count
        ' More than 28 lines get a vertical scroll bar; this method never removes it when a later
        ' list is shorter.
        If (count > 28) Then
            Me.Tbx_result.ScrollBars = ScrollBars.Vertical
        End If
        Me.btn_sv.Select()
    End Sub
    ''' <summary>
    ''' In each preset pair the end is at least the start, so these defaults pass every check in
    ''' s_cbxsel; for example, odd count 1 to 3 and big count 2 to 3.
    ''' </summary>
    Public Sub s_cbxdefault()
        'step：恢复默认值(混合过滤)...
        Me.Cbx_fa.Text = "01"
        Me.Cbx_fb.Text = "05"

        Me.Cbx_ea.Text = "18"
        Me.Cbx_eb.Text = "22"

        Me.Cbx_ja.Text = "1"
        Me.cbx_jb.Text = "3"

        Me.cbx_da.Text = "2"
        Me.Cbx_db.Text = "3"

        Me.Cbx_la.Text = "0"
        Me.Cbx_lb.Text = "1"

        Me.Cbx_wa.Text = "4"
        Me.Cbx_wb.Text = "5"

        Me.Cbx_aca.Text = "4"
        Me.Cbx_acb.Text = "6"
    End Sub
    ''' <summary>
    ''' Called with the number box whose state changed; it keeps the ticked numbers to four at most.
    ''' </summary>
    Public Sub s_cbx_danma(ByVal s As System.Windows.Forms.CheckBox)
        Dim checks() As System.Windows.Forms.CheckBox = New System.Windows.Forms.CheckBox(21) {}
        checks(0) = Me.Chk_01
        checks(1) = Me.Chk_02
        checks(2) = Me.Chk_03
        checks(3) = Me.Chk_04
        checks(4) = Me.Chk_05
        checks(5) = Me.Chk_06
        checks(6) = Me.Chk_07
        checks(7) = Me.Chk_08
        checks(8) = Me.Chk_09
        checks(9) = Me.Chk_10
        checks(10) = Me.Chk_11
        checks(11) = Me.Chk_12
        checks(12) = Me.Chk_13
        checks(13) = Me.Chk_14
        checks(14) = Me.Chk_15
        checks(15) = Me.Chk_16
        checks(16) = Me.Chk_17
        checks(17) = Me.Chk_18
        checks(18) = Me.Chk_19
        checks(19) = Me.Chk_20
        checks(20) = Me.Chk_21
        checks(21) = Me.Chk_22

        Dim i As Integer = 0
        Dim j As Integer = 0
        ' j counts every ticked number box including s, so ticking a fifth box gives j 5, and the
        ' test below unticks s.
        For i = 0 To 21
            If (checks(i).Checked) Then
                j = j + 1
            End If
        Next i
        If (j > 4 And (Equals(s, checks(0)) Or Equals(s, checks(1)) Or _
            Equals(s, checks(2)) Or Equals(s, checks(3)) Or Equals(s, checks(4)) Or _
            Equals(s, checks(5)) Or Equals(s, checks(6)) Or Equals(s, checks(7)) Or _
            Equals(s, checks(8)) Or Equals(s, checks(9)) Or Equals(s, checks(10)) Or _
            Equals(s, checks(11)) Or Equals(s, checks(12)) Or Equals(s, checks(13)) Or _
            Equals(s, checks(14)) Or Equals(s, checks(15)) Or Equals(s, checks(16)) Or _
            Equals(s, checks(17)) Or Equals(s, checks(18)) Or Equals(s, checks(19)) Or _
            Equals(s, checks(20)) Or Equals(s, checks(21)))) Then
            MsgBox("提醒:" & vbCrLf & vbCrLf & "最多允许选定4个胆码!", MsgBoxStyle.Exclamation, "谨慎操作...")
            s.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' s is a mode, not a control. 1 refreshes whether Btn_cbxcln is enabled; 0 clears all fourteen
    ''' range boxes and all 22 number boxes and disables the button; any other value does nothing.
    ''' </summary>
    Public Sub s_cbxdefaultcln(ByVal s As Integer)
        Dim cbxs() As System.Windows.Forms.ComboBox = New System.Windows.Forms.ComboBox(13) {}
        cbxs(0) = Me.Cbx_fa
        cbxs(1) = Me.Cbx_fb
        cbxs(2) = Me.Cbx_ea
        cbxs(3) = Me.Cbx_eb
        cbxs(4) = Me.Cbx_ja
        cbxs(5) = Me.cbx_jb
        cbxs(6) = Me.cbx_da
        cbxs(7) = Me.Cbx_db
        cbxs(8) = Me.Cbx_la
        cbxs(9) = Me.Cbx_lb
        cbxs(10) = Me.Cbx_wa
        cbxs(11) = Me.Cbx_wb
        cbxs(12) = Me.Cbx_aca
        cbxs(13) = Me.Cbx_acb

        Dim checks() As System.Windows.Forms.CheckBox = New System.Windows.Forms.CheckBox(21) {}
        checks(0) = Me.Chk_01
        checks(1) = Me.Chk_02
        checks(2) = Me.Chk_03
        checks(3) = Me.Chk_04
        checks(4) = Me.Chk_05
        checks(5) = Me.Chk_06
        checks(6) = Me.Chk_07
        checks(7) = Me.Chk_08
        checks(8) = Me.Chk_09
        checks(9) = Me.Chk_10
        checks(10) = Me.Chk_11
        checks(11) = Me.Chk_12
        checks(12) = Me.Chk_13
        checks(13) = Me.Chk_14
        checks(14) = Me.Chk_15
        checks(15) = Me.Chk_16
        checks(16) = Me.Chk_17
        checks(17) = Me.Chk_18
        checks(18) = Me.Chk_19
        checks(19) = Me.Chk_20
        checks(20) = Me.Chk_21
        checks(21) = Me.Chk_22

        Dim i As Integer
        Dim j As Integer = 0
        Dim k As Integer = 0
        Dim z As Integer = 0
        If (s = 1) Then
            For i = 0 To 21
                If (checks(i).Checked) Then
                    j = j + 1
                End If
            Next i
            For z = 0 To 13
                If (cbxs(z).Text <> Nothing) Then
                    '若已选择则记录+1...
                    k = k + 1
                End If
            Next z

            ' The button stays enabled while any number is ticked or any range box has text; for
            ' example, j 0 with k 1 enables it.
            If (j + k = 0) Then
                Btn_cbxcln.Enabled = False
            Else
                Btn_cbxcln.Enabled = True
            End If
        ElseIf (s = 0) Then
            ' Setting Text to Nothing empties each box, which the range checks and filters treat
            ' as unset.
            For z = 0 To 13 '清除所有设置的数字(下拉框选择)...
                cbxs(z).Text = Nothing
            Next z

            For z = 0 To 21 '清除所有设置的数字(胆码)...
                checks(z).Checked = False
            Next z

            Me.Btn_cbxcln.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' A position's test is skipped when its result box (first, mod or end) is ticked. Otherwise, a
    ''' row whose number at that position equals the label's value gains a mark.
    ''' </summary>
    Public Sub s_cal_shanma()
        'step：杀首位/中位/尾位...
        Dim fs As Integer = VB.Val(Me.Lb_kfirst.Text)
        Dim ms As Integer = VB.Val(Me.lb_kmiddle.Text)
        Dim es As Integer = VB.Val(Me.lb_kfanal.Text)

        For i As Integer = 0 To Dview.RowCount - 1
            '第一球
            If (Chk_cal_first.Checked = False) Then
                If (VB.Val(Dview.Rows(i).Cells(1).Value) = fs) Then
                    Dview.Rows(i).Cells(6).Value += 1
                End If
            End If

            '第三球
            If (Chk_cal_mod.Checked = False) Then
                ' Cell 3 is the middle of the five positions and is compared with lb_kmiddle.
                If (VB.Val(Dview.Rows(i).Cells(3).Value) = ms) Then
                    Dview.Rows(i).Cells(6).Value += 1
                End If
            End If

            '第五球
            If (Chk_cal_end.Checked = False) Then
                ' For example, if lb_kfanal shows 22, the row's fifth cell is 22 and Chk_cal_end
                ' is unticked, the row gains one mark; a row can gain up to three marks here.
                If (VB.Val(Dview.Rows(i).Cells(5).Value) = es) Then
                    Dview.Rows(i).Cells(6).Value += 1
                End If
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Keeps rows that contain at least one ticked number. flag counts matches between the row's
    ''' five cells and the ticked numbers, and a row with no match gains one mark.
    ''' </summary>
    Public Sub s_cal_danma()
        '拖码...
        Dim isel() As System.Windows.Forms.CheckBox = New System.Windows.Forms.CheckBox(21) {}
        isel(0) = Me.Chk_01
        isel(1) = Me.Chk_02
        isel(2) = Me.Chk_03
        isel(3) = Me.Chk_04
        isel(4) = Me.Chk_05
        isel(5) = Me.Chk_06
        isel(6) = Me.Chk_07
        isel(7) = Me.Chk_08
        isel(8) = Me.Chk_09
        isel(9) = Me.Chk_10
        isel(10) = Me.Chk_11
        isel(11) = Me.Chk_12
        isel(12) = Me.Chk_13
        isel(13) = Me.Chk_14
        isel(14) = Me.Chk_15
        isel(15) = Me.Chk_16
        isel(16) = Me.Chk_17
        isel(17) = Me.Chk_18
        isel(18) = Me.Chk_19
        isel(19) = Me.Chk_20
        isel(20) = Me.Chk_21
        isel(21) = Me.Chk_22
        Dim mycollection As Collection = New Collection
        Dim i As Integer = 0
        Dim j As Integer = 0
        For i = 0 To 21
            If (isel(i).Checked) Then
                j = j + 1
                ' Box text such as "07" becomes 7 through Val, the same way the grid cells are
                ' read below.
                mycollection.Add(VB.Val(isel(i).Text)) 'collection 集合添加数据...
            End If
        Next i
        ' With no number ticked, this filter marks nothing.
        If (j = 0) Then
            Return
        Else
            Dim flag As Integer = 0
            Dim irow As Integer = 0
            For irow = 0 To Dview.RowCount - 1
                flag = 0
                ' Collection indexes start at 1, so the loop runs from 1 to Count. For example,
                ' with 03 and 15 ticked, the row 01 02 04 05 06 gives flag 0 and is marked.
                For i = 1 To mycollection.Count() '系统会自动对集合大小进行调整...
                    For x = 1 To 5
                        If (VB.Val(Dview.Rows(irow).Cells(x).Value) = VB.Val(mycollection.Item(i))) Then
                            flag = flag + 1
                        End If
                    Next x
                Next i
                If (flag = 0) Then '不在胆码集合中...
                    Dview.Rows(irow).Cells(6).Value += 1
                End If
            Next irow
        End If
    End Sub
    ''' <summary>
    ''' A row is marked when its matches against the three kill values total two or more; a single
    ''' match is let through.
    ''' </summary>
    Public Sub s_cal_kills()
        'step：杀号...
        Dim kill(2) As Integer
        kill(0) = VB.Val(Me.Lb_killa.Text)
        kill(1) = VB.Val(Me.Lb_killb.Text)
        kill(2) = VB.Val(Me.Lb_killc.Text)
        Dim icount, i, x As Integer
        For igrid As Integer = 0 To Me.Dview.RowCount - 1
            icount = 0
            For i = 1 To 5
                For x = 0 To 2
                    ' Each cell is tested against all three values, so equal labels count twice:
                    ' if two labels both show 5, a row with a single 5 gives icount 2 and is
                    ' marked.
                    If (VB.Val(Me.Dview.Rows(igrid).Cells(i).Value) = kill(x)) Then
                        icount = icount + 1
                    End If
                Next x
            Next i
            If (icount > 1) Then
                Dview.Rows(igrid).Cells(6).Value += 1
            End If
        Next igrid
    End Sub
    Public Sub s_cal_jrdx()
        'step：奇号/大号...
        Dim jstar As Integer = VB.Val(Me.Cbx_ja.Text)
        Dim jend As Integer = VB.Val(Me.cbx_jb.Text)
        Dim dstar As Integer = VB.Val(Me.cbx_da.Text)
        Dim dend As Integer = VB.Val(Me.Cbx_db.Text)
        Dim i As Integer = 0
        For i = 0 To Dview.RowCount - 1
            Dim icount As Integer = 0 '奇号...
            Dim idacount As Integer = 0 '大号...
            For num As Integer = 1 To 5 '开奖结果(默认5位号码)...
                ' Odd is tested with Mod 2, and big means above 11. For example, the row 01 04 12
                ' 15 22 has two odd numbers (01, 15) and three big ones (12, 15, 22), so ranges of
                ' 1 to 3 and 2 to 3 mark nothing.
                If (VB.Val(Dview.Rows(i).Cells(num).Value) Mod 2 = 1) Then
                    icount = icount + 1
                End If
                If (Val(Dview.Rows(i).Cells(num).Value) > 11) Then
                    idacount = idacount + 1
                End If
            Next num
            '过滤奇号...
            If (Not (Me.Cbx_ja.Text = Nothing) And (icount < jstar Or icount > jend)) Then
                Dview.Rows(i).Cells(6).Value += 1
            End If
            '过滤大号...
            If (Not (Me.cbx_da.Text = Nothing) And (idacount < dstar Or idacount > dend)) Then
                Dview.Rows(i).Cells(6).Value += 1
            End If
        Next i

    End Sub
    Public Sub s_cal_lian()
        'step：连号...
        If (Me.Cbx_la.Text = Nothing Or Me.Cbx_lb.Text = Nothing) Then
            Return
        End If
        Dim maxstar As Integer = VB.Val(Me.Cbx_la.Text)
        Dim maxend As Integer = VB.Val(Me.Cbx_lb.Text)

        Dim i As Integer = 0
        For i = 0 To Dview.RowCount - 1
            Dim lcount As Integer = 0 '联号...
            ' Only neighbouring cells in column order are compared, and only a step of exactly +1
            ' counts. For example, 03 04 05 10 11 gives the pairs 3-4, 4-5 and 10-11, so lcount is
            ' 3, which lies outside the default 0 to 1 and marks the row.
            For num As Integer = 1 To 4 '相邻两位进行查找...
                If (VB.Val(Dview.Rows(i).Cells(num + 1).Value) - VB.Val(Dview.Rows(i).Cells(num).Value) = 1) Then
                    lcount = lcount + 1
                End If
            Next num
            If (lcount < maxstar Or lcount > maxend) Then
                Dview.Rows(i).Cells(6).Value += 1
            End If
        Next i
    End Sub
    Public Sub s_cal_wei()
        'step：尾数设置...
        If (Me.Cbx_wa.Text = Nothing Or Me.Cbx_wb.Text = Nothing) Then
            Return
        End If
        Dim wstar As Integer = VB.Val(Me.Cbx_wa.Text)
        Dim [wend] As Integer = VB.Val(Me.Cbx_wb.Text)

        Dim i, num As Integer
        For i = 0 To Dview.RowCount - 1
            Dim wei(4) As Integer '存放【个位值】...
            ' The last digit is taken as v minus Int(v/10)*10; for example, 17 gives 7 and 20
            ' gives 0.
            wei(0) = VB.Val(Me.Dview.Rows(i).Cells(1).Value) - Int(VB.Val(Me.Dview.Rows(i).Cells(1).Value) / 10) * 10
            wei(1) = VB.Val(Me.Dview.Rows(i).Cells(2).Value) - Int(VB.Val(Me.Dview.Rows(i).Cells(2).Value) / 10) * 10
            wei(2) = VB.Val(Me.Dview.Rows(i).Cells(3).Value) - Int(VB.Val(Me.Dview.Rows(i).Cells(3).Value) / 10) * 10
            wei(3) = VB.Val(Me.Dview.Rows(i).Cells(4).Value) - Int(VB.Val(Me.Dview.Rows(i).Cells(4).Value) / 10) * 10
            wei(4) = VB.Val(Me.Dview.Rows(i).Cells(5).Value) - Int(VB.Val(Me.Dview.Rows(i).Cells(5).Value) / 10) * 10

            ' The count of what F_sort_delditto returns for the five last digits is compared with
            ' the start/end range, and the row is marked when it falls outside.
            num = F_sort_delditto(wei).count
            If (num < wstar Or num > [wend]) Then
                Dview.Rows(i).Cells(6).Value += 1
            End If
        Next i

    End Sub
End Class
