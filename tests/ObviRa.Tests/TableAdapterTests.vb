Imports ObviRa.rptSchDataSetTableAdapters

''' <summary>The table adapters over the rptSch database that app.config names.</summary>
Public Class TableAdapterTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test fills its own empty typed DataSet.
    ''' </summary>
    Private ReadOnly mDataSet As New ObviRa.rptSchDataSet

    Public Sub New()
        TestData.NewFolder()
    End Sub

    <Fact>
    Public Sub FillReturnsTheRowsWithTheirValues()
        TestData.AddStudent("1A", "Gold", "Alice", "85", "alice.png")
        TestData.AddStudent("1B", "", "Ben")

        ' Fill returns the count of rows it loaded. The stored columns "01" and "120" appear as
        ' _01 and _120 on the typed row.
        Assert.Equal(2, New PIndividualTableAdapter().Fill(mDataSet.PIndividual))
        Dim mRow As ObviRa.rptSchDataSet.PIndividualRow = mDataSet.PIndividual(0)
        Assert.Equal("Alice", mRow.StudentName)
        Assert.Equal("85", mRow.Marks)
        Assert.Equal("A", mRow._01)
        Assert.Equal("D", mRow._120)
        Assert.Equal("alice.png", mRow.ImageFile)
        Assert.Equal("Gold", mRow.StudBand)
    End Sub

    <Fact>
    Public Sub ClearBeforeFillDecidesWhetherEarlierRowsStay()
        TestData.AddStudent("1A", "Gold", "Alice")
        Dim mAdapter As New PIndividualTableAdapter With {.ClearBeforeFill = True}
        mAdapter.Fill(mDataSet.PIndividual)
        ' With ClearBeforeFill set, the second Fill replaces the first one's row, leaving 1.
        mAdapter.Fill(mDataSet.PIndividual)
        Assert.Equal(1, mDataSet.PIndividual.Count)
        mAdapter.ClearBeforeFill = False
        ' Without clearing, the same student is appended again, giving 2, so PIndividual rows are
        ' not merged.
        mAdapter.Fill(mDataSet.PIndividual)
        Assert.Equal(2, mDataSet.PIndividual.Count)
    End Sub

    <Fact>
    Public Sub PTitleComesBackKeyedBySchName()
        TestData.Execute("INSERT INTO PTitle (SchName, Subject, Test, Date, Time, Range, KeyType) VALUES ($1, 'Maths', 'Mid Term', '2026-12-01', '09:00', $2, 'A')", "Green Hill", 120)
        Dim mAdapter As New PTitleTableAdapter With {.ClearBeforeFill = False}
        Assert.Equal(1, mAdapter.Fill(mDataSet.PTitle))
        ' SchName is the key of PTitle, so a second Fill without clearing merges the same school
        ' row instead of adding one, and Count stays 1.
        mAdapter.Fill(mDataSet.PTitle)

        Assert.Equal(1, mDataSet.PTitle.Count)
        Dim mTitle As ObviRa.rptSchDataSet.PTitleRow = mDataSet.PTitle.FindBySchName("Green Hill")
        Assert.Equal(120, mTitle.Range)
        Assert.Equal("Mid Term", mTitle.Test)
    End Sub
End Class
