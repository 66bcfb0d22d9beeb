''' <summary>
''' Drives the data window against a fresh history database built by NewDb, with period 2009100
''' seeded through Store by column index. Each test shows the window, clicks its view buttons or
''' types a draw, then checks grid cells, labels and what Stored reads back. Answering replies to
''' message boxes and returns their texts, so a test can require none, one or a given message. The
''' mark-rule theory instead works on a row added straight to the window's data set.
''' </summary>
Public Class DataWindowTests

    ' Period 2009100 is the sixteenth row of the table.
    Private Const Row As Integer = 15

    ''' <summary>
    ''' Splits the draw on spaces and types the first five parts into r1 to r5, stripping
    ''' underscores: "03 07 12 18 _" leaves r5 empty. The draw needs at least five parts.
    ''' </summary>
    Private Shared Sub Type(ByVal d As data, ByVal draw As String)
        Dim boxes() As TextBox = {d.Tbx_d_r1, d.Tbx_d_r2, d.Tbx_d_r3, d.Tbx_d_r4, d.Tbx_d_r5}
        Dim n() As String = draw.Split(" "c)
        For k As Integer = 0 To 4
            boxes(k).Text = n(k).Replace("_", "")
        Next
    End Sub

    <Fact>
    Public Sub OpensFromTheMainWindowWithTheStoredPeriodsInTheUsualView()
        NewDb()
        ' Pairs of column index and value: award, kfirst 03 and kmiddle 11. The first drawn number
        ' equals kfirst, so cell 3 shows ×; the third number, 12, differs from 11, so cell 5 shows
        ' √.
        Store("2009100", 1, "03 07 12 18 22", 2, "03", 4, "11")
        Using f As New Fm1()
            f.Show()
            f.Tool_data.PerformClick()
            ' The menu item shows the project's default data instance, so the test takes it from
            ' there and closes it in Finally so it does not stay open for later tests.
            Dim d As data = DORTARIA.My.MyProject.Forms.data
            Try
                Assert.True(d.Visible)
                ' Equals the 91 periods the fresh database holds.
                Assert.Equal(91, d.TbDataGridView.Rows.Count)
                Assert.Equal("2009100", d.TbDataGridView.Rows(Row).Cells(0).Value)
                Assert.False(d.Btn_d_changgui.Enabled)
                Assert.True(d.lb_d_kfirst.Visible)
                Assert.False(d.TbDataGridView.Columns(20).Visible)
                Assert.Equal("×", d.TbDataGridView.Rows(Row).Cells(3).Value)
                Assert.Equal("√", d.TbDataGridView.Rows(Row).Cells(5).Value)
            Finally
                d.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub EachViewButtonShowsItsLabelsColumnsAndCells()
        NewDb()
        ' kzuhe1 is 03 07, and both numbers are drawn, so cell 21 expects ×.
        Store("2009100", 1, "03 07 12 18 22", 20, "03 07")
        Using d As New data()
            d.Show()
            Dim cells As DataGridViewCellCollection = d.TbDataGridView.Rows(Row).Cells

            d.Btn_d_kzuhe.PerformClick()
            Assert.False(d.Btn_d_kzuhe.Enabled)
            Assert.True(d.lb_d_kzuhe1.Visible)
            Assert.False(d.lb_d_kfirst.Visible)
            Assert.True(d.TbDataGridView.Columns(20).Visible)
            Assert.False(d.TbDataGridView.Columns(2).Visible)
            Assert.Equal("×", cells(21).Value)

            ' The sum 62 ends in 2: only the 2 cell of 0 to 9 holds an image.
            d.Btn_d_wei.PerformClick()
            ' Tail columns start at 39 for digit 0, so cell 41 is digit 2 and cell 40 is digit 1.
            Assert.True(d.Lb_zshi0.Visible)
            Assert.True(d.TbDataGridView.Columns(39).Visible)
            Assert.False(d.TbDataGridView.Columns(20).Visible)
            Assert.NotNull(cells(41).Value)
            Assert.Null(cells(40).Value)

            ' 03 + 22 = 25 ends in 5.
            d.btn_d_swh.PerformClick()
            ' Here digit 0 is column 71, so tail 5 is cell 76 and tail 4 is cell 75.
            Assert.True(d.lb_zshi_sw0.Visible)
            Assert.True(d.TbDataGridView.Columns(71).Visible)
            Assert.NotNull(cells(76).Value)
            Assert.Null(cells(75).Value)

            ' Every number gets its image in the row of a draw; a row without a draw gets none.
            d.btn_d_award.PerformClick()
            Assert.True(d.lb_z01.Visible)
            Assert.True(d.TbDataGridView.Columns(49).Visible)
            Assert.False(d.TbDataGridView.Columns(71).Visible)
            ' Number n sits in column 48 + n, so cell 49 is 01 and cell 51 is 03. Row 14, the
            ' period before, was never given a draw.
            Assert.NotNull(cells(49).Value)
            Assert.NotNull(cells(51).Value)
            Assert.Null(d.TbDataGridView.Rows(Row - 1).Cells(49).Value)

            d.Btn_d_changgui.PerformClick()
            Assert.True(d.lb_d_kfirst.Visible)
            Assert.False(d.lb_z01.Visible)
        End Using
    End Sub

    ''' <summary>The program's resources, with each image a new 1×1 image tagged with its name.</summary>
    Private Class NamedImages
        Inherits Global.System.Resources.ResourceManager
        Public Sub New()
            MyBase.New("DORTARIA.Resources", GetType(data).Assembly)
        End Sub
        Public Overrides Function GetObject(ByVal name As String, ByVal culture As Globalization.CultureInfo) As Object
            Dim o As Object = MyBase.GetObject(name, culture)
            ' Bitmaps come back as a fresh 1×1 image whose Tag is the resource name, so a test can
            ' tell which image a cell got without comparing pixels. Other resources pass through
            ' unchanged.
            Return If(TypeOf o Is Drawing.Bitmap, New Drawing.Bitmap(1, 1) With {.Tag = name}, o)
        End Function
    End Class

    <Fact>
    Public Sub TheMissViewShowsTheImageOfEachMissCount()
        NewDb()
        ' Replaces the generated Resources class's private shared manager with NamedImages.
        ' Finally puts Nothing back, so the next lookup builds the program's own manager again.
        Dim images As Reflection.FieldInfo = GetType(Global.DORTARIA.My.Resources.Resources).GetField("resourceMan", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic)
        images.SetValue(Nothing, New NamedImages())
        Try
            Using d As New data()
                d.Show()
                ' Every row gets 01 02 03 04 05, so number 8 is never drawn and its miss count
                ' grows by one per row. Cell 8 + 48 is its column; row 46 gives 14 + 46 = 60.
                For Each r As DataRow In d.K225DataSet.tb.Rows
                    r(1) = "01 02 03 04 05"
                Next
                d.btn_d_award.PerformClick()
                ' Number 8 has missed 13 periods before the first row, so row h shows 14 + h.
                Assert.Equal("k34", CType(d.TbDataGridView.Rows(20).Cells(8 + 48).Value, Drawing.Image).Tag)
                Assert.Equal("k60", CType(d.TbDataGridView.Rows(46).Cells(8 + 48).Value, Drawing.Image).Tag)
            End Using
        Finally
            images.SetValue(Nothing, Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub EnteringARealDrawStoresItAndEveryMark()
        NewDb()
        ' After saving, the draw's 03 equals kfirst, so column 3 gets ×. None of 04 21 20 is
        ' drawn, so knum_how is 0 with √. Two of the ten comenum numbers, 03 and 07, come up, so
        ' cnums is 2 with √.
        Store("2009100", 2, "03", 14, "04 21 20", 26, "03 07 01 02 04 05 06 08 09 10")
        Using d As New data()
            d.Show()
            ' Choosing a period enables the boxes. Two digits move the focus to the next box, and
            ' the fifth box moves it to save.
            d.Cbx_d_qnum.SelectedItem = "2009100"
            Assert.True(d.Tbx_d_r1.Enabled)
            Assert.False(d.Btn_d_sv.Enabled)
            d.Tbx_d_r1.Text = "03"
            Assert.Same(d.Tbx_d_r2, d.ActiveControl)
            Type(d, "03 07 12 18 22")
            Assert.Same(d.Btn_d_sv, d.ActiveControl)
            Assert.Empty(Answering(AddressOf d.Btn_d_sv.PerformClick))

            Dim saved As DataRow = Stored("2009100")
            Assert.Equal("03 07 12 18 22", saved(1))
            Assert.Equal("×", saved(3))
            Assert.Equal("0", saved(15))
            Assert.Equal("√", saved(16))
            Assert.Equal("2", saved(27))
            Assert.Equal("√", saved(28))
            Assert.Equal("03 07 12 18 22", d.TbDataGridView.Rows(Row).Cells(1).Value)
            Assert.Equal("", d.Tbx_d_r1.Text)
            Assert.False(d.Tbx_d_r1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ADrawForAPeriodThatHasOneIsOverwrittenOnlyWhenConfirmed()
        NewDb()
        Store("2009100", 1, "01 02 03 04 05")
        Using d As New data()
            d.Show()
            ' Cancel comes first and keeps the stored draw; OK then overwrites it. Each time the
            ' overwrite question is the only message.
            For Each ok As Boolean In {False, True}
                d.Cbx_d_qnum.SelectedItem = "2009100"
                Type(d, "03 07 12 18 22")
                Dim messages As List(Of String) = Answering(AddressOf d.Btn_d_sv.PerformClick, ok)
                Assert.Single(messages)
                Assert.Contains("新结果会覆盖旧的", messages(0))
                Assert.Equal(If(ok, "03 07 12 18 22", "01 02 03 04 05"), Stored("2009100")(1))
            Next
        End Using
    End Sub

    <Theory>
    <InlineData("", "03 07 12 18 22", "请先选择一个期号!")>
    <InlineData("2009100", "03 07 12 18 _", "数据不能为空!")>
    <InlineData("2009100", "03 07 12 18 2x", "号码应为数字!")>
    <InlineData("2009100", "00 07 12 18 22", "数字太大或太小")>
    <InlineData("2009100", "03 07 07 18 22", "号码不会相等!")>
    <InlineData("2009100", "03 12 07 18 22", "请按由小到大顺序录入!")>
    Public Sub AWrongDrawShowsItsMessageAndStoresNothing(ByVal period As String, ByVal draw As String, ByVal message As String)
        NewDb()
        Using d As New data()
            d.Show()
            d.Cbx_d_qnum.SelectedItem = "2009100"
            Type(d, draw)
            ' The period is chosen first because the boxes are enabled only while one is selected.
            ' It is then deselected so validation sees no period.
            If period = "" Then d.Cbx_d_qnum.SelectedIndex = -1
            ' Calls the validation routine directly and expects exactly this one message.
            Assert.Equal({message}, Answering(AddressOf d.s_d_input_verification))
            ' ToString turns a null award into an empty string, so this checks that nothing was
            ' written.
            Assert.Equal("", Stored("2009100")(1).ToString())
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheEntryBoxes()
        NewDb()
        Using d As New data()
            d.Show()
            d.Cbx_d_qnum.SelectedItem = "2009100"
            d.Tbx_d_r1.Text = "03"
            Assert.True(d.Btn_d_cln.Enabled)
            d.Btn_d_cln.PerformClick()
            Assert.Equal("", d.Tbx_d_r1.Text)
            Assert.False(d.Tbx_d_r1.Enabled)
            Assert.False(d.Btn_d_cln.Enabled)
        End Using
    End Sub

    ' Each mark rule against the draw 03 07 12 18 22 (sum 62, first and fifth 25, fourth less
    ' second 11), then the cases without a draw or without a prediction.
    <Theory>
    <InlineData("s_yn_khewei", 8, 9, "2", "03 07 12 18 22", "×", Nothing)>
    <InlineData("s_yn_khewei", 8, 9, "3", "03 07 12 18 22", "√", Nothing)>
    <InlineData("s_yn_ksouweihe", 10, 11, "5", "03 07 12 18 22", "×", Nothing)>
    <InlineData("s_yn_ksouweihe", 10, 11, "2", "03 07 12 18 22", "√", Nothing)>
    <InlineData("s_yn_k24cha", 12, 13, "11", "03 07 12 18 22", "×", Nothing)>
    <InlineData("s_yn_k24cha", 12, 13, "10", "03 07 12 18 22", "√", Nothing)>
    <InlineData("s_yn_knum", 14, 16, "03 11 19", "03 07 12 18 22", "√", "1")>
    <InlineData("s_yn_knum", 14, 16, "03 07 19", "03 07 12 18 22", "×", "2")>
    <InlineData("s_yn_cwei", 17, 19, "1 4 6", "03 07 12 18 22", "×", "0")>
    <InlineData("s_yn_cwei", 17, 19, "2 4 6", "03 07 12 18 22", "√", "1")>
    <InlineData("s_yn_kzuhe1", 20, 21, "03 07", "03 07 12 18 22", "×", Nothing)>
    <InlineData("s_yn_kzuhe2", 22, 23, "03 11", "03 07 12 18 22", "√", Nothing)>
    <InlineData("s_yn_kzuhe3", 24, 25, "12 22", "03 07 12 18 22", "×", Nothing)>
    <InlineData("s_yn_kzuhe3", 24, 25, "12 22", "", "?", Nothing)>
    <InlineData("s_yn_knum", 14, 16, "", "03 07 12 18 22", "", Nothing)>
    Public Sub EachMarkRuleComparesThePredictionWithTheDraw(ByVal routine As String, ByVal column As Integer, ByVal mark As Integer, ByVal prediction As String, ByVal award As String, ByVal expected As String, ByVal count As String)
        ' Worked cases: the sum 62 ends in 2, so a predicted tail 2 is ×. knums 03 11 19 has one
        ' drawn number, giving count 1 and √, while 03 07 19 has two, giving count 2 and ×. No
        ' draw gives ?, and no prediction gives an empty mark.
        Using d As New data()
            ' Two values fill snID and award; the other columns start null.
            Dim r As DataRow = d.K225DataSet.tb.Rows.Add("2009100", award)
            r(column) = prediction
            r(mark) = "old"
            CallByName(d, routine, CallType.Method)
            Assert.Equal(expected, r(mark))
            ' The knum and cwei cases also check the count written in the column after the
            ' prediction, which is knum_how or howwei.
            If count IsNot Nothing Then Assert.Equal(count, r(column + 1))
        End Using
    End Sub
End Class
