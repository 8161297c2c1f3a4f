' Drives a running Excel application held in the shared oEXCEL object through late-bound COM
' calls, which is why Option Strict is Off. The constructor reads the installed Excel version from
' the registry to choose the file extension and the SaveAs format. Most cell and sheet methods
' first select a sheet or range, then act on Selection, ActiveCell or ActiveSheet, so each call
' changes what later calls work on. The clipboard paste methods retry once on an exception.
' ExcelAppsExist and PreviewReport each create their own Excel instance and both leave oEXCEL set
' to Nothing, so the other methods expect oEXCEL to already hold a running application.
Option Strict Off
Option Explicit On 

Imports System.Windows.Forms
Imports Microsoft.Office.Interop

Public Class clsExcel

    ''' <summary>
    ''' ExcelVersion sets these two fields together, so the extension always matches the save format
    ''' it picked.
    ''' </summary>
    Private ptyFileExt As String
    Private ptyFileFormat As Short

    ''' <summary>
    ''' ExcelSaveWorkBook passes this as the SaveAs FileFormat. Setting it after construction
    ''' replaces the value from ExcelVersion, and the extension is not changed with it.
    ''' </summary>
    Public Property ExcelFileFormat() As Short
        Get
            Return ptyFileFormat
        End Get
        Set(ByVal Value As Short)
            ptyFileFormat = Value
        End Set
    End Property

    ''' <summary>
    ''' ExcelFileFormat does not update this value, so keep the two consistent when setting either
    ''' one.
    ''' </summary>
    Public Property ExcelFileExt() As String
        Get
            Return ptyFileExt
        End Get
        Set(ByVal Value As String)
            ptyFileExt = Value
        End Set
    End Property

    ''' <summary>
    ''' Running ExcelVersion here sets the extension and format before any save can happen.
    ''' </summary>
    Public Sub New()
        ExcelVersion()
    End Sub

    ''' <summary>
    ''' Reads the CurVer default value under HKEY_CLASSES_ROOT\Excel.Application. For example,
    ''' "Excel.Application.16" gives 16, which selects ".xlsx" and format 51. Without the key, as
    ''' where Excel is not installed, the version is 0 and ExcelAppsExist reports the missing
    ''' application.
    ''' </summary>
    Public Function ExcelVersion() As Short
        Dim regKey As Microsoft.Win32.RegistryKey
        Dim mKey As String
        Dim mVersion As String = ""
        Dim dValue As Short

        mKey = "Excel.Application"
        ' The key is opened read-only.
        regKey = My.Computer.Registry.ClassesRoot.OpenSubKey(mKey & "\CurVer", False)
        If Not (regKey Is Nothing) Then
            mVersion = regKey.GetValue("").ToString
            regKey.Close()
        End If
        ' Text comparison makes the removal case-insensitive. Val then reads the leading number of
        ' what remains, for example "Excel.Application.16" becomes "16" and then 16.
        dValue = Val(Replace(mVersion, "Excel.Application.", "", 1, -1, CompareMethod.Text))
        ' Version 12 is the cut-off. For example, 11 gives ".xls" with format 1, while 12 or
        ' higher gives ".xlsx" with format 51.
        If dValue < 12 Then
            ptyFileExt = ".xls"
            ptyFileFormat = 1
        Else
            ptyFileExt = ".xlsx"
            ptyFileFormat = 51
        End If
        Return dValue
    End Function

    ''' <summary>
    ''' Returns True unless creating or closing the Excel instance throws, in which case it shows a
    ''' message and returns False. It overwrites oEXCEL and always leaves it Nothing, so call it
    ''' before other work rather than during it.
    ''' </summary>
    Public Function ExcelAppsExist() As Boolean
        ExcelAppsExist = True

        Try
            oEXCEL = CreateObject("Excel.Application")
            If Not (oEXCEL.Workbooks Is Nothing) Then oEXCEL.Workbooks.Close()
            If Not (oEXCEL Is Nothing) Then oEXCEL.Quit()
        Catch ex As Exception
            MessageBox.Show("Excel Application Not Installed !!!", "Error Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ExcelAppsExist = False
        Finally
            If Not (oEXCEL Is Nothing) Then
                ' The COM reference is released and the collector runs and waits for finalizers,
                ' so that no runtime wrapper keeps the Excel process alive.
                If System.Runtime.InteropServices.Marshal.IsComObject(oEXCEL) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(oEXCEL)
                System.GC.Collect()
                System.GC.WaitForPendingFinalizers()
                oEXCEL = Nothing
            End If
        End Try

    End Function

    ''' <summary>
    ''' Returns True or throws. A failed open never returns False.
    ''' </summary>
    Public Function ExcelOpenWorkBook(ByVal pWkBookName As String) As Boolean
        oEXCEL.Workbooks.Open(FileName:=pWkBookName, ReadOnly:=False)
        ExcelOpenWorkBook = True
    End Function

    Public Function ExcelSaveWorkBook(ByVal pFName As String) As Boolean
        ' Saves whichever workbook is active, under the format from ExcelFileFormat, with empty
        ' passwords and no backup.
        oEXCEL.ActiveWorkbook.SaveAs(FileName:=pFName, FileFormat:=ExcelFileFormat, PassWord:="", WriteResPassword:="",
                       ReadOnlyRecommended:=False, CreateBackup:=False)
        ExcelSaveWorkBook = True
    End Function

    Public Sub ExcelCloseWorkBook()
        ' Closes every open workbook, not only the active one.
        oEXCEL.Workbooks.Close()
    End Sub

    ''' <summary>
    ''' The address resolves on the active sheet. Text is the displayed, formatted text, and for a
    ''' multi-cell range it comes from the active cell only.
    ''' </summary>
    Public Function ReadCell(ByVal strCell As String) As String
        oEXCEL.Range(strCell).Select()
        ReadCell = oEXCEL.ActiveCell.Text
    End Function

    Public Sub WriteCell(ByVal pCell As String, ByVal pValue As Object)
        With oEXCEL
            .Range(pCell).Select()
            ' A value beginning with "=" is read as a formula in R1C1 notation. Any other value is
            ' written as a constant.
            .ActiveCell.FormulaR1C1 = pValue
        End With
    End Sub

    Public Sub MergeCell(ByVal pCell As String)
        With oEXCEL
            .Range(pCell).Select()
            .Selection.Merge()
        End With
    End Sub

    ''' <summary>
    ''' Every column touched by the range gets the width, so "B1" and "B:B" both set column B.
    ''' </summary>
    Public Sub SetColumnWidth(ByVal pColumn As String, ByVal pWidth As Double)
        With oEXCEL
            .Range(pColumn).Select()
            .Selection.ColumnWidth = pWidth
        End With
    End Sub

    Public Sub DeleteCell(ByVal pCellRange As String)
        With oEXCEL
            .Range(pCellRange).Select()
            ' ClearContents removes values and formulas but keeps the formatting.
            .Selection.ClearContents()
        End With
    End Sub

    Public Sub CopyPasteCell(ByVal pSourceSheet As String, ByVal pSourceCellRange As String, ByVal pTargetSheet As String, ByVal pTargetCellRange As String, Optional ByVal pRetry As Boolean = True)
        Try
            ' On an exception the whole copy is repeated once with the same arguments; a second
            ' exception is passed on to the caller.
            Clipboard.Clear()
            With oEXCEL
                .Sheets(pSourceSheet).Select()
                .Range(pSourceCellRange).Select()
                .Selection.Copy()
                .Sheets(pTargetSheet).Select()
                .Range(pTargetCellRange).Select()
                ' Waits 100 ms between selecting the target and pasting the clipboard into it.
                System.Threading.Thread.Sleep(100)
                .ActiveSheet.Paste()
            End With
        Catch ex As Exception When pRetry
            CopyPasteCell(pSourceSheet, pSourceCellRange, pTargetSheet, pTargetCellRange, False)
        End Try
    End Sub

    ''' <summary>
    ''' Places pValue on the clipboard as text and pastes it at pCell on the active sheet. An empty
    ''' value makes SetText throw, so both attempts fail and the exception reaches the caller.
    ''' </summary>
    Public Sub PasteCell(ByVal pCell As String, ByVal pValue As Object, Optional ByVal pRetry As Boolean = True)
        Try
            Clipboard.Clear()
            Clipboard.SetText(pValue)
            oEXCEL.Range(pCell).Select()
            System.Threading.Thread.Sleep(100)
            oEXCEL.ActiveSheet.Paste()
        Catch ex As Exception When pRetry
            PasteCell(pCell, pValue, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the overload above, but selects pTargetSheet first, so pCell resolves on that sheet.
    ''' </summary>
    Public Sub PasteCell(ByVal pTargetSheet As String, ByVal pCell As String, ByVal pValue As Object, Optional ByVal pRetry As Boolean = True)
        Try
            Clipboard.Clear()
            Clipboard.SetText(pValue)
            oEXCEL.Sheets(pTargetSheet).Select()
            oEXCEL.Range(pCell).Select()
            System.Threading.Thread.Sleep(100)
            oEXCEL.ActiveSheet.Paste()
        Catch ex As Exception When pRetry
            PasteCell(pTargetSheet, pCell, pValue, False)
        End Try
    End Sub

    Public Sub InsertHeader(ByVal pHdr As String, ByVal pLoc As String)
        ' A header starting with a digit would join the size code below ("&102"), so a space
        ' comes first.
        If IsNumeric(Left(pHdr, 1)) Then pHdr = " " & pHdr
        ' Changes the page setup of the active sheet only, so select the sheet beforehand.
        With oEXCEL
            With .ActiveSheet.PageSetup
                If pLoc = "Left" Then
                    ' &"Arial,Bold" sets the font and &10 sets a 10 point size; the center header
                    ' uses 13. pLoc is compared case-sensitively, so any other value sets nothing.
                    .LeftHeader = "&""Arial,Bold""&10" + pHdr
                ElseIf pLoc = "Center" Then
                    .CenterHeader = "&""Arial,Bold""&13" + pHdr
                ElseIf pLoc = "Right" Then
                    .RightHeader = "&""Arial,Bold""&10" + pHdr
                End If
            End With
        End With
    End Sub

    Public Sub SetTopMargin(ByVal pHigh As Double)
        With oEXCEL
            With .ActiveSheet.PageSetup
                .TopMargin = pHigh
            End With
        End With
    End Sub

    ''' <summary>
    ''' Uses the same leading-space and case-sensitive pLoc rules as InsertHeader, with a 9 point
    ''' size at every position.
    ''' </summary>
    Public Sub InsertFooter(ByVal pFooter As String, ByVal pLoc As String)
        If IsNumeric(Left(pFooter, 1)) Then pFooter = " " & pFooter
        With oEXCEL
            With .ActiveSheet.PageSetup
                If pLoc = "Left" Then
                    .LeftFooter = "&""Arial,Bold""&9" & pFooter
                ElseIf pLoc = "Center" Then
                    .CenterFooter = "&""Arial,Bold""&9" & pFooter
                ElseIf pLoc = "Right" Then
                    .RightFooter = "&""Arial,Bold""&9" & pFooter
                End If
            End With
        End With
    End Sub

    Public Sub InsertPageBreak(ByVal pCellRange As String)
        With oEXCEL
            ' Excel places the horizontal break above the given range on the active sheet.
            .ActiveSheet.HPageBreaks.Add(.Range(pCellRange))
        End With
    End Sub

    ''' <summary>
    ''' Does nothing unless the active sheet is a worksheet and pFName exists. The picture is
    ''' embedded rather than linked, sized in points, created at 0,0, and then moved to the top-left
    ''' of pCellRange plus 2 points to the right.
    ''' </summary>
    Public Sub InsertPicture(ByVal pCellRange As String, ByVal pFName As String, ByVal pRotation As String, ByVal pWidth As Integer, ByVal pHeight As Integer)
        Dim mPicture As Object
        With oEXCEL
            If TypeName(.ActiveSheet) = "Worksheet" Then
                Dim mCell As Object
                If IO.File.Exists(pFName) Then
                    mPicture = .ActiveSheet.Shapes.AddPicture(Filename:=pFName, LinkToFile:=False, SaveWithDocument:=True, Left:=0, Top:=0,
                                Width:=pWidth, Height:=pHeight)
                    mCell = .Range(pCellRange)
                    mPicture.Top = mCell.Top
                    mPicture.Left = mCell.Left + 2
                    ' Val reads degrees from the string, so "90" gives 90, and text with no
                    ' leading number gives 0. An empty string skips rotation.
                    If pRotation <> "" Then mPicture.ShapeRange.Rotation = Val(pRotation)
                    mCell = Nothing
                End If
            End If
        End With
        mPicture = Nothing
    End Sub

    Public Sub AutoFitCell(ByVal pSheetName As String)
        With oEXCEL
            .Sheets(pSheetName).Select()
            ' After the sheet is selected, Cells refers to that sheet, so every used column is
            ' auto-fitted.
            .Cells.Select()
            .Cells.EntireColumn.AutoFit()
        End With
    End Sub

    Public Sub SetCellFont(ByVal strCell As String, ByVal strFontName As String, ByVal intFontSize As Integer, ByVal blnBold As Boolean, ByVal intColorIdx As Integer)
        With oEXCEL
            .Range(strCell).Select()
            With .Selection.Font
                .Name = strFontName
                .Size = intFontSize
                ' ColorIndex is an index into the workbook palette, not an RGB value.
                .ColorIndex = intColorIdx
                .Bold = blnBold
            End With
        End With
    End Sub

    Public Sub SetCellAlignment(ByVal pCell As String, ByVal pAlignment As String)
        ' The default covers unrecognised input, so any value other than the listed left or right
        ' forms centers the cell. For example, "r" upper-cases to "R" and gives -4152.
        Dim mAlign As Long = -4108

        Select Case pAlignment.ToUpper
            Case "LEFT", "L"
                mAlign = -4131
            Case "CENTER", "C"
                mAlign = -4108
            Case "RIGHT", "R"
                mAlign = -4152
        End Select

        With oEXCEL
            .Range(pCell).Select()
            With .Selection
                .HorizontalAlignment = mAlign
            End With
        End With
    End Sub

    Public Sub SetCellColor(ByVal pCell As String, ByVal pForeColor As Integer, ByVal pBackColor As Integer)
        With oEXCEL
            .Range(pCell).Select()
            With .Selection.Font
                ' Color takes an RGB long, computed as red + green*256 + blue*65536, so 255 is
                ' pure red.
                .Color = pForeColor
                .TintAndShade = 0
            End With

            With .Selection.Interior
                .Pattern = 1
                .PatternColorIndex = -4105
                .Color = pBackColor
                .TintAndShade = 0
                .PatternTintAndShade = 0
            End With
        End With

    End Sub

    Public Sub SetSheetVisible(ByVal pSheetName As String, ByVal pShow As Boolean)
        With oEXCEL
            .Sheets(pSheetName).Select() 'Need this TO AVOID selected sheet invisible
            ' Every selected sheet is shown or hidden. Excel refuses to hide the last visible sheet.
            .ActiveWindow.SelectedSheets.Visible = pShow
        End With
    End Sub

    ''' <summary>
    ''' Sets the height in points on every row that the range covers.
    ''' </summary>
    Public Sub SetRowHeight(ByVal pCell As String, ByVal pHeight As Double)
        With oEXCEL
            .Range(pCell).Select()
            .Selection.RowHeight = pHeight
        End With
    End Sub

    Public Sub AddChartTitle(ByVal pChartName As String, ByVal pTitle As String)
        ' Activating the named chart on the active sheet makes it ActiveChart. HasTitle must be
        ' True before ChartTitle exists to receive the text.
        oEXCEL.ActiveSheet.ChartObjects(pChartName).Activate()
        oEXCEL.ActiveChart.ChartArea.Select()
        With oEXCEL.ActiveChart
            .HasTitle = True
            .ChartTitle.Characters.Text = pTitle
        End With

    End Sub

    Public Sub PreviewReport(ByVal pRptName As String, ByVal pSheetName As String)
        ' mWkBook's methods use the shared oEXCEL, so they act on the instance created below, not
        ' on a separate one.
        Dim mWkBook As New clsExcel
        Application.DoEvents()

        oEXCEL = CreateObject("Excel.Application")

        Try
            With oEXCEL
                If mWkBook.ExcelOpenWorkBook(pRptName) Then
                    If pSheetName <> "" Then
                        .Sheets(pSheetName).Select()
                    End If
                    .Visible = True

                    ' The window is set to minimized and then to maximized.
                    .WindowState = -4140
                    .WindowState = -4137
                    ' PrintPreview blocks until the user closes the preview. Only then is the workbook
                    ' closed unsaved and Excel quit; Excel is quit also when the preview fails.
                    .ActiveSheet.PrintPreview()

                End If
            End With
        Finally
            With oEXCEL
                ' Closes without saving only when a workbook is actually active. It then quits and
                ' releases the instance.
                If Not (.ActiveWorkbook Is Nothing) Then mWkBook.ExcelCloseWorkBookNoSave()
                .Quit()
            End With
            If System.Runtime.InteropServices.Marshal.IsComObject(oEXCEL) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(oEXCEL)
            GC.Collect()
            oEXCEL = Nothing
        End Try

    End Sub

    Public Sub ExcelCloseWorkBookNoSave()
        oEXCEL.ActiveWorkbook.Close(savechanges:=False)
    End Sub

    ''' <summary>
    ''' Range.Copy with a destination copies directly to deRange without going through the selected
    ''' target. The clipboard is still cleared before and after the copy, and a failure is retried
    ''' once.
    ''' </summary>
    Public Sub CopyPasteCellRange(ByVal strSourceSheet As String, ByVal strSourceCellRange As String, ByVal strTargetWorksheet As String, ByVal strTargetCellRange As String, Optional ByVal pRetry As Boolean = True)
        Dim mRange As Microsoft.Office.Interop.Excel.Range
        Dim mWkSheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim deRange As Microsoft.Office.Interop.Excel.Range
        Dim deWkSheet As Microsoft.Office.Interop.Excel.Worksheet

        Try
            Clipboard.Clear()

            'Get the source worksheet
            oEXCEL.Sheets(strSourceSheet).Select()
            mWkSheet = oEXCEL.ActiveSheet

            'Get the source cell range
            mRange = Nothing
            ' Taking the range from the worksheet object keeps the address on the source sheet
            ' even after the target sheet is selected.
            mRange = mWkSheet.Range(strSourceCellRange)

            System.Threading.Thread.Sleep(100)

            'Get the destination worksheet
            oEXCEL.Sheets(strTargetWorksheet).Select()
            deWkSheet = oEXCEL.ActiveSheet

            'Get the destination cell range
            deRange = Nothing
            deRange = deWkSheet.Range(strTargetCellRange)

            'Copy and paste the cell range
            mRange.Copy(deRange)

            mWkSheet = Nothing
            deWkSheet = Nothing

            Clipboard.Clear()
        Catch ex As Exception When pRetry
            CopyPasteCellRange(strSourceSheet, strSourceCellRange, strTargetWorksheet, strTargetCellRange, False)
        End Try
    End Sub

End Class
