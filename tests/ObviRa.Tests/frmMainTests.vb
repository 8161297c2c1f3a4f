Imports ClosedXML.Excel
Imports ObviRa

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Report runs started from the main window's buttons, through the real dialogs and report forms,
''' over rows put into a copy of the database.
''' </summary>
Public Class frmMainTests
    Inherits FormsTest

    ''' <summary>
    ''' Not ReadOnly, because the restart test replaces it with a new main window.
    ''' </summary>
    Private frm As New frmMain
    Private ReadOnly mFolder As String

    Public Sub New()
        frm.Show()
        ' NewFolder points DataDirectory and the INI file at this test's folder before any button
        ' is clicked.
        mFolder = TestData.NewFolder()
    End Sub

    Private Function StudentNames(ByVal pForm As Form) As IEnumerable(Of String)
        Return ReportRows(pForm, "rptSchDataSet_PIndividual").AsEnumerable().Select(Function(r) r("StudentName").ToString())
    End Function

    <Fact>
    Public Sub ClassPathPrintsOnlyTheChosenStudents()
        TestData.AddStudent("1A", "Gold", "Alice")
        TestData.AddStudent("1A", "", "Ben")
        TestData.AddStudent("1B", "Silver", "Chen")
        ' Steps are queued before the click, because PerformClick waits inside each modal dialog.
        ' The timer then runs the steps in order as each dialog opens.
        OnDialog(Of frmClassBandList)(Sub(d)
                                          Assert.Equal({"1A", "1B"}, d.chkCSELECT.Items.Cast(Of String))
                                          ' Classes and bands are expected in the order the
                                          ' students were added, with the empty band shown as
                                          ' Blank Band.
                                          Assert.Equal({"Gold", "Blank Band", "Silver"}, d.chkBSELECT.Items.Cast(Of String))
                                          ' The classes start ticked, so unticking 1B leaves only
                                          ' 1A and its two students.
                                          d.chkCSELECT.SetItemChecked(1, False)
                                          d.btnOK.PerformClick()
                                      End Sub)
        OnDialog(Of frmCBStudList)(Sub(d)
                                       Assert.Equal(2, d.dgvClass.Rows.Count)
                                       d.rbtPrint.Checked = True
                                       ' Column 2 is the tick box. Ticking row 1 chooses Ben, so
                                       ' he is the only name printed.
                                       d.dgvClass.Item(2, 1).Value = True
                                       d.btnOK.PerformClick()
                                   End Sub)
        frm.btnIndividual.PerformClick()

        Assert.Equal(0, StepsLeft)
        ' The print choice is stored as P under REPORT/Indv in the INI file.
        Assert.Equal("P", ReadFromINI("REPORT", "Indv"))
        Assert.Equal({"Ben"}, StudentNames(OpenForm(Of frmIndividual)()))
    End Sub

    <Fact>
    Public Sub BlankBandListsTheStudentsWithoutABandAndCancelEndsTheRun()
        TestData.AddStudent("1A", "Gold", "Alice")
        TestData.AddStudent("1A", "", "Ben")
        ' Execute stores Nothing as NULL, and the Blank Band choice must list Chen as well as
        ' Ben's empty band.
        TestData.AddStudent("1B", Nothing, "Chen")
        Dim mListed() As String = Nothing
        OnDialog(Of frmClassBandList)(Sub(d)
                                          d.rbtBand.PerformClick()
                                          d.chkBSELECT.SetItemChecked(d.chkBSELECT.Items.IndexOf("Blank Band"), True)
                                          d.btnOK.PerformClick()
                                      End Sub)
        OnDialog(Of frmCBStudList)(Sub(d)
                                       mListed = d.dgvClass.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(3).Value.ToString()).ToArray()
                                       d.btnCANCEL.PerformClick()
                                   End Sub)
        frm.btnIndividualQ120.PerformClick()

        Assert.Equal({"Ben", "Chen"}, mListed)
        ' After the cancel, the program's shared BSELECT holds the one empty band that was chosen.
        Assert.Equal({""}, BSELECT.Cast(Of String))
        Assert.Null(OpenForm(Of frmIndividualQ120)())
        ' Cancelling ends the run before any choice is written, so no INI file is created.
        Assert.False(File.Exists(INIfileName))
    End Sub

    <Fact>
    Public Sub OKWithoutATickedClassIsRefusedAlsoAfterARefusal()
        TestData.AddStudent("1A", "Gold", "Alice")
        Dim mAccepted As New List(Of Boolean)
        ' The step restarts the timer before it runs, so the two message boxes raised by the
        ' refused OKs are closed by the next two steps while PerformClick waits.
        OnDialog(Of frmClassBandList)(Sub(d)
                                          d.rbtClassBand.PerformClick()
                                          d.chkCSELECT.SetItemChecked(0, True)
                                          d.btnOK.PerformClick()
                                          mAccepted.Add(d.OK)
                                          d.chkCSELECT.SetItemChecked(0, False)
                                          ' With class-and-band chosen, a ticked band alone must
                                          ' not satisfy OK, even after the first refusal.
                                          d.chkBSELECT.SetItemChecked(0, True)
                                          d.btnOK.PerformClick()
                                          mAccepted.Add(d.OK)
                                          d.btnCANCEL.PerformClick()
                                      End Sub)
        ' The form MessageBox shows is a nested type, so it is matched by its declaring type.
        OnDialog(Function(f) f.GetType().DeclaringType Is GetType(MessageBox), Sub(f) f.Close())
        OnDialog(Function(f) f.GetType().DeclaringType Is GetType(MessageBox), Sub(f) f.Close())
        frm.btnIndividual.PerformClick()

        Assert.Equal(0, StepsLeft)
        Assert.Equal({False, False}, mAccepted)
    End Sub

    <Fact>
    Public Sub WithoutClassesTheStudentsAreChosenByName()
        TestData.AddStudent("", "", "Alice")
        ' An empty class and a NULL class both count as no class, so the run offers frmSELECT with
        ' names instead of the class and band dialog.
        TestData.AddStudent(Nothing, "", "Ben")
        ' OK with no student ticked shows a message and keeps the dialog open.
        OnDialog(Of frmSELECT)(Sub(d) d.btnOK.PerformClick())
        ' After this box is closed, the same frmSELECT is matched again by the next step.
        OnDialog(Function(f) f.GetType().DeclaringType Is GetType(MessageBox), Sub(f) f.Close())
        OnDialog(Of frmSELECT)(Sub(d)
                                   d.chkLBSELECT.SetItemChecked(d.chkLBSELECT.Items.IndexOf("Ben"), True)
                                   d.rbtPrint.Checked = True
                                   d.btnOK.PerformClick()
                               End Sub)
        frm.btnIndividualSC.PerformClick()

        Assert.Equal(0, StepsLeft)
        Assert.Equal({"Ben"}, StudentNames(OpenForm(Of frmIndividualSC)()))
    End Sub

    <Fact>
    Public Sub ExportToExcelSavesTheChosenRowsWithTheirPictures()
        Dim mPicture As String = TestData.NewPicture(mFolder)
        TestData.AddStudent("1A", "Gold", "Alice", "85", mPicture)
        TestData.AddStudent("1B", "Silver", "Ben", "72", mPicture)
        Dim mFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Individual Report with Image.xlsx")
        ' The export writes beside the program under a fixed name, so the old file is deleted
        ' first to be sure the workbook read below comes from this run.
        File.Delete(mFile)
        ' OK with the defaults is expected to list all students.
        OnDialog(Of frmClassBandList)(Sub(d) d.btnOK.PerformClick())
        OnDialog(Of frmCBStudList)(Sub(d)
                                       ' Only Alice is ticked, so row 3 of the sheet must stay
                                       ' empty.
                                       d.dgvClass.Item(2, 0).Value = True
                                       d.btnOK.PerformClick()
                                   End Sub)
        frm.btnIndividualImage.PerformClick()

        ' Excel must have been quit once the workbook was saved.
        Assert.Null(oEXCEL)
        Using mBook As New XLWorkbook(mFile)
            Dim mSheet As IXLWorksheet = mBook.Worksheet("Sheet1")
            Assert.Equal("StudentName", mSheet.Cell("D1").GetString())
            Assert.Equal("Alice", mSheet.Cell("D2").GetString())
            Assert.Equal(85.0, mSheet.Cell("F2").GetDouble())
            ' The band lands in column DZ and the picture is placed at DX on Alice's row.
            Assert.Equal("Gold", mSheet.Cell("DZ2").GetString())
            Assert.True(mSheet.Row(3).IsEmpty())
            Assert.Equal("DX2", mSheet.Pictures.Single().TopLeftCell.Address.ToStringRelative())
        End Using
    End Sub

    <Fact>
    Public Sub TheLastChoiceIsRestoredOnTheNextRunAndAfterARestart()
        TestData.AddStudent("", "", "Alice")
        TestData.AddStudent("", "", "Ben")
        Dim mPrint As New List(Of Boolean), mTicked As New List(Of String())
        OnDialog(Of frmSELECT)(Sub(d)
                                   d.chkLBSELECT.SetItemChecked(1, True)
                                   d.rbtPrint.Checked = True
                                   d.btnOK.PerformClick()
                               End Sub)
        ' The first run ticks Ben and chooses print, so both choices are stored.
        frm.btnIndividual.PerformClick()
        ' Run 1 uses the same window. The restart at its end makes run 2 start in a new window,
        ' and each run is cancelled so that nothing is stored over the first choice.
        For mRun As Integer = 1 To 2
            OnDialog(Of frmSELECT)(Sub(d)
                                       mPrint.Add(d.rbtPrint.Checked)
                                       mTicked.Add(d.chkLBSELECT.CheckedItems.Cast(Of String).ToArray())
                                       d.btnCANCEL.PerformClick()
                                   End Sub)
            frm.btnIndividualQ120.PerformClick()
            ' The restart: a new main window, pointed at this test's database and INI file again.
            frm = New frmMain
            frm.Show()
            AppDomain.CurrentDomain.SetData("DataDirectory", mFolder)
            INIfileName = Path.Combine(mFolder, "ObviRa.ini")
        Next

        ' The print choice is restored in both runs, but Ben's tick only in the first: after the
        ' restart no name is ticked.
        Assert.Equal({True, True}, mPrint)
        Assert.Equal({"Ben"}, mTicked(0))
        Assert.Empty(mTicked(1))
    End Sub
End Class
