Imports ClosedXML.Excel

''' <summary>
''' clsExcel against the Excel stand-in, found by CreateObject as the program finds it;
''' each workbook is saved through clsExcel and read back with ClosedXML.
''' </summary>
Public Class clsExcelTests
    Inherits FormsTest

    ''' <summary>
    ''' Field initialisers run before the constructor, so the folder and database copy exist before
    ''' Book.xlsx is saved into it.
    ''' </summary>
    Private ReadOnly mFolder As String = TestData.NewFolder()
    Private ReadOnly xl As New ObviRa.clsExcel

    Public Sub New()
        Using mBook As New XLWorkbook()
            mBook.AddWorksheet("Sheet1").Cell("A1").Value = "Marks"
            mBook.AddWorksheet("Sheet2")
            mBook.SaveAs(Path.Combine(mFolder, "Book.xlsx"))
        End Using
        ' clsExcel works through the program's shared oEXCEL, so the Excel object from
        ' CreateObject must be stored there before the workbook is opened. Every test starts from
        ' Book.xlsx, with Marks in Sheet1 A1 and an empty Sheet2.
        ObviRa.oEXCEL = CreateObject("Excel.Application")
        xl.ExcelOpenWorkBook(Path.Combine(mFolder, "Book.xlsx"))
    End Sub

    Private Function SavedSheet(Optional ByVal pSheet As String = "Sheet1") As IXLWorksheet
        ' The extension comes from ExcelFileExt so that the name matches the format clsExcel saves
        ' in. The file is reread from disk, so the assertions check what was saved, not what is in
        ' memory.
        Dim mFile As String = Path.Combine(mFolder, "Saved" & xl.ExcelFileExt)
        xl.ExcelSaveWorkBook(mFile)
        Return New XLWorkbook(mFile).Worksheet(pSheet)
    End Function

    <Fact>
    Public Sub VersionFromTheRegistryChoosesXlsx()
        ' A version of 16 makes clsExcel choose the .xlsx extension and file format 51.
        Assert.Equal(16S, xl.ExcelVersion())
        Assert.Equal(".xlsx", xl.ExcelFileExt)
        Assert.Equal(51S, xl.ExcelFileFormat)
    End Sub

    <Fact>
    Public Sub ExcelAppsExistLeavesARunningExcelAlone()
        Dim mRunning As Object = ObviRa.oEXCEL
        ' ExcelAppsExist reports the running Excel and clears oEXCEL. The reference kept in
        ' mRunning still has its workbook open, showing the running application was neither closed
        ' nor quit.
        Assert.True(xl.ExcelAppsExist())
        Assert.Null(ObviRa.oEXCEL)
        Assert.NotNull(mRunning.ActiveWorkbook)
    End Sub

    <Fact>
    Public Sub WrittenCellsReadBackAndAreSaved()
        Assert.Equal("Marks", xl.ReadCell("A1"))
        xl.WriteCell("A2", "85")
        ' The formula is in R1C1 notation, where R2C1 is A2, so B2 is saved as 85 * 2 = 170.
        xl.WriteCell("B2", "=R2C1*2")
        xl.WriteCell("C2", "Alice")
        ' ReadCell returns text, so the number comes back as "85", while the saved cell is
        ' numeric.
        Assert.Equal("85", xl.ReadCell("A2"))

        Dim mSheet As IXLWorksheet = SavedSheet()
        Assert.Equal(85.0, mSheet.Cell("A2").GetDouble())
        Assert.Equal(170.0, mSheet.Cell("B2").GetDouble())
        Assert.Equal("Alice", mSheet.Cell("C2").GetString())
    End Sub

    <Fact>
    Public Sub MergeWidthHeightAndClear()
        xl.MergeCell("B2:C3")
        xl.SetColumnWidth("D:E", 20)
        xl.SetRowHeight("A4", 30)
        ' ClosedXML numbers columns from 1, so Column(5) below is E, the last column of D:E.
        ' Widths and heights are compared to two decimals.
        xl.DeleteCell("A1")

        Dim mSheet As IXLWorksheet = SavedSheet()
        Assert.Equal("B2:C3", mSheet.MergedRanges.Single().RangeAddress.ToStringRelative())
        Assert.Equal(20.0, mSheet.Column(5).Width, 2)
        Assert.Equal(30.0, mSheet.Row(4).Height, 2)
        Assert.True(mSheet.Cell("A1").IsEmpty())
    End Sub

    <Fact>
    Public Sub CellsAndRangesAreCopiedBetweenSheets()
        xl.WriteCell("B1", "60")
        xl.SetCellFont("B1", "Arial", 12, True, 3)
        ' Both copy calls take A1:B1 and start the paste at the given cell. C3 gets A1's text and
        ' D3 gets B1's value together with its bold font, and the range copy lands in A5:B5.
        xl.CopyPasteCell("Sheet1", "A1:B1", "Sheet2", "C3")
        xl.CopyPasteCellRange("Sheet1", "A1:B1", "Sheet2", "A5")

        Dim mSheet As IXLWorksheet = SavedSheet("Sheet2")
        Assert.Equal("Marks", mSheet.Cell("C3").GetString())
        Assert.Equal(60.0, mSheet.Cell("D3").GetDouble())
        Assert.True(mSheet.Cell("D3").Style.Font.Bold)
        Assert.Equal("Marks", mSheet.Cell("A5").GetString())
        Assert.Equal(60.0, mSheet.Cell("B5").GetDouble())
    End Sub

    <Fact>
    Public Sub CopyAndPasteToAMissingSheetOrCellFail()
        ' A missing sheet on either side, and a cell address that cannot be read, must raise an
        ' exception rather than be skipped.
        Assert.ThrowsAny(Of Exception)(Sub() xl.CopyPasteCell("Sheet1", "A1", "Sheet9", "A1"))
        Assert.ThrowsAny(Of Exception)(Sub() xl.CopyPasteCellRange("Sheet9", "A1", "Sheet2", "A1"))
        Assert.ThrowsAny(Of Exception)(Sub() xl.PasteCell("Sheet9", "A1", "Total"))
        Assert.ThrowsAny(Of Exception)(Sub() xl.PasteCell("not a cell", "Total"))
    End Sub

    <Fact>
    Public Sub TextIsPastedAcrossCellsAndRows()
        ' A tab moves to the next column and CrLf to the next row, so the two lines of two values
        ' fill A3:B4, and the numbers are saved as numbers.
        xl.PasteCell("A3", "Ben" & vbTab & "72" & vbCrLf & "Chen" & vbTab & "64")
        xl.PasteCell("Sheet2", "B2", "Total")

        Assert.Equal("Total", SavedSheet("Sheet2").Cell("B2").GetString())
        Dim mSheet As IXLWorksheet = SavedSheet()
        Assert.Equal("Ben", mSheet.Cell("A3").GetString())
        Assert.Equal(72.0, mSheet.Cell("B3").GetDouble())
        Assert.Equal("Chen", mSheet.Cell("A4").GetString())
        Assert.Equal(64.0, mSheet.Cell("B4").GetDouble())
    End Sub

    <Fact>
    Public Sub HeaderFooterMarginAndPageBreak()
        xl.InsertHeader("Mid Term", "Center")
        ' The second call, with the position in lower case, must leave the center text as Mid Term
        ' and the left section empty.
        xl.InsertHeader("Ignored", "center")
        xl.InsertFooter("Green Hill", "Left")
        xl.SetTopMargin(72)
        xl.InsertPageBreak("A10:B12")

        Dim mSheet As IXLWorksheet = SavedSheet()
        ' The format codes show headers in Arial bold at size 13 and footers at size 9.
        Assert.Equal("&""Arial,Bold""&13Mid Term", mSheet.PageSetup.Header.Center.GetText(XLHFOccurrence.OddPages))
        Assert.Equal("", mSheet.PageSetup.Header.Left.GetText(XLHFOccurrence.OddPages))
        Assert.Equal("&""Arial,Bold""&9Green Hill", mSheet.PageSetup.Footer.Left.GetText(XLHFOccurrence.OddPages))
        ' The margin is set in points and read back in inches, so 72 points make 1.0.
        Assert.Equal(1.0, mSheet.PageSetup.Margins.Top, 3)
        ' The range A10:B12 starts at row 10, and ClosedXML lists the break as 9, the last row
        ' before it.
        Assert.Equal({9}, mSheet.PageSetup.RowBreaks)
    End Sub

    <Fact>
    Public Sub PictureIsPlacedAtTheCellAndAMissingFileIsSkipped()
        Dim mPicture As String = TestData.NewPicture(mFolder)
        ' The picture file is 30 by 40 pixels. The size of 45 by 60 points comes back as 60 by 80
        ' pixels at 96 pixels per inch. The call with the missing file adds nothing, so Single
        ' finds exactly one picture.
        xl.InsertPicture("C5", mPicture, "90", 45, 60)
        xl.InsertPicture("E5", Path.Combine(mFolder, "missing.png"), "", 45, 60)

        Dim mPlaced As Drawings.IXLPicture = SavedSheet().Pictures.Single()
        Assert.Equal("C5", mPlaced.TopLeftCell.Address.ToStringRelative())
        Assert.Equal(60, mPlaced.Width)
        Assert.Equal(80, mPlaced.Height)
    End Sub

    <Fact>
    Public Sub AutoFitWidensAColumnToItsText()
        xl.WriteCell("B1", "A heading much wider than the column")
        xl.AutoFitCell("Sheet1")
        ' Column B must end up wider than 20 to fit the long heading.
        Assert.True(SavedSheet().Column(2).Width > 20)
    End Sub

    <Fact>
    Public Sub FontAlignmentAndColours()
        xl.SetCellFont("A1", "Arial", 14, True, 3)
        xl.SetCellAlignment("A1", "left")
        ' The alignment word diagonal is expected to be saved as centred.
        xl.SetCellAlignment("B1", "diagonal")
        ' The font colour comes first and the fill second: the test expects 255 to give a red font
        ' and 16711680 a blue fill.
        xl.SetCellColor("C1", 255, 16711680)

        Dim mSheet As IXLWorksheet = SavedSheet()
        Assert.Equal("Arial", mSheet.Cell("A1").Style.Font.FontName)
        Assert.Equal(14.0, mSheet.Cell("A1").Style.Font.FontSize)
        Assert.True(mSheet.Cell("A1").Style.Font.Bold)
        Assert.Equal(3, mSheet.Cell("A1").Style.Font.FontColor.Indexed)
        Assert.Equal(XLAlignmentHorizontalValues.Left, mSheet.Cell("A1").Style.Alignment.Horizontal)
        Assert.Equal(XLAlignmentHorizontalValues.Center, mSheet.Cell("B1").Style.Alignment.Horizontal)
        Assert.Equal(Drawing.Color.FromArgb(255, 0, 0).ToArgb(), mSheet.Cell("C1").Style.Font.FontColor.Color.ToArgb())
        Assert.Equal(Drawing.Color.FromArgb(0, 0, 255).ToArgb(), mSheet.Cell("C1").Style.Fill.BackgroundColor.Color.ToArgb())
    End Sub

    <Fact>
    Public Sub SheetIsHiddenOrShown()
        xl.SetSheetVisible("Sheet2", False)
        xl.SetSheetVisible("Sheet1", True)
        ' Each SavedSheet call saves the workbook again, so both visibilities are read from the
        ' same saved state.
        Assert.Equal(XLWorksheetVisibility.Hidden, SavedSheet("Sheet2").Visibility)
        Assert.Equal(XLWorksheetVisibility.Visible, SavedSheet("Sheet1").Visibility)
    End Sub

    <Fact>
    Public Sub ChartGetsItsTitle()
        xl.AddChartTitle("Chart 1", "Marks by class")
        ' The title is read back through the application's ActiveChart, not from the saved file.
        Assert.True(ObviRa.oEXCEL.ActiveChart.HasTitle)
        Assert.Equal("Marks by class", ObviRa.oEXCEL.ActiveChart.ChartTitle.Characters.Text)
    End Sub

    <Fact>
    Public Sub PreviewReportClosesTheWorkbookAndQuits()
        Dim mFile As String = Path.Combine(mFolder, "Report.xlsx")
        xl.ExcelSaveWorkBook(mFile)
        ' The workbook is saved and closed first, so PreviewReport opens it from disk.
        xl.ExcelCloseWorkBook()

        ' Each call, including the one whose open fails, must leave oEXCEL as Nothing.
        xl.PreviewReport(mFile, "Sheet2")
        Assert.Null(ObviRa.oEXCEL)
        ' With no sheet named, the active sheet is shown.
        xl.PreviewReport(mFile, "")
        Assert.Null(ObviRa.oEXCEL)
        ' Excel is quit also when the workbook cannot be opened.
        Assert.ThrowsAny(Of Exception)(Sub() xl.PreviewReport(Path.Combine(mFolder, "missing.xlsx"), "Sheet1"))
        Assert.Null(ObviRa.oEXCEL)
    End Sub
End Class
