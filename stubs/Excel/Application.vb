' Stand-in for Microsoft Excel's application object ("Excel.Application"), a host program that is not
' rebuilt here. CreateObject("Excel.Application") finds this class by its ProgId. It keeps its
' workbooks in ClosedXML, so cells, merges, widths, heights, fonts, colours, alignment, headers and
' footers, margins, page breaks, pictures, hidden sheets and auto-fit are set on a real workbook that
' SaveAs writes out. Charts, the window and the print preview are plain state: nothing is drawn.
' Only the members that the program calls are here.
Imports System.Runtime.InteropServices
Imports ClosedXML.Excel
Imports ClosedXML.Excel.Drawings

Namespace Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Friend ReadOnly OpenBooks As New List(Of Workbook)
        ''' <summary>The range last copied to the clipboard, and the text it put there.</summary>
        Friend CopiedRange As Range, CopiedText As String

        ''' <summary>Excel counts as installed when its class key is registered, as on Windows.</summary>
        Public Sub New()
            Using mKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("Excel.Application")
                If mKey Is Nothing Then Throw New COMException("Cannot create ActiveX component.")
            End Using
            Workbooks = New Workbooks(Me)
            ActiveWindow = New Window(Me)
        End Sub

        Public ReadOnly Property Workbooks As Workbooks
        Public ReadOnly Property ActiveWindow As Window
        Public Property ActiveChart As Chart
        Public Property Visible As Boolean
        ''' <summary>XlWindowState: -4143 normal, -4140 minimized, -4137 maximized.</summary>
        Public Property WindowState As Integer = -4143

        Public ReadOnly Property ActiveWorkbook As Workbook
            Get
                Return OpenBooks.LastOrDefault()
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return ActiveWorkbook.ActiveSheet
            End Get
        End Property

        Public ReadOnly Property Selection As Range
            Get
                Return ActiveSheet.Selection
            End Get
        End Property

        Public ReadOnly Property ActiveCell As Range
            Get
                Return New Range(ActiveSheet, ActiveSheet.Selection.XL.FirstCell().AsRange())
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return ActiveSheet.Cells
            End Get
        End Property

        Public Function Range(ByVal Cell1 As Object) As Range
            Return ActiveSheet.Range(Cell1)
        End Function

        Public Function Sheets(ByVal Index As Object) As Worksheet
            Return ActiveWorkbook.Sheets(Index)
        End Function

        Public Sub Quit()
            ' The stub closes every workbook without saving and without asking. Excel prompts
            ' about unsaved changes unless its alerts are turned off.
            Workbooks.Close()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly App As Application

        Friend Sub New(ByVal pApp As Application)
            App = pApp
        End Sub

        Public Function Add() As Workbook
            Dim mBook As New XLWorkbook()
            mBook.AddWorksheet("Sheet1")
            Return New Workbook(App, mBook)
        End Function

        ''' <summary>
        ''' ReadOnly is ignored here. Excel opens the file read-only when it is True.
        ''' </summary>
        Public Function Open(ByVal FileName As String, Optional ByVal [ReadOnly] As Boolean = False) As Workbook
            Return New Workbook(App, New XLWorkbook(FileName))
        End Function

        Public Sub Close()
            For Each mBook As Workbook In App.OpenBooks.ToArray()
                mBook.Close(False)
            Next
        End Sub
    End Class

    Public Class Workbook
        Private ReadOnly App As Application
        Friend ReadOnly XL As XLWorkbook
        Friend ReadOnly SheetList As New List(Of Worksheet)
        Friend ActiveSheet As Worksheet

        Friend Sub New(ByVal pApp As Application, ByVal pBook As XLWorkbook)
            App = pApp
            XL = pBook
            For Each mSheet As IXLWorksheet In XL.Worksheets
                SheetList.Add(New Worksheet(App, Me, mSheet))
            Next
            ActiveSheet = If(SheetList.FirstOrDefault(Function(s) s.XL.TabActive), SheetList(0))
            App.OpenBooks.Add(Me)
        End Sub

        ''' <summary>A sheet by name or by its position from 1.</summary>
        Public Function Sheets(ByVal Index As Object) As Worksheet
            If TypeOf Index Is String Then
                Return SheetList.First(Function(s) String.Equals(s.XL.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
            End If
            Return SheetList(CInt(Index) - 1)
        End Function

        ''' <summary>Only XlFileFormat 51 (xlOpenXMLWorkbook, .xlsx) can be written.</summary>
        Public Sub SaveAs(ByVal FileName As String, Optional ByVal FileFormat As Integer = 51, Optional ByVal Password As String = "",
                          Optional ByVal WriteResPassword As String = "", Optional ByVal ReadOnlyRecommended As Boolean = False,
                          Optional ByVal CreateBackup As Boolean = False)
            ' Password, WriteResPassword, ReadOnlyRecommended and CreateBackup are ignored. Excel
            ' would protect the file with the passwords, mark it read-only recommended, or keep a
            ' backup copy.
            If FileFormat <> 51 Then Throw New NotSupportedException("File format " & FileFormat & " cannot be written.")
            XL.SaveAs(FileName)
        End Sub

        ''' <summary>
        ''' With no argument this stub discards changes silently. Excel, called without SaveChanges,
        ''' asks the user whether to save a changed workbook.
        ''' </summary>
        Public Sub Close(Optional ByVal SaveChanges As Boolean = False)
            If SaveChanges Then XL.Save()
            App.OpenBooks.Remove(Me)
            XL.Dispose()
        End Sub
    End Class

    Public Class Worksheet
        Implements Microsoft.Office.Interop.Excel.Worksheet

        Friend ReadOnly App As Application
        Private ReadOnly Book As Workbook
        Friend ReadOnly XL As IXLWorksheet
        Friend Selection As Range
        Private ReadOnly Charts As New Dictionary(Of String, ChartObject)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal pApp As Application, ByVal pBook As Workbook, ByVal pSheet As IXLWorksheet)
            App = pApp
            Book = pBook
            XL = pSheet
            Selection = New Range(Me, XL.Range("A1"))
            PageSetup = New PageSetup(XL)
            HPageBreaks = New HPageBreaks(XL)
            Shapes = New Shapes(Me)
        End Sub

        Public ReadOnly Property PageSetup As PageSetup
        Public ReadOnly Property HPageBreaks As HPageBreaks
        Public ReadOnly Property Shapes As Shapes

        ''' <summary>A1 references, such as "B2", "A1:C3" or "A:B".</summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object) As Microsoft.Office.Interop.Excel.Range Implements Microsoft.Office.Interop.Excel.Worksheet.Range
            Get
                Return New Range(Me, XL.Range(CStr(Cell1)))
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, XL.Range(1, 1, XLHelper.MaxRowNumber, XLHelper.MaxColumnNumber))
            End Get
        End Property

        Public Sub [Select]()
            Book.ActiveSheet = Me
            XL.SetTabActive()
        End Sub

        ''' <summary>
        ''' Hiding the last visible sheet fails, as in Excel.
        ''' </summary>
        Public Property Visible As Boolean
            Get
                Return XL.Visibility = XLWorksheetVisibility.Visible
            End Get
            Set(ByVal value As Boolean)
                If Not value AndAlso Book.SheetList.Where(Function(s) s.Visible).Count() <= 1 Then
                    Throw New COMException("Unable to set the Visible property of the Sheets class")
                End If
                XL.Visibility = If(value, XLWorksheetVisibility.Visible, XLWorksheetVisibility.Hidden)
            End Set
        End Property

        ''' <summary>
        ''' Pastes at the selection the range last copied while the clipboard still holds its text;
        ''' otherwise the clipboard's text, one cell per tab and one row per line.
        ''' </summary>
        Public Sub Paste()
            Dim mText As String = System.Windows.Forms.Clipboard.GetText()
            Dim mTarget As IXLCell = Selection.XL.FirstCell()
            If App.CopiedRange IsNot Nothing AndAlso mText = App.CopiedText Then
                mTarget.CopyFrom(App.CopiedRange.XL)
                Return
            End If
            Dim mLines() As String = mText.Replace(vbCrLf, vbLf).TrimEnd(CChar(vbLf)).Split(CChar(vbLf))
            For mRow As Integer = 0 To mLines.Length - 1
                Dim mValues() As String = mLines(mRow).Split(CChar(vbTab))
                For mColumn As Integer = 0 To mValues.Length - 1
                    Global.Excel.Range.Enter(mTarget.CellBelow(mRow).CellRight(mColumn), mValues(mColumn))
                Next
            Next
        End Sub

        Public Function ChartObjects(ByVal Index As Object) As ChartObject
            ' An unknown name makes a new, empty chart here. Excel raises an error when the sheet
            ' has no chart object of that name.
            If Not Charts.ContainsKey(CStr(Index)) Then Charts(CStr(Index)) = New ChartObject(App)
            Return Charts(CStr(Index))
        End Function

        Public Sub PrintPreview()
        End Sub

        ''' <summary>Distance in points from the sheet's left edge to the column.</summary>
        Friend Function ColumnLeft(ByVal pColumn As Integer) As Double
            Dim mLeft As Double = 0
            For mColumn As Integer = 1 To pColumn - 1
                mLeft += ColumnPoints(mColumn)
            Next
            Return mLeft
        End Function

        Friend Function RowTop(ByVal pRow As Integer) As Double
            Dim mTop As Double = 0
            For mRow As Integer = 1 To pRow - 1
                mTop += XL.Row(mRow).Height
            Next
            Return mTop
        End Function

        ''' <summary>A width in characters of the default font is 7 pixels a character and 5 of padding.</summary>
        Friend Function ColumnPoints(ByVal pColumn As Integer) As Double
            Return Math.Truncate(XL.Column(pColumn).Width * 7 + 5) * 0.75
        End Function
    End Class

    Public Class Range
        Implements Microsoft.Office.Interop.Excel.Range

        Private ReadOnly Sheet As Worksheet
        Friend ReadOnly XL As IXLRange

        Friend Sub New(ByVal pSheet As Worksheet, ByVal pRange As IXLRange)
            Sheet = pSheet
            XL = pRange
        End Sub

        Private ReadOnly Property FirstColumn As Integer
            Get
                Return XL.RangeAddress.FirstAddress.ColumnNumber
            End Get
        End Property

        Private ReadOnly Property FirstRow As Integer
            Get
                Return XL.RangeAddress.FirstAddress.RowNumber
            End Get
        End Property

        Private ReadOnly Property LastColumn As Integer
            Get
                Return XL.RangeAddress.LastAddress.ColumnNumber
            End Get
        End Property

        Private ReadOnly Property LastRow As Integer
            Get
                Return XL.RangeAddress.LastAddress.RowNumber
            End Get
        End Property

        Public Sub [Select]()
            Sheet.Selection = Me
        End Sub

        ''' <summary>
        ''' With a destination the range is copied there directly; without one it goes to the clipboard
        ''' as tab-separated text, for the sheet's Paste.
        ''' </summary>
        Public Function Copy(Optional ByVal Destination As Object = Nothing) As Object Implements Microsoft.Office.Interop.Excel.Range.Copy
            If Destination IsNot Nothing Then
                DirectCast(Destination, Range).XL.FirstCell().CopyFrom(XL)
                Return True
            End If
            Dim mText As String = String.Join("", XL.Rows().Select(Function(r) String.Join(vbTab, r.Cells().Select(Function(c) c.GetFormattedString())) & vbCrLf))
            System.Windows.Forms.Clipboard.SetText(mText)
            Sheet.App.CopiedRange = Me
            Sheet.App.CopiedText = mText
            Return True
        End Function

        Public Sub Merge()
            XL.Merge()
        End Sub

        Public Sub ClearContents()
            XL.Clear(XLClearOptions.Contents)
        End Sub

        ''' <summary>Entering a value: "=" starts an R1C1 formula, and numeric text becomes a number.</summary>
        Public WriteOnly Property FormulaR1C1 As Object
            Set(ByVal value As Object)
                For Each mCell As IXLCell In XL.Cells()
                    Enter(mCell, value)
                Next
            End Set
        End Property

        Friend Shared Sub Enter(ByVal pCell As IXLCell, ByVal pValue As Object)
            Dim mNumber As Double
            If pValue Is Nothing OrElse IsDBNull(pValue) Then
                pCell.Clear(XLClearOptions.Contents)
            ElseIf TypeOf pValue Is String AndAlso CStr(pValue).StartsWith("=") Then
                pCell.FormulaR1C1 = CStr(pValue)
            ElseIf TypeOf pValue Is String AndAlso Double.TryParse(CStr(pValue), mNumber) Then
                pCell.Value = mNumber
            ElseIf TypeOf pValue Is String Then
                pCell.Value = CStr(pValue)
            Else
                pCell.Value = XLCellValue.FromObject(pValue)
            End If
        End Sub

        ''' <summary>The first cell as displayed, with its number format applied.</summary>
        Public ReadOnly Property Text As String
            Get
                Return XL.FirstCell().GetFormattedString()
            End Get
        End Property

        ''' <summary>Column width in characters.</summary>
        Public WriteOnly Property ColumnWidth As Double
            Set(ByVal value As Double)
                Sheet.XL.Columns(FirstColumn, LastColumn).Width = value
            End Set
        End Property

        ''' <summary>Row height in points.</summary>
        Public WriteOnly Property RowHeight As Double
            Set(ByVal value As Double)
                Sheet.XL.Rows(FirstRow, LastRow).Height = value
            End Set
        End Property

        ''' <summary>XlHAlign: -4131 left, -4108 center, -4152 right; any other value is general.</summary>
        Public WriteOnly Property HorizontalAlignment As Integer
            Set(ByVal value As Integer)
                Select Case value
                    Case -4131 : XL.Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Left
                    Case -4108 : XL.Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center
                    Case -4152 : XL.Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Right
                    Case Else : XL.Style.Alignment.Horizontal = XLAlignmentHorizontalValues.General
                End Select
            End Set
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font(XL.Style.Font)
            End Get
        End Property

        Public ReadOnly Property Interior As Interior
            Get
                Return New Interior(XL.Style.Fill)
            End Get
        End Property

        ''' <summary>Points from the sheet's top edge.</summary>
        Public ReadOnly Property Top As Double
            Get
                Return Sheet.RowTop(FirstRow)
            End Get
        End Property

        ''' <summary>Points from the sheet's left edge.</summary>
        Public ReadOnly Property Left As Double
            Get
                Return Sheet.ColumnLeft(FirstColumn)
            End Get
        End Property

        Public ReadOnly Property EntireColumn As Range
            Get
                Return New Range(Sheet, Sheet.XL.Range(1, FirstColumn, XLHelper.MaxRowNumber, LastColumn))
            End Get
        End Property

        ''' <summary>Fits the width of each used column of the range to its contents.</summary>
        Public Sub AutoFit()
            For Each mColumn As IXLColumn In Sheet.XL.ColumnsUsed()
                If mColumn.ColumnNumber() >= FirstColumn AndAlso mColumn.ColumnNumber() <= LastColumn Then mColumn.AdjustToContents()
            Next
        End Sub
    End Class

    Public Class Font
        Private ReadOnly XL As IXLFont

        Friend Sub New(ByVal pFont As IXLFont)
            XL = pFont
        End Sub

        Public WriteOnly Property Name As String
            Set(ByVal value As String)
                XL.FontName = value
            End Set
        End Property

        Public WriteOnly Property Size As Double
            Set(ByVal value As Double)
                XL.FontSize = value
            End Set
        End Property

        Public WriteOnly Property Bold As Boolean
            Set(ByVal value As Boolean)
                XL.Bold = value
            End Set
        End Property

        ''' <summary>An index into the default palette.</summary>
        Public WriteOnly Property ColorIndex As Integer
            Set(ByVal value As Integer)
                XL.FontColor = XLColor.FromIndex(value)
            End Set
        End Property

        ''' <summary>An RGB integer, R + G*256 + B*65536.</summary>
        Public WriteOnly Property Color As Integer
            Set(ByVal value As Integer)
                XL.FontColor = ToColor(value)
            End Set
        End Property

        ''' <summary>
        ''' TintAndShade is only stored and never reaches the font colour. Excel lightens or darkens
        ''' the colour by it.
        ''' </summary>
        Public Property TintAndShade As Double

        Friend Shared Function ToColor(ByVal pRGB As Integer) As XLColor
            Return XLColor.FromArgb(pRGB And 255, (pRGB >> 8) And 255, (pRGB >> 16) And 255)
        End Function
    End Class

    Public Class Interior
        Private ReadOnly XL As IXLFill

        Friend Sub New(ByVal pFill As IXLFill)
            XL = pFill
        End Sub

        ''' <summary>XlPattern: 1 is solid, -4142 none.</summary>
        Public WriteOnly Property Pattern As Integer
            Set(ByVal value As Integer)
                ' Any value other than -4142 gives a solid fill. Excel applies the requested
                ' pattern, such as a grey or striped one.
                XL.PatternType = If(value = -4142, XLFillPatternValues.None, XLFillPatternValues.Solid)
            End Set
        End Property

        ''' <summary>-4105 is automatic, palette index 64.</summary>
        Public WriteOnly Property PatternColorIndex As Integer
            Set(ByVal value As Integer)
                XL.PatternColor = XLColor.FromIndex(If(value = -4105, 64, value))
            End Set
        End Property

        Public WriteOnly Property Color As Integer
            Set(ByVal value As Integer)
                XL.BackgroundColor = Font.ToColor(value)
            End Set
        End Property

        ''' <summary>
        ''' Both tint values are only stored and never change the fill. Excel applies them to the
        ''' background and pattern colours.
        ''' </summary>
        Public Property TintAndShade As Double
        Public Property PatternTintAndShade As Double
    End Class

    Public Class PageSetup
        Private ReadOnly XL As IXLWorksheet

        Friend Sub New(ByVal pSheet As IXLWorksheet)
            XL = pSheet
        End Sub

        Public WriteOnly Property LeftHeader As String
            Set(ByVal value As String)
                SetText(XL.PageSetup.Header.Left, value)
            End Set
        End Property

        Public WriteOnly Property CenterHeader As String
            Set(ByVal value As String)
                SetText(XL.PageSetup.Header.Center, value)
            End Set
        End Property

        Public WriteOnly Property RightHeader As String
            Set(ByVal value As String)
                SetText(XL.PageSetup.Header.Right, value)
            End Set
        End Property

        Public WriteOnly Property LeftFooter As String
            Set(ByVal value As String)
                SetText(XL.PageSetup.Footer.Left, value)
            End Set
        End Property

        Public WriteOnly Property CenterFooter As String
            Set(ByVal value As String)
                SetText(XL.PageSetup.Footer.Center, value)
            End Set
        End Property

        Public WriteOnly Property RightFooter As String
            Set(ByVal value As String)
                SetText(XL.PageSetup.Footer.Right, value)
            End Set
        End Property

        ''' <summary>Points; ClosedXML keeps margins in inches.</summary>
        Public WriteOnly Property TopMargin As Double
            Set(ByVal value As Double)
                XL.PageSetup.Margins.Top = value / 72
            End Set
        End Property

        Private Shared Sub SetText(ByVal pPart As IXLHFItem, ByVal pText As String)
            pPart.Clear()
            pPart.AddText(pText)
        End Sub
    End Class

    Public Class HPageBreaks
        Private ReadOnly XL As IXLWorksheet

        Friend Sub New(ByVal pSheet As IXLWorksheet)
            XL = pSheet
        End Sub

        ''' <summary>The break goes above the first row of Before.</summary>
        Public Sub Add(ByVal Before As Range)
            XL.PageSetup.AddHorizontalPageBreak(Before.XL.RangeAddress.FirstAddress.RowNumber - 1)
        End Sub
    End Class

    Public Class Shapes
        Private ReadOnly Sheet As Worksheet

        Friend Sub New(ByVal pSheet As Worksheet)
            Sheet = pSheet
        End Sub

        ''' <summary>Position and size in points. The picture is always embedded.</summary>
        Public Function AddPicture(ByVal Filename As String, ByVal LinkToFile As Boolean, ByVal SaveWithDocument As Boolean,
                                   ByVal Left As Double, ByVal Top As Double, ByVal Width As Double, ByVal Height As Double) As Shape
            Dim mPicture As IXLPicture = Sheet.XL.AddPicture(Filename)
            mPicture.Placement = XLPicturePlacement.Move
            Dim mShape As New Shape(Sheet, mPicture.WithSize(CInt(Width / 0.75), CInt(Height / 0.75)))
            mShape.Left = Left
            mShape.Top = Top
            Return mShape
        End Function
    End Class

    ''' <summary>
    ''' A picture on a sheet, anchored to the cell under its top-left corner. Rotation is kept as state:
    ''' ClosedXML cannot write it.
    ''' </summary>
    Public Class Shape
        Private ReadOnly Sheet As Worksheet
        Private ReadOnly XL As IXLPicture
        Private mLeft As Double, mTop As Double

        Friend Sub New(ByVal pSheet As Worksheet, ByVal pPicture As IXLPicture)
            Sheet = pSheet
            XL = pPicture
        End Sub

        Public Property Rotation As Double

        Public ReadOnly Property ShapeRange As Shape
            Get
                Return Me
            End Get
        End Property

        Public Property Left As Double
            Get
                Return mLeft
            End Get
            Set(ByVal value As Double)
                mLeft = value
                Place()
            End Set
        End Property

        Public Property Top As Double
            Get
                Return mTop
            End Get
            Set(ByVal value As Double)
                mTop = value
                Place()
            End Set
        End Property

        Private Sub Place()
            Dim mColumn As Integer = 1, mRow As Integer = 1
            Dim mColumnLeft As Double = 0, mRowTop As Double = 0
            While mColumnLeft + Sheet.ColumnPoints(mColumn) <= mLeft
                mColumnLeft += Sheet.ColumnPoints(mColumn)
                mColumn += 1
            End While
            While mRowTop + Sheet.XL.Row(mRow).Height <= mTop
                mRowTop += Sheet.XL.Row(mRow).Height
                mRow += 1
            End While
            XL.MoveTo(Sheet.XL.Cell(mRow, mColumn), CInt((mLeft - mColumnLeft) / 0.75), CInt((mTop - mRowTop) / 0.75))
        End Sub
    End Class

    Public Class ChartObject
        Private ReadOnly App As Application
        Private ReadOnly mChart As New Chart

        Friend Sub New(ByVal pApp As Application)
            App = pApp
        End Sub

        Public Sub Activate()
            App.ActiveChart = mChart
        End Sub
    End Class

    Public Class Chart
        Public ReadOnly Property ChartArea As New ChartArea
        Public ReadOnly Property ChartTitle As New ChartTitle
        Public Property HasTitle As Boolean
    End Class

    Public Class ChartArea
        ''' <summary>
        ''' Selecting the chart area does nothing here. Excel makes it the current selection.
        ''' </summary>
        Public Sub [Select]()
        End Sub
    End Class

    Public Class ChartTitle
        ''' <summary>Excel's Characters object; here the title itself carries the Text.</summary>
        Public ReadOnly Property Characters As ChartTitle
            Get
                Return Me
            End Get
        End Property

        Public Property Text As String
    End Class

    Public Class Window
        Private ReadOnly App As Application

        Friend Sub New(ByVal pApp As Application)
            App = pApp
        End Sub

        ''' <summary>Only the active sheet is ever selected here.</summary>
        Public ReadOnly Property SelectedSheets As Worksheet
            Get
                Return App.ActiveSheet
            End Get
        End Property
    End Class
End Namespace
