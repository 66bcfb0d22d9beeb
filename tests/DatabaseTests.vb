''' <summary>
''' Round trip through the adapter: Update writes one edited and one added row, and FillBy1 reads
''' them back sorted by period.
''' </summary>
Public Class DatabaseTests

    <Fact>
    Public Sub UpdateWritesTheChangedRowsAndFillReadsThemBackInPeriodOrder()
        NewDb()
        Dim ds As New k225DataSet()
        Dim adapter As New k225DataSetTableAdapters.tbTableAdapter()
        Assert.Equal(91, adapter.FillBy1(ds.tb))
        ds.tb.FindBysnID("2009100").Item("award") = "03 07 12 18 22"
        ds.tb.Rows.Add("2009084")
        ' One modified row plus one added row.
        Assert.Equal(2, adapter.Update(ds.tb))

        Dim again As New k225DataSet()
        adapter.FillBy1(again.tb)
        Assert.Equal("03 07 12 18 22", again.tb.FindBysnID("2009100").Item("award"))
        Assert.Equal(92, again.tb.Rows.Count)
        ' 2009084 sorts before the stored periods.
        Assert.Equal("2009084", again.tb.Rows(0).Item(0))
        Assert.Equal("2009175", again.tb.Rows(91).Item(0))
    End Sub
End Class
