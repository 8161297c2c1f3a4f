<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class frmMainTests
    Inherits FormsTest

    Private ReadOnly frm As New ObviRa.frmMain

    Public Sub New()
        frm.Show()
        TestData.NewFolder()
    End Sub

    <Fact>
    Public Sub ClassPathPrintsTheChosenStudents()
        TestData.AddStudent("1A", "Gold", "Alice")
        TestData.AddStudent("1A", "", "Ben")
        TestData.AddStudent("1B", "Silver", "Chen")
        OnDialog(Of ObviRa.frmClassBandList)(Sub(d)
                                                 d.chkCSELECT.SetItemChecked(1, False)
                                                 d.btnOK.PerformClick()
                                             End Sub)
        OnDialog(Of ObviRa.frmCBStudList)(Sub(d)
                                              d.rbtFast.Checked = True
                                              d.dgvClass.Item(2, 1).Value = True
                                              d.btnOK.PerformClick()
                                          End Sub)
        frm.btnIndividual.PerformClick()

        Dim mReport As ObviRa.frmIndividual = OpenForm(Of ObviRa.frmIndividual)()
        Dim mRows As DataTable = ReportRows(mReport, "rptSchDataSet_PIndividual")
        Assert.Equal({"Ben"}, mRows.AsEnumerable().Select(Function(r) r("StudentName").ToString()))
    End Sub
End Class
