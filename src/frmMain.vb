''' <summary>
''' Main window: one button per report. A run reads the students from the PIndividual rows, lets the
''' selection dialogs choose them and the output, then opens the report's form over the chosen rows
''' (Print Format) or writes those rows to an Excel workbook (Export To Excel).
''' </summary>
Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        INIfileName = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ObviRa.ini")
        ' |DataDirectory| in the rptSch connection string stands for the program's folder.
        AppDomain.CurrentDomain.SetData("DataDirectory", AppDomain.CurrentDomain.BaseDirectory)
        oSELECT = New Collection
        CSELECT = New Collection
        BSELECT = New Collection
        ' The Temp collections keep the last choice from run to run, so the dialogs can restore it.
        TempoSELECT = New Collection
        TempCSELECT = New Collection
        TempBSELECT = New Collection
        TempSelCBPrint = ""
    End Sub

    Private Sub btnIndividual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndividual.Click
        Dim frm As New frmIndividual
        RunReport("I", btnIndividual.Text, frm, frm.PIndividualBindingSource)
    End Sub

    Private Sub btnIndividualSC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndividualSC.Click
        Dim frm As New frmIndividualSC
        RunReport("I", btnIndividualSC.Text, frm, frm.PIndividualBindingSource)
    End Sub

    Private Sub btnIndividualQ120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndividualQ120.Click
        Dim frm As New frmIndividualQ120
        RunReport("I", btnIndividualQ120.Text, frm, frm.PIndividualBindingSource)
    End Sub

    Private Sub btnIndividualImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndividualImage.Click
        Dim frm As New frmIndividualImage
        RunReport("IM", btnIndividualImage.Text, frm, frm.PIndividualBindingSource)
    End Sub

    Private Sub btnIndividualImageQ120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndividualImageQ120.Click
        Dim frm As New frmIndividualImageQ120
        RunReport("IM", btnIndividualImageQ120.Text, frm, frm.PIndividualBindingSource)
    End Sub

    ''' <summary>
    ''' pReport is "I" or "IM"; pForm is shown over the chosen rows through pRows, or disposed when the
    ''' run is cancelled or exported.
    ''' </summary>
    Private Sub RunReport(ByVal pReport As String, ByVal pName As String, ByVal pForm As Form, ByVal pRows As BindingSource)
        Dim mKey As String = If(pReport = "IM", "IndvImg", "Indv")
        Dim mTable As New rptSchDataSet.PIndividualDataTable
        Dim mFilter As String

        TempReport = pReport
        TempSelPrint = ReadFromINI("REPORT", mKey)
        ' The student dialogs append this run's choice to it; frmClassBandList replaces CSELECT and
        ' BSELECT itself on OK.
        oSELECT = New Collection
        Using mAdapter As New rptSchDataSetTableAdapters.PIndividualTableAdapter
            mAdapter.Fill(mTable)
        End Using

        If mTable.Select("TRIM(ISNULL(StudClass, '')) <> ''").Length > 0 Then
            mFilter = SelectByClassBand(mTable)
        Else
            mFilter = SelectByStudent(mTable)
        End If
        If mFilter Is Nothing Then
            pForm.Dispose()
            Exit Sub
        End If

        ' The dialog has just saved the output choice.
        SelPrint = ReadFromINI("REPORT", mKey)
        TempSelPrint = SelPrint
        If SelPrint = "P" Then
            pRows.Filter = mFilter
            pForm.Show()
        Else
            pForm.Dispose()
            ExportToExcel(pReport, pName, mTable, mTable.Select(mFilter))
        End If
    End Sub

    ''' <summary>
    ''' frmClassBandList chooses classes or bands, then frmCBStudList the students that fit them. Returns
    ''' the row filter of the chosen students, or Nothing when a dialog is cancelled.
    ''' </summary>
    Private Function SelectByClassBand(ByVal pTable As DataTable) As String
        Dim frmCB As New frmClassBandList
        Dim mListed As New HashSet(Of String)

        For Each mRow As DataRow In pTable.Rows
            Dim mClass As String = mRow("StudClass").ToString.Trim
            Dim mBand As String = If(mRow("StudBand").ToString.Trim = "", "Blank Band", mRow("StudBand").ToString.Trim)
            If mClass <> "" AndAlso Not frmCB.chkCSELECT.Items.Contains(mClass) Then frmCB.chkCSELECT.Items.Add(mClass)
            If Not frmCB.chkBSELECT.Items.Contains(mBand) Then frmCB.chkBSELECT.Items.Add(mBand)
        Next
        frmCB.ShowDialog(Me)
        If Not frmCB.OK Then Return Nothing

        Dim frmStud As New frmCBStudList
        For Each mRow As DataRow In pTable.Rows
            Dim mClass As String = mRow("StudClass").ToString.Trim
            Dim mBand As String = mRow("StudBand").ToString.Trim
            Dim mName As String = mRow("StudentName").ToString.Trim
            If SelCBPrint <> "B" AndAlso Not InCollection(CSELECT, mClass) Then Continue For
            If SelCBPrint <> "C" AndAlso Not InCollection(BSELECT, mBand) Then Continue For
            If mListed.Add(mClass & "~" & mBand & "~" & mName) Then frmStud.dgvClass.Rows.Add(mClass, mBand, False, mName)
        Next
        frmStud.ShowDialog(Me)
        If Not frmStud.OK Then Return Nothing
        Return "TRIM(ISNULL(StudClass, '')) + '~' + TRIM(ISNULL(StudBand, '')) + '~' + TRIM(ISNULL(StudentName, '')) IN (" & QuotedList(oSELECT) & ")"
    End Function

    ''' <summary>
    ''' frmSELECT chooses among the students' names. Returns the row filter of the chosen students, or
    ''' Nothing when the dialog is cancelled.
    ''' </summary>
    Private Function SelectByStudent(ByVal pTable As DataTable) As String
        Dim frmSel As New frmSELECT

        For Each mRow As DataRow In pTable.Rows
            Dim mName As String = mRow("StudentName").ToString.Trim
            If Not frmSel.chkLBSELECT.Items.Contains(mName) Then frmSel.chkLBSELECT.Items.Add(mName)
        Next
        frmSel.ShowDialog(Me)
        If Not frmSel.OK Then Return Nothing
        Return "TRIM(ISNULL(StudentName, '')) IN (" & QuotedList(oSELECT) & ")"
    End Function

    Private Shared Function InCollection(ByVal pList As Collection, ByVal pValue As String) As Boolean
        For Each mItem As Object In pList
            If mItem = pValue Then Return True
        Next
        Return False
    End Function

    ''' <summary>The entries as row-filter string literals, separated by commas.</summary>
    Private Shared Function QuotedList(ByVal pList As Collection) As String
        Dim mItems As New List(Of String)
        For Each mItem As Object In pList
            mItems.Add("'" & Replace(mItem, "'", "''") & "'")
        Next
        Return String.Join(", ", mItems)
    End Function

    ''' <summary>
    ''' A header row of the column names and a row per chosen row, with each row's picture for "IM",
    ''' saved beside the program under pName and shown in Excel's print preview.
    ''' </summary>
    Private Sub ExportToExcel(ByVal pReport As String, ByVal pName As String, ByVal pTable As DataTable, ByVal pRows() As DataRow)
        Dim mExcel As New clsExcel
        Dim mFile As String
        Dim mImageColumn As Integer = pTable.Columns.IndexOf("ImageFile")

        If Not mExcel.ExcelAppsExist() Then Exit Sub
        oEXCEL = CreateObject("Excel.Application")
        oEXCEL.Workbooks.Add()
        For mColumn As Integer = 0 To pTable.Columns.Count - 1
            mExcel.WriteCell(CellName(mColumn, 1), pTable.Columns(mColumn).ColumnName)
            For mRow As Integer = 0 To pRows.Length - 1
                mExcel.WriteCell(CellName(mColumn, mRow + 2), pRows(mRow)(mColumn))
            Next
        Next
        If pReport = "IM" Then
            For mRow As Integer = 0 To pRows.Length - 1
                mExcel.InsertPicture(CellName(mImageColumn, mRow + 2), pRows(mRow)("ImageFile").ToString, "", 45, 60)
            Next
        End If
        mFile = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, pName & mExcel.ExcelFileExt)
        mExcel.ExcelSaveWorkBook(mFile)
        mExcel.ExcelCloseWorkBook()
        oEXCEL.Quit()
        mExcel.PreviewReport(mFile, "Sheet1")
    End Sub

    ''' <summary>The A1 name of a cell; pColumn counts from 0 and pRow from 1.</summary>
    Private Shared Function CellName(ByVal pColumn As Integer, ByVal pRow As Integer) As String
        Dim mName As String = ""
        pColumn += 1
        Do While pColumn > 0
            mName = Chr(65 + (pColumn - 1) Mod 26) & mName
            pColumn = (pColumn - 1) \ 26
        Loop
        Return mName & pRow
    End Function
End Class
