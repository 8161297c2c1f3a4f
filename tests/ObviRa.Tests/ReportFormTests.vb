''' <summary>The five report forms, shown over rows put into the database, through the viewer stand-in.</summary>
Public Class ReportFormTests
    Inherits FormsTest

    ''' <summary>
    ''' Each test starts on a fresh copy of the database with two students, Alice with band Gold and
    ''' Ben with an empty band, and one PTitle row for Green Hill, so that both DataSets a form may
    ''' name have rows to show.
    ''' </summary>
    Public Sub New()
        TestData.NewFolder()
        TestData.AddStudent("1A", "Gold", "Alice")
        TestData.AddStudent("1B", "", "Ben")
        TestData.Execute("INSERT INTO PTitle (SchName, Subject, Range) VALUES ($1, 'Maths', 120)", "Green Hill")
    End Sub

    ''' <summary>
    ''' Each case names a form and says whether its report definition lists the answer field _120
    ''' and the ImageFile field. The image forms are also expected to have no PTitle DataSet.
    ''' </summary>
    <Theory>
    <InlineData(GetType(ObviRa.frmIndividual), False, False)>
    <InlineData(GetType(ObviRa.frmIndividualSC), False, False)>
    <InlineData(GetType(ObviRa.frmIndividualQ120), True, False)>
    <InlineData(GetType(ObviRa.frmIndividualImage), False, True)>
    <InlineData(GetType(ObviRa.frmIndividualImageQ120), True, True)>
    Public Sub FormShowsTheRowsInTheColumnsOfItsDefinition(ByVal pForm As Type, ByVal pAnswers As Boolean, ByVal pImage As Boolean)
        Dim frm As Form = DirectCast(Activator.CreateInstance(pForm), Form)
        ' No dialog steps are queued, so the assertions below depend on Show alone having filled
        ' the viewer's grids.
        frm.Show()

        Dim mRows As DataTable = ReportRows(frm, "rptSchDataSet_PIndividual")
        ' The grid's columns are typed Object, so the names are compared through ToString, in the
        ' order the students were added.
        Assert.Equal({"Alice", "Ben"}, mRows.AsEnumerable().Select(Function(r) r("StudentName").ToString()))
        Assert.Equal("Gold", mRows.Rows(0)("StudBand"))
        ' A column exists only when the definition lists the field, so this checks the definition
        ' and not the data. AddStudent stores D in the 120 column for every student.
        Assert.Equal(pAnswers, mRows.Columns.Contains("_120"))
        If pAnswers Then Assert.Equal("D", mRows.Rows(0)("_120"))
        Assert.Equal(pImage, mRows.Columns.Contains("ImageFile"))
        ' Where is used instead of ReportRows because ReportRows calls Single, which would throw
        ' on the image forms, which have no PTitle tab.
        Dim mTitles As IEnumerable(Of TabPage) = AllControls(frm).OfType(Of TabPage).Where(Function(p) p.Text = "rptSchDataSet_PTitle")
        Assert.Equal(Not pImage, mTitles.Any())
        If Not pImage Then Assert.Equal("Green Hill", ReportRows(frm, "rptSchDataSet_PTitle").Rows(0)("SchName"))
    End Sub

    <Fact>
    Public Sub SecondExportFormatIsHiddenWhenTheListOpens()
        Dim frm As New ObviRa.frmIndividual
        frm.Show()
        Dim mExport As ToolStripDropDownButton = AllControls(frm).OfType(Of ToolStrip).SelectMany(Function(t) t.Items.OfType(Of ToolStripDropDownButton)).Single(Function(b) b.Name = "export")
        ' Before the list opens, both the first and second formats are available.
        Assert.True(mExport.DropDownItems(1).Available)

        mExport.ShowDropDown()

        Assert.True(mExport.DropDownItems(0).Available)
        Assert.False(mExport.DropDownItems(1).Available)
        mExport.HideDropDown()
    End Sub

    <Fact>
    Public Sub DataSetWithoutDataSourceOrMissingDefinitionShowsTheViewerError()
        Dim frm As New ObviRa.frmIndividual
        ' Index 1 is expected to be the PTitle source, which the first assertion then names as
        ' missing.
        frm.ReportViewer1.LocalReport.DataSources.RemoveAt(1)
        frm.Show()
        Assert.Contains(AllControls(frm).OfType(Of Label), Function(l) l.Visible AndAlso l.Text.Contains("has not been supplied for the data source 'rptSchDataSet_PTitle'"))

        Dim frmImage As New ObviRa.frmIndividualImage
        ' Setting the resource here, from the test assembly, makes the viewer look the name up in
        ' this assembly, where no such definition exists.
        frmImage.ReportViewer1.LocalReport.ReportEmbeddedResource = "ObviRa.Missing.rdlc"
        frmImage.Show()
        Assert.Contains(AllControls(frmImage).OfType(Of Label), Function(l) l.Visible AndAlso l.Text.Contains("report definition for report 'ObviRa.Missing.rdlc'"))
        ' The missing definition fails before any tab is built, so no grid appears at all.
        Assert.Empty(AllControls(frmImage).OfType(Of DataGridView))
    End Sub
End Class
