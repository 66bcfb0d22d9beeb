' Applies three row filters to the grid Dview, whose cells 1 to 5 hold a row's five numbers and
' whose cell 6 counts how many tests that row has failed. Each Sub reads its limits from form
' controls, scans every row and adds one to cell 6 per failed test. The counts therefore add up
' across Subs, and they can run in any order. Cell 6 is only incremented here, never cleared.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

#Region " AC值、组合、综合过滤 "
    Public Sub s_cal_ac()
        ' Empty text also equals Nothing in a VB string comparison, so this filter does nothing
        ' until both bounds are chosen.
        If Cbx_aca.Text = Nothing Or Cbx_acb.Text = Nothing Then Exit Sub
        Dim ia As Integer, ib As Integer
        ia = Val(Cbx_aca.Text) : ib = Val(Cbx_acb.Text)
        Dim ll, i1, i2, i3 As Integer
        For ll = 0 To Dview.RowCount - 1
            Dim bag As New VB.Collection, ac As Integer
            ' Pairing i1 < i2 over cells 1 to 5 yields ten distinct pairs, so bag holds ten
            ' differences; e.g. 1,3,6,10,15 gives 2,5,9,14,3,7,12,4,9,5.
            For i1 = 1 To 4
                For i2 = 2 To 5
                    If i1 < i2 Then
                        bag.Add(Math.Abs(Val(Dview.Rows(ll).Cells(i1).Value) - Val(Dview.Rows(ll).Cells(i2).Value)))
                    End If
                Next
            Next
            Dim diffs() As Integer : ReDim diffs(bag.Count - 1)
            For i3 = 0 To bag.Count - 1
                ' VB.Collection is 1-based, hence the i3 + 1 offset.
                diffs(i3) = bag(i3 + 1)
            Next
            ac = F_sort_delditto(diffs).count - 4
            ' The range ia to ib is inclusive; a value outside it counts as one failure.
            If ac < ia Or ac > ib Then Dview.Rows(ll).Cells(6).Value = Dview.Rows(ll).Cells(6).Value + 1
        Next
    End Sub

    Public Sub s_cal_zuheabc()
        Dim ll, i3, hitsA, hitsB, hitsC As Integer
        Dim a1, a2, b1, b2, c1, c2 As Integer
        a1 = Val(lb_kzuhea1.Text) : a2 = Val(lb_kzuhea2.Text)
        b1 = Val(lb_kzuheb1.Text) : b2 = Val(lb_kzuheb2.Text)
        c1 = Val(lb_kzuhec1.Text) : c2 = Val(lb_kzuhec2.Text)
        For ll = 0 To Dview.RowCount - 1
            hitsA = 0 : hitsB = 0 : hitsC = 0
            For i3 = 1 To 5
                ' A cell equal to both members of a pair still counts once, because the tests are
                ' joined by Or.
                If Val(Dview.Rows(ll).Cells(i3).Value) = a1 Or Val(Dview.Rows(ll).Cells(i3).Value) = a2 Then hitsA = hitsA + 1
                If Val(Dview.Rows(ll).Cells(i3).Value) = b1 Or Val(Dview.Rows(ll).Cells(i3).Value) = b2 Then hitsB = hitsB + 1
                If Val(Dview.Rows(ll).Cells(i3).Value) = c1 Or Val(Dview.Rows(ll).Cells(i3).Value) = c2 Then hitsC = hitsC + 1
            Next
            ' Only exactly two hits fail; e.g. pair 3 and 7 against 3,5,7,9,11 gives hitsA = 2 and
            ' adds one, while a single hit adds nothing.
            If Chk_cal_kzuhea.Checked = False AndAlso hitsA = 2 Then Dview.Rows(ll).Cells(6).Value = Dview.Rows(ll).Cells(6).Value + 1
            If Chk_cal_kzuheb.Checked = False AndAlso hitsB = 2 Then Dview.Rows(ll).Cells(6).Value = Dview.Rows(ll).Cells(6).Value + 1
            If Chk_cal_kzuhec.Checked = False AndAlso hitsC = 2 Then Dview.Rows(ll).Cells(6).Value = Dview.Rows(ll).Cells(6).Value + 1
        Next
    End Sub

    Public Sub s_cal_comweisn()
        Dim w1, w2, w3, i As Integer
        w1 = Val(Lb_w1.Text)
        w2 = Val(Lb_w2.Text)
        w3 = Val(lb_w3.Text)
        Dim com24(9) As Integer
        ' lb_com24 is read as ten two-character fields starting at 1, 4, 7 and so on up to 28, one
        ' separator character apart; a shorter text leaves the later entries at 0.
        com24(0) = Val(Mid(lb_com24.Text, 1, 2))
        com24(1) = Val(Mid(lb_com24.Text, 4, 2))
        com24(2) = Val(Mid(lb_com24.Text, 7, 2))
        com24(3) = Val(Mid(lb_com24.Text, 10, 2))
        com24(4) = Val(Mid(lb_com24.Text, 13, 2))
        com24(5) = Val(Mid(lb_com24.Text, 16, 2))
        com24(6) = Val(Mid(lb_com24.Text, 19, 2))
        com24(7) = Val(Mid(lb_com24.Text, 22, 2))
        com24(8) = Val(Mid(lb_com24.Text, 25, 2))
        com24(9) = Val(Mid(lb_com24.Text, 28, 2))
        Dim ll, hits, i2, tails As Integer
        For ll = 0 To Dview.RowCount - 1
            hits = 0
            tails = 0
            For i2 = 1 To 5
                For i = 0 To 9
                    ' A number listed twice in com24 is counted twice.
                    If Val(Dview.Rows(ll).Cells(i2).Value) = com24(i) Then
                        hits = hits + 1
                    End If
                Next
                ' Subtracting Int(v / 10) * 10 leaves the last digit: 27 gives 27 - 20 = 7.
                If Val(Dview.Rows(ll).Cells(i2).Value) - Int(Val(Dview.Rows(ll).Cells(i2).Value) / 10) * 10 = w1 _
                    Or Val(Dview.Rows(ll).Cells(i2).Value) - Int(Val(Dview.Rows(ll).Cells(i2).Value) / 10) * 10 = w2 _
                    Or Val(Dview.Rows(ll).Cells(i2).Value) - Int(Val(Dview.Rows(ll).Cells(i2).Value) / 10) * 10 = w3 Then
                    tails = tails + 1
                End If
            Next
            ' A row fails when no last digit matches w1, w2 or w3, and separately when its list
            ' matches fall outside 2 to 4.
            If Chk_cal_comwei.Checked = False And tails = 0 Then Dview.Rows(ll).Cells(6).Value = Dview.Rows(ll).Cells(6).Value + 1
            If Chk_cal_com24.Checked = False And (hits < 2 Or hits > 4) Then Dview.Rows(ll).Cells(6).Value = Dview.Rows(ll).Cells(6).Value + 1
        Next
    End Sub
#End Region
End Class
