''' <summary>
''' Drives the main window, mostly against a fresh history database. Choosing period 2009100, typing
''' the two previous draws into T1 to T10 and pressing kill computes predictions that are shown and
''' stored in that period's row, which Stored reads back. Other tests cover the entry's validation
''' messages, redo, the limits on doubt and core-number boxes, the range boxes, the 大底 button and
''' its filter, saving and opening a list, and the menu items. Answering and Choosing reply to
''' message boxes and file dialogs as a user would.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' T1 to T5 take draw a and T6 to T10 take draw b.
    ''' </summary>
    Private Shared Function Boxes(ByVal f As Fm1) As TextBox()
        Return New TextBox() {f.T1, f.T2, f.T3, f.T4, f.T5, f.T6, f.T7, f.T8, f.T9, f.T10}
    End Function

    ''' <summary>Chooses the period and types the two draws, a then b, into T1 to T10.</summary>
    Private Shared Sub Enter(ByVal f As Fm1, ByVal draws As String)
        ' The period is chosen first because the entry boxes are enabled only once one is
        ' selected.
        f.Cbx_qnum.SelectedItem = "2009100"
        Dim n() As String = draws.Split(" "c)
        For k As Integer = 0 To 9
            Boxes(f)(k).Text = n(k)
        Next
    End Sub

    <Fact>
    Public Sub KillComputesThePredictionsShowsThemAndStoresThemForThePeriod()
        NewDb()
        Using f As New Fm1()
            f.Show()
            Assert.False(f.T1.Enabled)
            f.Cbx_qnum.SelectedItem = "2009100"
            ' The labels name the two periods before the chosen one: 2009100 gives 2009099 for a
            ' and 2009098 for b.
            Assert.Equal("a.第 2009099 期:", f.Lb_qsn1.Text)
            Assert.Equal("b.第 2009098 期:", f.lb_qsn2.Text)
            Assert.True(f.T1.Enabled)
            f.T1.Text = "03"
            Assert.Same(f.T2, f.ActiveControl)
            ' After one box, redo is already on, but kill waits for all ten boxes; the tenth box
            ' moves the focus to kill.
            Assert.True(f.Btn_data_re.Enabled)
            Assert.False(f.Btn_kill.Enabled)
            Enter(f, "03 07 12 18 22 01 05 10 14 20")
            Assert.Same(f.Btn_kill, f.ActiveControl)
            Assert.Empty(Answering(AddressOf f.Btn_kill.PerformClick))

            Assert.True(f.Gbox2.Enabled)
            Assert.True(f.Pbx_killb.Visible)
            Assert.True(f.Pbx_go10.Visible)
            Assert.True(f.Pb1.Visible)
            Assert.True(f.per12.Visible)
            ' First, third and fifth of a; sum 62 and 3 + 22 end in 2 and 5; 18 - 7; kills a + b
            ' wrapped into 1 to 22; tails of b1, b3, b5; pairs a1 a2, a3 a4, b4 b5; both draws.
            Dim row As DataRow = Stored("2009100")
            ' With a = 03 07 12 18 22 and b = 01 05 10 14 20, the sum is 62, 3 + 22 = 25, and the
            ' tails of 01, 10 and 20 are 1, 0 and 0.
            Dim expected() As String = {"03", "12", "22", "2", "5", "11", "04 22 20", "1 0 0", "03 07", "12 18", "14 20", "03 07 12 18 22 01 05 10 14 20"}
            ' Indexes in tb order: kfirst, kmiddle, kend, khewei, ksouweihe, k24cha, knums, cwei,
            ' kzuhe1, kzuhe2, kzuhe3, comenum.
            Dim columns() As Integer = {2, 4, 6, 8, 10, 12, 14, 17, 20, 22, 24, 26}
            For k As Integer = 0 To 11
                Assert.Equal(expected(k), row(columns(k)))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' In these cases, 2x is not a number, 23 is above 22, 07 repeats, and 20 before 14 breaks the
    ''' rising order. Each one must leave Gbox2 disabled and kfirst empty.
    ''' </summary>
    <Theory>
    <InlineData("03 07 12 18 2x 01 05 10 14 20", "号码应为数字!")>
    <InlineData("03 07 12 18 22 19 20 21 22 23", "数字太大或太小")>
    <InlineData("03 07 07 18 22 01 05 10 14 20", "号码不会相等!")>
    <InlineData("03 07 12 18 22 01 05 10 20 14", "请按由小到大顺序录入!")>
    Public Sub AWrongDrawShowsItsMessageAndComputesNothing(ByVal draws As String, ByVal message As String)
        NewDb()
        Using f As New Fm1()
            f.Show()
            Enter(f, draws)
            Assert.Equal({message}, Answering(AddressOf f.Btn_kill.PerformClick))
            Assert.False(f.Gbox2.Enabled)
            Assert.Equal("", Stored("2009100")(2).ToString())
        End Using
    End Sub

    <Fact>
    Public Sub RedoClearsTheEntryForANewOne()
        NewDb()
        Using f As New Fm1()
            f.Show()
            Enter(f, "03 07 12 18 22 01 05 10 14 20")
            Answering(AddressOf f.Btn_kill.PerformClick)
            ' Ticking a doubt and filling the result first lets the test see that redo resets
            ' both.
            f.Chk_cal_first.Checked = True
            f.Tbx_result.Text = "01 02 03 04 05"
            f.Btn_data_re.PerformClick()
            For Each t As TextBox In Boxes(f)
                Assert.Equal("", t.Text)
                Assert.True(t.Enabled)
            Next
            Assert.False(f.Pbx_kfirst.Visible)
            Assert.False(f.Pb1.Visible)
            Assert.False(f.per01.Visible)
            Assert.False(f.Gbox2.Enabled)
            Assert.False(f.Chk_cal_first.Checked)
            Assert.Equal("", f.Tbx_result.Text)
            Assert.False(f.Btn_kill.Enabled)
            Assert.False(f.Btn_data_re.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AtMostTwoDoubtsAndFourCoreNumbersStayTicked()
        Using f As New Fm1()
            f.Show()
            ' Ticking can open a message box, so it runs inside Answering. The third doubt is
            ' refused with one message and its box unticked.
            Dim messages As List(Of String) = Answering(Sub()
                                                            f.Chk_cal_first.Checked = True
                                                            f.Chk_cal_com24.Checked = True
                                                            f.Chk_cal_end.Checked = True
                                                        End Sub)
            Assert.Single(messages)
            Assert.Contains("最多仅允许怀疑二项", messages(0))
            Assert.True(f.Chk_cal_com24.Checked)
            Assert.False(f.Chk_cal_end.Checked)

            messages = Answering(Sub()
                                     ' Four core numbers are allowed, so 22, ticked fifth, brings
                                     ' the message and stays unticked while 13 stays ticked.
                                     For Each c As CheckBox In {f.Chk_01, f.Chk_05, f.Chk_09, f.Chk_13, f.Chk_22}
                                         c.Checked = True
                                     Next
                                 End Sub)
            Assert.Single(messages)
            Assert.Contains("最多允许选定4个胆码", messages(0))
            Assert.True(f.Chk_13.Checked)
            Assert.False(f.Chk_22.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub RangeBoxesRecommendAndClearAll()
        Using f As New Fm1()
            f.Show()
            Assert.False(f.Btn_cbxcln.Enabled)
            f.Tbx_result.Text = "01 02 03 04 05"
            ' Choosing any range value empties the result list, resets the count to ? and enables
            ' clear-all.
            f.Cbx_la.SelectedIndex = 0
            Assert.True(f.Btn_cbxcln.Enabled)
            Assert.Equal("", f.Tbx_result.Text)
            Assert.Equal("?", f.Tbx_num.Text)

            ' The recommended values include 01 in Cbx_fa and 6 in Cbx_acb. Clear-all empties them
            ' and disables itself again.
            f.Btn_default.PerformClick()
            Assert.Equal("01", f.Cbx_fa.Text)
            Assert.Equal("6", f.Cbx_acb.Text)
            f.Btn_cbxcln.PerformClick()
            Assert.Equal("", f.Cbx_fa.Text)
            Assert.Equal("", f.Cbx_acb.Text)
            Assert.False(f.Btn_cbxcln.Enabled)

            ' A ticked core number alone enables clear-all, which then unticks it.
            f.Chk_07.Checked = True
            Assert.True(f.Btn_cbxcln.Enabled)
            f.Btn_cbxcln.PerformClick()
            Assert.False(f.Chk_07.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub BigBaseChecksEachRangePairThenEndsAtTheRegisteredEditionNotice()
        Using f As New Fm1()
            f.Show()
            ' A start tail value without an end brings the first message. An end below the start,
            ' 09 after 18, brings the second. With the defaults in, the button ends at the edition
            ' notice and writes no result.
            f.Cbx_ea.Text = "18"
            Assert.Equal({"提醒:" & vbCrLf & vbCrLf & "您选择了【尾号】的起始值," & vbCrLf & "请同时指定【尾号】的终止值!"}, Answering(AddressOf f.Btn_dadi.PerformClick))
            f.Cbx_eb.Text = "09"
            Assert.Contains("终止值应大于或等于起始值", Answering(AddressOf f.Btn_dadi.PerformClick).Single())
            f.Btn_default.PerformClick()
            Assert.Contains("注册版才能显示大底结果", Answering(AddressOf f.Btn_dadi.PerformClick).Single())
            Assert.Equal("", f.Tbx_result.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheListToAFileAndOpenReadsItBack()
        ' NewDb serves here only to make a fresh temporary folder.
        Dim file As String = Path.Combine(NewDb(), "bets.txt")
        Dim list As String = "01 02 03 04 05" & vbCrLf & "03 07 12 18 22" & vbCrLf
        Using f As New Fm1()
            f.Show()
            Assert.False(f.btn_sv.Enabled)
            f.Tbx_result.Text = list
            Assert.True(f.btn_sv.Enabled)
            ' Choosing types the path into the save dialog and accepts it. The file must then hold
            ' the list exactly, line breaks included.
            Choosing(f.SaveF1, file, AddressOf f.btn_sv.PerformClick)
            Assert.Equal(list, IO.File.ReadAllText(file))

            f.Tbx_result.Text = ""
            Assert.False(f.btn_sv.Enabled)
            Choosing(f.Openf1, file, AddressOf f.Tool_open.PerformClick)
            Assert.Equal(list, f.Tbx_result.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HomePageHelpAndAboutOpenWhatTheyName()
        Dim log As String = Path.Combine(NewDb(), "xdg-open.log")
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        ' The stubs folder goes first on PATH and XDG_OPEN_LOG names its log, so the address
        ' opened by the home page item can be read back. Pump waits up to 5 seconds for the log
        ' file.
        Environment.SetEnvironmentVariable("PATH", Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs")) & ":" & Environment.GetEnvironmentVariable("PATH"))
        Using f As New Fm1()
            f.Show()
            f.Tool_web.PerformClick()
            Pump(5000, Function() IO.File.Exists(log))
            Assert.Equal("http://www.updates.example/", IO.File.ReadAllText(log).Trim())
            Assert.Contains("数据查询", Answering(AddressOf f.Tool_help.PerformClick).Single())
            Assert.Equal({"大亨体彩22选5算号器 v5.50"}, Answering(AddressOf f.Tool_about.PerformClick))
        End Using
    End Sub

    ' The filters behind 大底 over five candidate rows, r1 to r5, each case setting one rule: the
    ' other labels and boxes are left so that they reject nothing.
    <Theory>
    <InlineData("none", "1 2 3 4 5")>
    <InlineData("core", "1 4")>
    <InlineData("kills", "1 3 4 5")>
    <InlineData("first", "2 4")>
    <InlineData("first doubted", "1 2 4")>
    <InlineData("odd", "1 2 3")>
    <InlineData("big", "2 3")>
    <InlineData("runs", "2 3 4 5")>
    <InlineData("tails", "2 5")>
    <InlineData("ac", "2 3")>
    <InlineData("pair", "1 3 4 5")>
    <InlineData("pair doubted", "1 2 3 4 5")>
    <InlineData("tail digits", "5")>
    <InlineData("come", "2 3 4")>
    Public Sub BigBaseFiltersRejectTheRowsTheirRuleNames(ByVal rule As String, ByVal kept As String)
        Dim rows()() As Integer = {New Integer() {1, 2, 3, 4, 5}, New Integer() {3, 7, 12, 18, 22}, New Integer() {5, 10, 15, 20, 21}, New Integer() {2, 4, 6, 8, 10}, New Integer() {11, 13, 17, 19, 21}}
        Using f As New Fm1()
            For k As Integer = 0 To 4
                ' Each candidate is added with its index, five numbers and a trailing 0.
                f.Dview.Rows.Add(k + 1, rows(k)(0), rows(k)(1), rows(k)(2), rows(k)(3), rows(k)(4), 0)
            Next
            ' Tails 1, 2 and 0, and 2 to 4 of the ten numbers, in every row.
            f.Lb_w1.Text = "1"
            f.Lb_w2.Text = "2"
            f.lb_w3.Text = "0"
            f.lb_com24.Text = "01 02 07 12 10 15 04 06 11 13"
            ' Worked case for odd, one to three odd numbers: rows 1, 2 and 3 have 3, 2 and 3 odd
            ' numbers and stay. Row 4 has none and row 5 has five, so both go.
            Select Case rule
                Case "core" : f.Chk_04.Checked = True : f.Chk_09.Checked = True
                Case "kills" : f.Lb_killa.Text = "03" : f.Lb_killb.Text = "12" : f.Lb_killc.Text = "21"
                Case "first", "first doubted"
                    f.Lb_kfirst.Text = "01" : f.lb_kmiddle.Text = "15" : f.lb_kfanal.Text = "21"
                    f.Chk_cal_first.Checked = rule = "first doubted"
                Case "odd" : f.Cbx_ja.Text = "1" : f.cbx_jb.Text = "3"
                Case "big" : f.cbx_da.Text = "2" : f.Cbx_db.Text = "3"
                Case "runs" : f.Cbx_la.Text = "0" : f.Cbx_lb.Text = "1"
                Case "tails" : f.Cbx_wa.Text = "4" : f.Cbx_wb.Text = "4"
                Case "ac" : f.Cbx_aca.Text = "3" : f.Cbx_acb.Text = "4"
                Case "pair", "pair doubted"
                    f.lb_kzuhea1.Text = "03" : f.lb_kzuhea2.Text = "07"
                    f.Chk_cal_kzuhea.Checked = rule = "pair doubted"
                Case "tail digits" : f.Lb_w1.Text = "9" : f.Lb_w2.Text = "9" : f.lb_w3.Text = "9"
                Case "come" : f.lb_com24.Text = "01 02 03 04 05 07 12 10 15 11"
            End Select
            ' Calls the filter routine directly, with no button press.
            f.S_dadi_guolu()

            Dim expected As String = ""
            For Each r As String In kept.Split(" "c)
                ' Each kept row becomes its two-digit numbers joined by spaces plus CRLF; kept 1 4
                ' gives 01 02 03 04 05 and 02 04 06 08 10.
                expected &= String.Join(" ", Array.ConvertAll(rows(r - 1), Function(n) n.ToString("00"))) & vbCrLf
            Next
            Assert.Equal(expected, f.Tbx_result.Text)
            ' The count box shows how many rows stayed.
            Assert.Equal(kept.Split(" "c).Length.ToString(), f.Tbx_num.Text)
        End Using
    End Sub
End Class
