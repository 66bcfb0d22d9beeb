Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで生成されたコード "

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

    ''' <summary>
    ''' The ten entry boxes: T1 to T5 hold draw a (period N-1), T6 to T10 draw b (period N-2).
    ''' </summary>
    Private Function f_tbxs() As TextBox()
        ' The order is relied on elsewhere: index 0 to 4 is draw a and 5 to 9 is draw b, the
        ' text-changed handler moves focus to index k+1, and the calculation reads a(k) by the
        ' same index.
        Return New TextBox() {T1, T2, T3, T4, T5, T6, T7, T8, T9, T10}
    End Function

    ''' <summary>
    ''' The two-line warning of s_cbxsel.
    ''' </summary>
    Public Sub S_msg_totalrc(ByVal line1 As String, ByVal line2 As String)
        MsgBox("提醒:" & vbCrLf & vbCrLf & line1 & vbCrLf & line2, MsgBoxStyle.Exclamation, "谨慎操作...")
    End Sub

    ''' <summary>
    ''' The distinct values of s in ascending order.
    ''' </summary>
    Public Function F_sort_delditto(ByVal s() As Integer) As List(Of Integer)
        ' Each value is kept only the first time it is seen, using a linear Contains, and then
        ' sorted; for example {5, 3, 5, 1} gives {1, 3, 5}, and an empty array gives an empty
        ' list.
        Dim values As New List(Of Integer)
        For Each v As Integer In s
            If Not values.Contains(v) Then values.Add(v)
        Next
        values.Sort()
        Return values
    End Function

    ''' <summary>
    ''' Checks the draw in five boxes as data's s_d_input_verification checks one, with its messages.
    ''' </summary>
    Public Function F_draw_ok(ByVal t() As TextBox) As Boolean
        ' The four flags are collected over all five boxes first, and only then is one message
        ' chosen in a fixed priority: empty, non-numeric, out of range, equal, out of order.
        Dim empty, nonnum, same, order As Boolean
        For k As Integer = 0 To 4
            empty = empty Or t(k).Text = ""
            ' An empty box is not numeric either, so it also sets nonnum, but the empty check
            ' comes first and wins.
            nonnum = nonnum Or Not IsNumeric(t(k).Text)
            If k > 0 Then
                ' Only neighbours are compared; a duplicate that is not adjacent (3, 7, 3) still
                ' fails, because the order check catches the drop from 7 to 3.
                same = same Or Val(t(k).Text) = Val(t(k - 1).Text)
                order = order Or Val(t(k).Text) < Val(t(k - 1).Text)
            End If
        Next
        Dim msg As String = ""
        If empty Then
            msg = "数据不能为空!"
        ElseIf nonnum Then
            msg = "号码应为数字!"
        ElseIf Val(t(0).Text) < 1 Or Val(t(0).Text) > 18 Or Val(t(4).Text) < 5 Or Val(t(4).Text) > 22 Then
            msg = "数字太大或太小"
        ElseIf same Then
            msg = "号码不会相等!"
        ElseIf order Then
            msg = "请按由小到大顺序录入!"
        End If
        ' A message box is shown only on failure, and the result is True exactly when no message
        ' was set.
        If msg <> "" Then MsgBox(msg, MsgBoxStyle.Exclamation, "数据确认...")
        Return msg = ""
    End Function

    ''' <summary>
    ''' Shows n in picture p: the red ball disredNN for a number, the digit disN for a digit.
    ''' </summary>
    Private Sub s_pbx_show(ByVal p As PictureBox, ByVal n As Integer, ByVal digit As Boolean)
        If digit Then
            ' The image is looked up by a composed resource name: n = 7 gives "dis7" as a digit
            ' and "disred07" as a ball.
            p.Image = My.Resources.ResourceManager.GetObject("dis" & n)
        Else
            p.Image = My.Resources.ResourceManager.GetObject("disred" & n.ToString("00"))
        End If
        p.Visible = True
    End Sub

    Private Sub Cbx_qnum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbx_qnum.SelectedIndexChanged
        ' The last item, 期号呢?, means no period: the boxes stay grey and disabled.
        Dim chosen As Boolean = Cbx_qnum.SelectedIndex >= 0 And Cbx_qnum.SelectedIndex < Cbx_qnum.Items.Count - 1
        If chosen Then
            ' This label keeps the period key that the calculation later uses to find the row to
            ' update.
            lb_save_sn.Text = Cbx_qnum.Text
            ' The two previous periods are computed from the chosen period number; choosing 125
            ' shows 124 for a and 123 for b.
            Lb_qsn1.Text = "a.第 " & (Val(Cbx_qnum.Text) - 1) & " 期:"
            lb_qsn2.Text = "b.第 " & (Val(Cbx_qnum.Text) - 2) & " 期:"
        End If
        ' Any change of selection, including a change to the same state, clears all ten boxes, so
        ' switching period discards what was typed.
        For Each t As TextBox In f_tbxs()
            t.Text = ""
            t.BackColor = IIf(chosen, Color.White, Color.Gainsboro)
            t.Enabled = chosen
        Next
    End Sub

    Private Sub T_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1.TextChanged, T2.TextChanged, T3.TextChanged, T4.TextChanged, T5.TextChanged, T6.TextChanged, T7.TextChanged, T8.TextChanged, T9.TextChanged, T10.TextChanged
        Dim boxes() As TextBox = f_tbxs()
        Dim filled As Integer = 0
        For Each t As TextBox In boxes
            If t.Text <> "" Then filled += 1
        Next
        ' Calculation needs all ten boxes filled, while reset is offered as soon as any box has
        ' text.
        Btn_kill.Enabled = filled = 10
        Btn_data_re.Enabled = filled > 0
        ' As in data's boxes, a full box moves focus on; the last one to 算号/保存.
        If sender.TextLength = sender.MaxLength Then
            ' The sender is always one of the ten boxes, so k is between 0 and 9.
            Dim k As Integer = Array.IndexOf(boxes, sender)
            If k = 9 Then
                Btn_kill.Focus()
            Else
                ' Selecting the next box's existing text lets the next keystrokes replace it
                ' instead of appending to it.
                If boxes(k + 1).Text <> "" Then boxes(k + 1).SelectAll()
                boxes(k + 1).Focus()
            End If
        End If
    End Sub

    Private Sub Btn_kill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_kill.Click
        Dim boxes() As TextBox = f_tbxs()
        ' AndAlso means draw b is checked only after draw a passes, so at most one warning appears
        ' per click.
        If Not (F_draw_ok(New TextBox() {T1, T2, T3, T4, T5}) AndAlso F_draw_ok(New TextBox() {T6, T7, T8, T9, T10})) Then Return
        ' a(0) to a(4) is draw a, a(5) to a(9) draw b.
        Dim a(9) As Integer
        For k As Integer = 0 To 9
            a(k) = Val(boxes(k).Text)
        Next
        Lb_kfirst.Text = a(0).ToString("#00")
        lb_kmiddle.Text = a(2).ToString("#00")
        lb_kfanal.Text = a(4).ToString("#00")
        ' Sum tail: for draw a = 2, 6, 9, 15, 22 the sum is 54, giving 4.
        lb_khewei.Text = (a(0) + a(1) + a(2) + a(3) + a(4)) Mod 10
        ' Head-tail sum: (2 + 22) Mod 10 = 4 for the same draw.
        lb_kswhe.Text = (a(0) + a(4)) Mod 10
        ' Because the order check has passed, a(3) is greater than a(1); 15 − 6 gives "09".
        Lb_k24cha.Text = (a(3) - a(1)).ToString("#00")
        ' Wraps the pair sum into 1..22: with a(0) = 2 and a(5) = 21, (22 Mod 22) + 1 = 1, and
        ' with 22 and 22, (43 Mod 22) + 1 = 22.
        Lb_killa.Text = ((a(0) + a(5) - 1) Mod 22 + 1).ToString("#00")
        Lb_killb.Text = ((a(2) + a(7) - 1) Mod 22 + 1).ToString("#00")
        Lb_killc.Text = ((a(4) + a(9) - 1) Mod 22 + 1).ToString("#00")
        ' The tail digits of draw b's first, third and fifth numbers.
        Lb_w1.Text = a(5) Mod 10
        Lb_w2.Text = a(7) Mod 10
        lb_w3.Text = a(9) Mod 10
        lb_kzuhea1.Text = a(0).ToString("#00")
        lb_kzuhea2.Text = a(1).ToString("#00")
        lb_kzuheb1.Text = a(2).ToString("#00")
        lb_kzuheb2.Text = a(3).ToString("#00")
        ' Unlike the a and b pairs, which come from draw a, the c pair takes the last two numbers
        ' of draw b.
        lb_kzuhec1.Text = a(8).ToString("#00")
        lb_kzuhec2.Text = a(9).ToString("#00")
        ' All ten numbers, two digits each and separated by spaces, in box order.
        lb_com24.Text = Join(Array.ConvertAll(a, Function(n) n.ToString("#00")), " ")

        ' nums and numpics are parallel arrays: the picture at index k shows the number in the
        ' label at index k, so any change must keep both lists in the same order.
        Dim nums() As Label = {Lb_kfirst, lb_kmiddle, lb_kfanal, Lb_k24cha, Lb_killa, Lb_killb, Lb_killc, lb_kzuhea1, lb_kzuhea2, lb_kzuheb1, lb_kzuheb2, lb_kzuhec1, lb_kzuhec2}
        Dim numpics() As PictureBox = {Pbx_kfirst, Pbx_kmiddle, Pbx_kend, Pbx_k24cha, Pbx_killa, Pbx_killb, Pbx_killc, Pbx_kzuhe_a1, Pbx_kzuhe_a2, Pbx_kzuhe_b1, Pbx_kzuhe_b2, Pbx_kzuhe_c1, Pbx_kzuhe_c2}
        For k As Integer = 0 To 12
            s_pbx_show(numpics(k), Val(nums(k).Text), False)
        Next
        ' These five values are single digits, so they use the digit images rather than balls.
        Dim digits() As Label = {lb_khewei, lb_kswhe, Lb_w1, Lb_w2, lb_w3}
        Dim digitpics() As PictureBox = {Pbxk_khewei, Pbx_kswh, Pbx_cw1, Pbx_cw2, Pbx_cw3}
        For k As Integer = 0 To 4
            s_pbx_show(digitpics(k), Val(digits(k).Text), True)
        Next
        Dim gos() As PictureBox = {Pbx_go1, Pbx_go2, Pbx_go3, Pbx_go4, Pbx_go5, Pbx_go6, Pbx_go7, Pbx_go8, Pbx_go9, Pbx_go10}
        Dim pbs() As PictureBox = {Pb1, Pb2, Pb3, Pb4, Pb5, Pb6, Pb7, Pb8, Pb9, Pb10}
        ' Each entered number is drawn twice, and every entry box is locked until reset re-enables
        ' it, so the saved predictions always match the shown draws.
        For k As Integer = 0 To 9
            s_pbx_show(gos(k), a(k), False)
            s_pbx_show(pbs(k), a(k), False)
            boxes(k).Enabled = False
        Next
        For Each per As Label In New Label() {per01, per02, per03, per04, per05, per06, per07, per08, per09, per10, per11, per12}
            per.Visible = True
        Next
        Gbox2.Enabled = True
        ' Disabling the button means one validated entry is saved once; reset clears the boxes,
        ' and filling all ten re-enables it.
        Btn_kill.Enabled = False

        ' The predictions go into period N's row of the history table.
        Me.TbTableAdapter.FillBy1(Me.K225DataSet.tb)
        ' The chosen period must already have a row in tb, since FindBysnID returns Nothing for a
        ' missing key and the assignments below would then fail.
        With K225DataSet.tb.FindBysnID(lb_save_sn.Text)
            ' Columns are addressed by position, so these indexes must match the column order of
            ' tb.
            .Item(2) = Lb_kfirst.Text
            .Item(4) = lb_kmiddle.Text
            .Item(6) = lb_kfanal.Text
            .Item(8) = lb_khewei.Text
            .Item(10) = lb_kswhe.Text
            .Item(12) = Lb_k24cha.Text
            .Item(14) = Lb_killa.Text & " " & Lb_killb.Text & " " & Lb_killc.Text
            .Item(17) = Lb_w1.Text & " " & Lb_w2.Text & " " & lb_w3.Text
            .Item(20) = lb_kzuhea1.Text & " " & lb_kzuhea2.Text
            .Item(22) = lb_kzuheb1.Text & " " & lb_kzuheb2.Text
            .Item(24) = lb_kzuhec1.Text & " " & lb_kzuhec2.Text
            .Item(26) = lb_com24.Text
        End With
        ' Writes the modified row back to the database through the table adapter.
        Me.TbTableAdapter.Update(Me.K225DataSet.tb)
    End Sub

    Private Sub Btn_data_re_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_data_re.Click
        For Each t As TextBox In f_tbxs()
            t.Text = ""
            t.Enabled = True
        Next
        For Each c As Control In Gbox2.Controls
            ' Hides every picture box and every control named "per…" inside Gbox2, undoing what
            ' the calculation made visible.
            If TypeOf c Is PictureBox Or c.Name.StartsWith("per") Then c.Visible = False
        Next
        For Each p As PictureBox In New PictureBox() {Pb1, Pb2, Pb3, Pb4, Pb5, Pb6, Pb7, Pb8, Pb9, Pb10}
            p.Visible = False
        Next
        Gbox2.Enabled = False
        s_chkcalresult_cln()
        s_cbx_station()
        T1.Focus()
    End Sub

    Private Sub Chk_cal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_cal_first.CheckedChanged, Chk_cal_mod.CheckedChanged, Chk_cal_end.CheckedChanged, Chk_cal_hewei.CheckedChanged, Chk_cal_swh.CheckedChanged, Chk_cal_24ca.CheckedChanged, Chk_cal_comwei.CheckedChanged, Chk_cal_killsn.CheckedChanged, Chk_cal_kzuhea.CheckedChanged, Chk_cal_kzuheb.CheckedChanged, Chk_cal_kzuhec.CheckedChanged, Chk_cal_com24.CheckedChanged
        ' All twelve check boxes share this handler and pass themselves on as sender.
        s_chkcalresult_sel(sender)
    End Sub

    Private Sub Chk_danma_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_01.CheckedChanged, Chk_02.CheckedChanged, Chk_03.CheckedChanged, Chk_04.CheckedChanged, Chk_05.CheckedChanged, Chk_06.CheckedChanged, Chk_07.CheckedChanged, Chk_08.CheckedChanged, Chk_09.CheckedChanged, Chk_10.CheckedChanged, Chk_11.CheckedChanged, _
            Chk_12.CheckedChanged, Chk_13.CheckedChanged, Chk_14.CheckedChanged, Chk_15.CheckedChanged, Chk_16.CheckedChanged, Chk_17.CheckedChanged, Chk_18.CheckedChanged, Chk_19.CheckedChanged, Chk_20.CheckedChanged, Chk_21.CheckedChanged, Chk_22.CheckedChanged
        s_cbx_danma(sender)
        s_cbxdefaultcln(1)
    End Sub

    Private Sub Cbx_range_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbx_fa.SelectedIndexChanged, Cbx_fb.SelectedIndexChanged, Cbx_ea.SelectedIndexChanged, Cbx_eb.SelectedIndexChanged, Cbx_ja.SelectedIndexChanged, cbx_jb.SelectedIndexChanged, cbx_da.SelectedIndexChanged, _
            Cbx_db.SelectedIndexChanged, Cbx_la.SelectedIndexChanged, Cbx_lb.SelectedIndexChanged, Cbx_wa.SelectedIndexChanged, Cbx_wb.SelectedIndexChanged, Cbx_aca.SelectedIndexChanged, Cbx_acb.SelectedIndexChanged
        s_cbxdefaultcln(1)
        s_cbx_station()
    End Sub

    Private Sub Btn_default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_default.Click
        s_cbxdefault()
    End Sub

    Private Sub Btn_cbxcln_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_cbxcln.Click
        s_cbxdefaultcln(0)
    End Sub

    Private Sub Btn_dadi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_dadi.Click
        s_cbxsel()
    End Sub

    Private Sub Tbx_result_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx_result.TextChanged
        ' Also fires when a file is opened into the box, so loaded text can be saved again.
        btn_sv.Enabled = Tbx_result.Text <> ""
    End Sub

    Private Sub btn_sv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sv.Click
        If SaveF1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' WriteAllText replaces any existing file with the result text.
            IO.File.WriteAllText(SaveF1.FileName, Tbx_result.Text)
        End If
    End Sub

    Private Sub Tool_open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_open.Click
        If Openf1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Tbx_result.Text = IO.File.ReadAllText(Openf1.FileName)
        End If
    End Sub

    Private Sub Tool_data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_data.Click
        data.Show()
    End Sub

    Private Sub Tool_web_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_web.Click
        ' On Windows the URL is handed straight to shell execute; on other platforms it goes
        ' through xdg-open.
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            Process.Start("http://www.updates.example/")
        Else
            ' Mono's shell-execute of a URL stops after finding xdg-open, so it is called directly.
            Process.Start("xdg-open", "http://www.updates.example/")
        End If
    End Sub

    Private Sub Tool_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_help.Click
        MsgBox("1. 选择要计算的期号;" & vbCrLf & _
               "2. 录入前两期(a、b)的开奖号码;" & vbCrLf & _
               "3. 按【算号/保存】,计算并保存本期的杀号与出号;" & vbCrLf & _
               "4. 对怀疑的结果打勾(最多二项);" & vbCrLf & _
               "5. 选择胆码(最多4个)与过滤范围,或按【推荐】;" & vbCrLf & _
               "6. 按【大底】得到投注大底,按【保存】存为文件;" & vbCrLf & _
               "7. 开奖后在【数据查询】中录入开奖号码,查看对错。", MsgBoxStyle.Information, "操作帮助")
    End Sub

    Private Sub Tool_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_about.Click
        ' The about box simply repeats the form's title text.
        MsgBox(Me.Text, MsgBoxStyle.Information, "关于...")
    End Sub

    Private Sub Fm1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The splash is the main form and only hidden: closing it ends the program.
        Splash.Close()
    End Sub

End Class
