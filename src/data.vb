Partial Public Class data
    Inherits System.Windows.Forms.Form

    'フォームロード
    Private Sub data_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is filled before the grid styles are set, so the grid opens with the stored
        ' records already loaded.
        Me.TbTableAdapter.FillBy1(Me.K225DataSet.tb)
        ' Image columns draw a placeholder picture for null cells; a NullValue of Nothing draws
        ' those cells blank instead.
        Me.TbDataGridView.RowsDefaultCellStyle.NullValue = Nothing
        ' These styles act only on the form's own painting, not the grid's. AllPaintingInWmPaint
        ' takes effect only when UserPaint is also set.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        Icon = My.Resources.k225

        s_btn_releas(1)
        ' Focus starts on the combo box, so the period is chosen before any numbers are typed.
        Cbx_d_qnum.Select()
    End Sub

    Private Sub Cbx_d_qnum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbx_d_qnum.SelectedIndexChanged
        s_d_tbx_condition(1)
    End Sub

    Private Sub Tbxd1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx_d_r1.TextChanged
        ' Once the box holds MaxLength characters, focus moves to the next box. SelectAll before
        ' the move lets new typing replace a number already there.
        If Tbx_d_r1.TextLength = Tbx_d_r1.MaxLength Then
            If Tbx_d_r2.Text <> "" Then
                Tbx_d_r2.SelectAll()
            End If
            Tbx_d_r2.Focus()
        End If
        ' This runs on every change, after any focus move above.
        s_d_tbx_condition(5)
    End Sub

    Private Sub Tbxd2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx_d_r2.TextChanged
        If Tbx_d_r2.TextLength = Tbx_d_r2.MaxLength Then
            If Tbx_d_r3.Text <> "" Then
                Tbx_d_r3.SelectAll()
            End If
            Tbx_d_r3.Focus()
        End If
        s_d_tbx_condition(5)
    End Sub

    Private Sub Tbxd3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx_d_r3.TextChanged
        If Tbx_d_r3.TextLength = Tbx_d_r3.MaxLength Then
            If Tbx_d_r4.Text <> "" Then
                Tbx_d_r4.SelectAll()
            End If
            Tbx_d_r4.Focus()
        End If
        s_d_tbx_condition(5)
    End Sub

    Private Sub Tbxd4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx_d_r4.TextChanged
        If Tbx_d_r4.TextLength = Tbx_d_r4.MaxLength Then
            If Tbx_d_r5.Text <> "" Then
                Tbx_d_r5.SelectAll()
            End If
            Tbx_d_r5.Focus()
        End If
        s_d_tbx_condition(5)
    End Sub

    Private Sub Tbxd5(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx_d_r5.TextChanged
        ' Runs before the focus move here: the save button takes focus only once it is enabled.
        s_d_tbx_condition(5)
        If Tbx_d_r5.TextLength = Tbx_d_r5.MaxLength Then
            ' The last box sends focus to the save button rather than back to the first box.
            Btn_d_sv.Focus()
        End If
    End Sub

'-----------------自動採点-------------------------

    '首位

    Public Sub s_yn_kfirst()
        ' Column 1 holds the draw, column 2 the predicted first number and column 3 its mark.
        ' DBNull.ToString gives "", so a null cell counts as empty. An empty table skips the loop.
        For i = 0 To K225DataSet.tb.Rows.Count - 1
            ' The four tests exclude each other and cover every case, so column 3 is rewritten for
            ' every row on each run.
            If K225DataSet.tb.Rows(i).Item(1).ToString = "" And K225DataSet.tb.Rows(i).Item(2).ToString = "" Then
                K225DataSet.tb.Rows(i).Item(3) = ""
            End If
            ' A prediction with no draw cannot be compared and is marked "?".
            If K225DataSet.tb.Rows(i).Item(1).ToString = "" And K225DataSet.tb.Rows(i).Item(2).ToString <> "" Then
                K225DataSet.tb.Rows(i).Item(3) = "?"
            End If
            ' A blank prediction leaves the mark blank even when the draw is in.
            If K225DataSet.tb.Rows(i).Item(1).ToString <> "" And K225DataSet.tb.Rows(i).Item(2).ToString = "" Then
                K225DataSet.tb.Rows(i).Item(3) = ""
            End If
            If K225DataSet.tb.Rows(i).Item(1).ToString <> "" And K225DataSet.tb.Rows(i).Item(2).ToString <> "" Then
                ' Mid is 1-based and takes characters 1–2 of the draw. A one-character draw yields
                ' just that character, and Mid never raises.
                If K225DataSet.tb.Rows(i).Item(2).ToString = Mid(K225DataSet.tb.Rows(i).Item(1).ToString, 1, 2) Then
                    K225DataSet.tb.Rows(i).Item(3) = "×"
                Else
                    K225DataSet.tb.Rows(i).Item(3) = "√"
                End If
            End If
        Next i
    End Sub

    '中位

    Public Sub s_yn_kmiddle()
        ' These are the same rules as s_yn_kfirst, applied to prediction column 4 and mark column 5.
        For i = 0 To K225DataSet.tb.Rows.Count - 1
            If K225DataSet.tb.Rows(i).Item(1).ToString = "" And K225DataSet.tb.Rows(i).Item(4).ToString = "" Then
                K225DataSet.tb.Rows(i).Item(5) = ""
            End If
            If K225DataSet.tb.Rows(i).Item(1).ToString = "" And K225DataSet.tb.Rows(i).Item(4).ToString <> "" Then
                K225DataSet.tb.Rows(i).Item(5) = "?"
            End If
            If K225DataSet.tb.Rows(i).Item(1).ToString <> "" And K225DataSet.tb.Rows(i).Item(4).ToString = "" Then
                K225DataSet.tb.Rows(i).Item(5) = ""
            End If
            If K225DataSet.tb.Rows(i).Item(1).ToString <> "" And K225DataSet.tb.Rows(i).Item(4).ToString <> "" Then
                ' This compares characters 7–8 of the draw. A draw shorter than 7 gives "", which
                ' never equals a non-empty prediction, so such rows always take the second branch.
                If K225DataSet.tb.Rows(i).Item(4).ToString = Mid(K225DataSet.tb.Rows(i).Item(1).ToString, 7, 2) Then
                    K225DataSet.tb.Rows(i).Item(5) = "×"
                Else
                    K225DataSet.tb.Rows(i).Item(5) = "√"
                End If
            End If
        Next i
    End Sub

    '尾位

    Public Sub s_yn_kend()
        ' These are the same rules again, applied to prediction column 6 and mark column 7.
        For i = 0 To K225DataSet.tb.Rows.Count - 1
            If K225DataSet.tb.Rows(i).Item(1).ToString = "" And K225DataSet.tb.Rows(i).Item(6).ToString = "" Then
                K225DataSet.tb.Rows(i).Item(7) = ""
            End If
            If K225DataSet.tb.Rows(i).Item(1).ToString = "" And K225DataSet.tb.Rows(i).Item(6).ToString <> "" Then
                K225DataSet.tb.Rows(i).Item(7) = "?"
            End If
            If K225DataSet.tb.Rows(i).Item(1).ToString <> "" And K225DataSet.tb.Rows(i).Item(6).ToString = "" Then
                K225DataSet.tb.Rows(i).Item(7) = ""
            End If
            If K225DataSet.tb.Rows(i).Item(1).ToString <> "" And K225DataSet.tb.Rows(i).Item(6).ToString <> "" Then
                ' This compares characters 13–14 of the draw. For example, the draw
                ' "03 07 12 18 22" gives "22".
                If K225DataSet.tb.Rows(i).Item(6).ToString = Mid(K225DataSet.tb.Rows(i).Item(1).ToString, 13, 2) Then
                    K225DataSet.tb.Rows(i).Item(7) = "×"
                Else
                    K225DataSet.tb.Rows(i).Item(7) = "√"
                End If
            End If
        Next i
    End Sub

    '和尾、首尾合、二四差、杀号、出尾、组合

    ' s_yn_kfirst's cases for prediction column c and mark column m: True when the row holds both a
    ' draw and a prediction, which the caller then compares; otherwise the mark is "?" for a
    ' prediction without a draw and "" else.
    Private Function f_yn_both(ByVal i As Integer, ByVal c As Integer, ByVal m As Integer) As Boolean
        If K225DataSet.tb.Rows(i).Item(1).ToString <> "" And K225DataSet.tb.Rows(i).Item(c).ToString <> "" Then
            Return True
        ElseIf K225DataSet.tb.Rows(i).Item(1).ToString = "" And K225DataSet.tb.Rows(i).Item(c).ToString <> "" Then
            K225DataSet.tb.Rows(i).Item(m) = "?"
        Else
            K225DataSet.tb.Rows(i).Item(m) = ""
        End If
        Return False
    End Function

    ' The five drawn numbers of row i; number k starts at character 3k-2 of column 1.
    Private Function f_award(ByVal i As Integer) As Integer()
        Dim n(4) As Integer
        For k = 0 To 4
            n(k) = Val(Mid(K225DataSet.tb.Rows(i).Item(1).ToString, 3 * k + 1, 2))
        Next
        Return n
    End Function

    ' How many of the values listed in column c ("03 11 19") the draw holds, each listed value counted
    ' once; with digits, how many of the listed digits ("3 7 9") end some drawn number.
    Private Function f_yn_count(ByVal i As Integer, ByVal c As Integer, ByVal digits As Boolean) As Integer
        Dim n() As Integer = f_award(i)
        Dim count As Integer = 0
        For Each v As String In Split(K225DataSet.tb.Rows(i).Item(c).ToString, " ")
            For k = 0 To 4
                If (digits And n(k) Mod 10 = Val(v)) Or (Not digits And n(k) = Val(v)) Then
                    count += 1
                    Exit For
                End If
            Next k
        Next
        Return count
    End Function

    ' Marks column m "×" where the prediction in column c equals the value that f gives for the draw.
    Private Sub s_yn_value(ByVal c As Integer, ByVal m As Integer, ByVal f As Func(Of Integer(), Integer))
        For i = 0 To K225DataSet.tb.Rows.Count - 1
            If f_yn_both(i, c, m) Then
                If Val(K225DataSet.tb.Rows(i).Item(c).ToString) = f(f_award(i)) Then
                    K225DataSet.tb.Rows(i).Item(m) = "×"
                Else
                    K225DataSet.tb.Rows(i).Item(m) = "√"
                End If
            End If
        Next i
    End Sub

    Public Sub s_yn_khewei()
        ' The last digit of the sum of the five numbers.
        s_yn_value(8, 9, Function(n) (n(0) + n(1) + n(2) + n(3) + n(4)) Mod 10)
    End Sub

    Public Sub s_yn_ksouweihe()
        ' The last digit of the first number plus the fifth.
        s_yn_value(10, 11, Function(n) (n(0) + n(4)) Mod 10)
    End Sub

    Public Sub s_yn_k24cha()
        ' The fourth number less the second.
        s_yn_value(12, 13, Function(n) n(3) - n(1))
    End Sub

    Public Sub s_yn_knum()
        ' Column 15 holds how many of the three kill numbers came; 0 or 1 is right.
        For i = 0 To K225DataSet.tb.Rows.Count - 1
            If f_yn_both(i, 14, 16) Then
                Dim count As Integer = f_yn_count(i, 14, False)
                K225DataSet.tb.Rows(i).Item(15) = count
                K225DataSet.tb.Rows(i).Item(16) = IIf(count < 2, "√", "×")
            End If
        Next i
    End Sub

    Public Sub s_yn_cwei()
        ' Column 18 holds how many of the three digits end a drawn number; 1 or more is right.
        For i = 0 To K225DataSet.tb.Rows.Count - 1
            If f_yn_both(i, 17, 19) Then
                Dim count As Integer = f_yn_count(i, 17, True)
                K225DataSet.tb.Rows(i).Item(18) = count
                K225DataSet.tb.Rows(i).Item(19) = IIf(count > 0, "√", "×")
            End If
        Next i
    End Sub

    ' A pair in column c is wrong when both its numbers came.
    Private Sub s_yn_kzuhe(ByVal c As Integer, ByVal m As Integer)
        For i = 0 To K225DataSet.tb.Rows.Count - 1
            If f_yn_both(i, c, m) Then
                K225DataSet.tb.Rows(i).Item(m) = IIf(f_yn_count(i, c, False) = 2, "×", "√")
            End If
        Next i
    End Sub

    Public Sub s_yn_kzuhe1()
        s_yn_kzuhe(20, 21)
    End Sub

    Public Sub s_yn_kzuhe2()
        s_yn_kzuhe(22, 23)
    End Sub

    Public Sub s_yn_kzuhe3()
        s_yn_kzuhe(24, 25)
    End Sub

End Class
