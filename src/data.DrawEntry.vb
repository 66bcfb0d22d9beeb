' Drives the data form's view modes and its draw-result entry. A mode number 1 to 5 given to
' s_dis_lb and s_dis_item shows the matching group of summary labels and grid columns and hides
' the rest. s_d_input_verification checks the five entry boxes. If they pass, it calls
' s_update_award, which writes them as one formatted string into the tb row keyed by the chosen
' issue, then resets the boxes through s_d_tbx_condition and calls S_allyn. s_DataGridView_color
' colours mark cells from the bound table's values, and S_update_mdb pushes pending edits to the
' database.
Partial Public Class data
    Inherits System.Windows.Forms.Form

    ' 对应数据分析显示结果的统计项目显示为TRUE/FALSE
    Public Sub s_dis_lb(ByVal s As Integer) ' 显示的数字类型
        ' The 71 slots, 0 to 70, are filled in mode order: 0-10 for mode 1, 11-17 for mode 2,
        ' 18-32 for mode 3, 33-55 for mode 5 and 56-70 for mode 4. The loops below rely on these
        ' exact ranges, so inserting a label shifts every group after it.
        Dim lbry(70) As Label
        lbry(0) = lb_d_cg_all
        lbry(1) = lb_d_kfirst
        lbry(2) = lb_d_kmiddle
        lbry(3) = lb_d_kend
        lbry(4) = lb_d_khewei
        lbry(5) = lb_d_ksouweihe
        lbry(6) = lb_d_k24cha
        lbry(7) = lb_d_kcwei
        lbry(8) = Lb_d_cwei_how
        lbry(9) = lb_d_knum
        lbry(10) = Lb_d_knum_how
        lbry(11) = lb_d_zh_all
        lbry(12) = lb_d_kzuhe1
        lbry(13) = lb_d_kzuhe2
        lbry(14) = lb_d_kzuhe3
        lbry(15) = lb_d_kcnum24
        lbry(16) = lb_d_ctotal
        lbry(17) = Lb_worry
        lbry(18) = lb_zshi_jr
        lbry(19) = lb_zshi_zh
        lbry(20) = Lb_zshi_dx
        lbry(21) = lb_zshi_012
        lbry(22) = lb_zshi_hewei
        lbry(23) = Lb_zshi0
        lbry(24) = Lb_zshi1
        lbry(25) = Lb_zshi2
        lbry(26) = Lb_zshi3
        lbry(27) = Lb_zshi4
        lbry(28) = Lb_zshi5
        lbry(29) = Lb_zshi6
        lbry(30) = Lb_zshi7
        lbry(31) = Lb_zshi8
        lbry(32) = Lb_zshi9
        lbry(33) = lb_z01
        lbry(34) = lb_z02
        lbry(35) = lb_z03
        lbry(36) = lb_z04
        lbry(37) = lb_z05
        lbry(38) = lb_z06
        lbry(39) = lb_z07
        lbry(40) = lb_z08
        lbry(41) = lb_z09
        lbry(42) = lb_z10
        lbry(43) = lb_z11
        lbry(44) = lb_z12
        lbry(45) = lb_z13
        lbry(46) = lb_z14
        lbry(47) = lb_z15
        lbry(48) = lb_z16
        lbry(49) = lb_z17
        lbry(50) = lb_z18
        lbry(51) = lb_z19
        lbry(52) = lb_z20
        lbry(53) = lb_z21
        lbry(54) = lb_z22
        lbry(55) = Lb_zshi_red
        lbry(56) = lb_zshi_swh
        lbry(57) = lb_zshi_sw0
        lbry(58) = lb_zshi_sw1
        lbry(59) = lb_zshi_sw2
        lbry(60) = lb_zshi_sw3
        lbry(61) = lb_zshi_sw4
        lbry(62) = lb_zshi_sw5
        lbry(63) = lb_zshi_sw6
        lbry(64) = lb_zshi_sw7
        lbry(65) = lb_zshi_sw8
        lbry(66) = lb_zshi_sw9
        lbry(67) = lb_swh_jr
        lbry(68) = lb_swh_zh
        lbry(69) = lb_swh_dx
        lbry(70) = Lb_swh_012

        ' Every case sets all 71 lbry, so the groups never mix. Any other value of s leaves
        ' visibility as it was.
        Select Case s
            Case 1 ' 常规
                For i = 0 To 10
                    lbry(i).Visible = True
                Next
                For i = 11 To 70
                    lbry(i).Visible = False
                Next

            Case 2 ' 组合
                For i = 0 To 10
                    lbry(i).Visible = False
                Next
                For i = 11 To 17
                    lbry(i).Visible = True
                Next
                For i = 18 To 70
                    lbry(i).Visible = False
                Next
            Case 3 ' 和尾走势
                For i = 0 To 17
                    lbry(i).Visible = False
                Next
                For i = 18 To 32
                    lbry(i).Visible = True
                Next
                For i = 33 To 70
                    lbry(i).Visible = False
                Next
            ' Mode 4's labels sit at the end (56-70), after mode 5's, so this case hides
            ' everything before 56.
            Case 4 ' 首尾合走势
                For i = 0 To 55
                    lbry(i).Visible = False
                Next
                For i = 56 To 70
                    lbry(i).Visible = True
                Next

            Case 5 ' 遗漏
                For i = 0 To 32
                    lbry(i).Visible = False
                Next
                For i = 33 To 55
                    lbry(i).Visible = True
                Next
                For i = 56 To 70
                    lbry(i).Visible = False
                Next
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Uses the same mode numbers as s_dis_lb but applies them to grid columns: 1 shows 2-19, 2
    ''' shows 20-29, 3 shows 30-48, 5 shows 49-70 and 4 shows 71 to the last column. Columns 0 and 1
    ''' are never touched, so they keep whatever visibility they had. Modes 4 and 5 index column 70
    ''' directly, so the grid must have at least 71 columns or the indexer throws.
    ''' </summary>
    Public Sub s_dis_item(ByVal s As Integer)
        Dim nl_xl As Integer
        Select Case s
            Case 1 ' 常规
                For nl_xl = 2 To 19
                    TbDataGridView.Columns(nl_xl).Visible = True
                Next
                For nl_xl = 20 To TbDataGridView.Columns.Count - 1
                    TbDataGridView.Columns(nl_xl).Visible = False
                Next
            Case 2 ' 组合
                For nl_xl = 2 To 19
                    TbDataGridView.Columns(nl_xl).Visible = False
                Next
                For nl_xl = 20 To 29
                    TbDataGridView.Columns(nl_xl).Visible = True
                Next
                For nl_xl = 30 To TbDataGridView.Columns.Count - 1
                    TbDataGridView.Columns(nl_xl).Visible = False
                Next
            Case 3 ' 和尾走势
                For nl_xl = 2 To 29
                    TbDataGridView.Columns(nl_xl).Visible = False
                Next
                For nl_xl = 30 To 48
                    TbDataGridView.Columns(nl_xl).Visible = True
                Next
                For nl_xl = 49 To TbDataGridView.Columns.Count - 1
                    TbDataGridView.Columns(nl_xl).Visible = False
                Next
            Case 4 ' 首尾合走势
                For nl_xl = 2 To 70
                    TbDataGridView.Columns(nl_xl).Visible = False
                Next
                For nl_xl = 71 To TbDataGridView.Columns.Count - 1
                    TbDataGridView.Columns(nl_xl).Visible = True
                Next

            Case 5 ' 遗漏
                For nl_xl = 2 To 48
                    TbDataGridView.Columns(nl_xl).Visible = False
                Next
                For nl_xl = 49 To 70
                    TbDataGridView.Columns(nl_xl).Visible = True
                Next
                For nl_xl = 71 To TbDataGridView.Columns.Count - 1
                    TbDataGridView.Columns(nl_xl).Visible = False
                Next

            Case Else
        End Select
    End Sub
    Public Sub s_d_input_verification()
        ' In VB a string compared with Nothing counts as equal when it is empty, so an empty combo
        ' box text is also treated as no issue chosen.
        If Cbx_d_qnum.Text = Nothing Then
            MsgBox("请先选择一个期号!", MsgBoxStyle.Exclamation, "数据确认...")
        ElseIf Tbx_d_r1.Text = "" Or Tbx_d_r2.Text = "" Or Tbx_d_r3.Text = "" Or Tbx_d_r4.Text = "" Or Tbx_d_r5.Text = "" Then
            MsgBox("数据不能为空!", MsgBoxStyle.Exclamation, "数据确认...")
        ElseIf IsNumeric(Tbx_d_r1.Text) = False Or IsNumeric(Tbx_d_r2.Text) = False Or IsNumeric(Tbx_d_r3.Text) = False Or IsNumeric(Tbx_d_r4.Text) = False Or IsNumeric(Tbx_d_r5.Text) = False Then
            MsgBox("号码应为数字!", MsgBoxStyle.Exclamation, "数据确认...")
        ElseIf Val(Tbx_d_r1.Text) < 1 Or Val(Tbx_d_r1.Text) > 18 Or Val(Tbx_d_r5.Text) < 5 Or Val(Tbx_d_r5.Text) > 22 Then
            MsgBox("数字太大或太小", MsgBoxStyle.Exclamation, "数据确认...")
        ElseIf Val(Tbx_d_r1.Text) = Val(Tbx_d_r2.Text) Or Val(Tbx_d_r2.Text) = Val(Tbx_d_r3.Text) Or Val(Tbx_d_r3.Text) = Val(Tbx_d_r4.Text) Or Val(Tbx_d_r4.Text) = Val(Tbx_d_r5.Text) Then
            MsgBox("号码不会相等!", MsgBoxStyle.Exclamation, "数据确认...")
        ElseIf Val(Tbx_d_r2.Text) < Val(Tbx_d_r1.Text) Or Val(Tbx_d_r3.Text) < Val(Tbx_d_r2.Text) Or Val(Tbx_d_r4.Text) < Val(Tbx_d_r3.Text) Or Val(Tbx_d_r5.Text) < Val(Tbx_d_r4.Text) Then
            MsgBox("请按由小到大顺序录入!", MsgBoxStyle.Exclamation, "数据确认...")
        Else
            ' Reached only when every check passes; otherwise the first failing check shows its
            ' message and nothing is saved.
            s_update_award(1)
        End If
    End Sub


    ''' <summary>
    ''' With s = 0 the issue and all five boxes are cleared and the boxes disabled; with s = 1 they
    ''' are enabled on a white background; any other value, including the default 5, only refreshes
    ''' the two buttons. Clear is enabled when at least one box has text, Save only when all five
    ''' do.
    ''' </summary>
    Public Sub s_d_tbx_condition(Optional ByVal s As Integer = 5) ' 数据确认时,对开奖号进行状态管理
        Dim i, o As Integer
        Dim Audit_result_tbx(4) As TextBox ' 定义控件数组
        Audit_result_tbx(0) = Tbx_d_r1
        Audit_result_tbx(1) = Tbx_d_r2
        Audit_result_tbx(2) = Tbx_d_r3
        Audit_result_tbx(3) = Tbx_d_r4
        Audit_result_tbx(4) = Tbx_d_r5
        o = 0 ' 累积一项非空值时count等于该数
        i = 0
        Do While i <= 4
            If Audit_result_tbx(i).Text <> "" Then ' 非空值
                o = o + 1 ' 累积
            End If
            ' These run on every pass, but only the last pass, after all five boxes are counted,
            ' decides the final button state.
            If o > 0 Then Btn_d_cln.Enabled = True Else Btn_d_cln.Enabled = False 'CLR
            If o = 5 Then Btn_d_sv.Enabled = True Else Btn_d_sv.Enabled = False
            ' Each box is counted before it is cleared, so with s = 0 the buttons reflect the text
            ' as it was before the clear.
            If s = 0 Then ' 未选择期号时或清除时
                Cbx_d_qnum.Text = Nothing
                Audit_result_tbx(i).Text = ""
                Audit_result_tbx(i).BackColor = Drawing.Color.Gainsboro
                Audit_result_tbx(i).Enabled = False
            End If
            If s = 1 Then
                Audit_result_tbx(i).BackColor = Drawing.Color.White
                Audit_result_tbx(i).Enabled = True
            End If
            i = i + 1
        Loop
    End Sub
    ''' <summary>
    ''' Only s = 1 writes to the table; any other s just resets the entry boxes and calls S_allyn.
    ''' </summary>
    Public Sub s_update_award(ByVal s As Integer)
        Dim nl_i As Integer
        ' Captured once, so the key still matches later rows after s_d_tbx_condition(0) empties
        ' the combo box inside the loop.
        Dim ISSUE As String = Cbx_d_qnum.Text
        If s = 1 Then
            For nl_i = 0 To K225DataSet.tb.Rows.Count - 1
                If K225DataSet.tb.Rows(nl_i).Item(0).ToString = ISSUE Then
                    ' Column 1 holds the result; a non-empty value means one is already stored, so
                    ' overwriting it needs confirmation, and Cancel leaves the row unchanged.
                    If K225DataSet.tb.FindBysnID(ISSUE).Item(1).ToString <> "" Then
                        Dim reply As MsgBoxResult = MsgBox("提醒:" & vbNewLine & vbNewLine & _
                                                            "数据表的相同期号中已有开奖结果数据," & vbNewLine & _
                                                            "如果保存,则新结果会覆盖旧的!" & vbNewLine & vbNewLine & _
                                                            "保存请按‘确定’,否则请按‘取消’!", vbCritical + vbOKCancel, "谨慎操作...")
                        If reply = MsgBoxResult.Ok Then
                            With K225DataSet.tb.FindBysnID(ISSUE)
                                ' Each number goes through Val and the "#00" format, so 3 becomes
                                ' "03"; the stored value is five two-digit numbers separated by
                                ' single spaces, e.g. "03 07 12 18 20".
                                .Item(1) = Val(Tbx_d_r1.Text).ToString("#00") & " " & Val(Tbx_d_r2.Text).ToString("#00") & " " & Val(Tbx_d_r3.Text).ToString("#00") & " " & Val(Tbx_d_r4.Text).ToString("#00") & " " & Val(Tbx_d_r5.Text).ToString("#00")
                                s_d_tbx_condition(0)
                            End With
                        End If
                    Else
                        With K225DataSet.tb.FindBysnID(ISSUE)
                            .Item(1) = Val(Tbx_d_r1.Text).ToString("#00") & " " & Val(Tbx_d_r2.Text).ToString("#00") & " " & Val(Tbx_d_r3.Text).ToString("#00") & " " & Val(Tbx_d_r4.Text).ToString("#00") & " " & Val(Tbx_d_r5.Text).ToString("#00")
                        End With
                    End If
                End If
            Next
        End If
        ' Runs on every path, including Cancel, so the boxes and the issue are cleared whether or
        ' not anything was written.
        s_d_tbx_condition(0)
        S_allyn()
    End Sub
    ''' <summary>
    ''' The order matters: Validate commits the focused control's value, EndEdit moves the binding
    ''' source's pending edit into its row, and only then does the adapter's Update see every
    ''' changed tb row and write it to the database.
    ''' </summary>
    Private Sub S_update_mdb()
        Me.Validate()
        TbBindingSource.EndEdit()
        TbTableAdapter.Update(K225DataSet.tb)
    End Sub
    ''' <summary>
    ''' Grid row i is read from table row i, so this relies on the grid showing tb rows in the
    ''' table's own order.
    ''' </summary>
    Public Sub s_DataGridView_color()
        Dim rows_i, cells_i As Integer ' 控制控件的行列循环

        For rows_i = 0 To TbDataGridView.Rows.Count - 1
            ' Cells holding '√' or '★' turn red and '×' turns black; any other value keeps its
            ' current colour.
            For cells_i = 3 To 28
                If K225DataSet.tb.Rows(rows_i).Item(cells_i).ToString = "√" Or K225DataSet.tb.Rows(rows_i).Item(cells_i).ToString = "★" Then
                    TbDataGridView.Rows(rows_i).Cells(cells_i).Style.ForeColor = Color.Red
                ElseIf K225DataSet.tb.Rows(rows_i).Item(cells_i).ToString = "×" Then
                    TbDataGridView.Rows(rows_i).Cells(cells_i).Style.ForeColor = Color.Black
                End If
            Next
            ' Column 29 is coloured whatever its value: red only for the text '0', black
            ' otherwise.
            If K225DataSet.tb.Rows(rows_i).Item(29).ToString = "0" Then
                TbDataGridView.Rows(rows_i).Cells(29).Style.ForeColor = Color.Red
            Else
                TbDataGridView.Rows(rows_i).Cells(29).Style.ForeColor = Color.Black
            End If
        Next rows_i
        ' Forces the grid to repaint now so the new colours show at once.
        TbDataGridView.Update()
    End Sub
End Class
