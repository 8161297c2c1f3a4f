' Stand-in for Microsoft's ReportViewer control (Microsoft.ReportViewer.WinForms), a report renderer
' that is not rebuilt here. It draws no report layout: RefreshReport reads the report definition
' (.rdlc) named by LocalReport.ReportEmbeddedResource from the program's manifest resources and shows,
' for each DataSet of the definition, the rows of the data source of the same name in a plain grid
' whose columns are that DataSet's fields. Only the members the program's forms use are here.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Xml.Linq

Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        ''' <summary>A BindingSource, a list or a DataTable.</summary>
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Private mResource As String
        Private mAssembly As Assembly

        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Public Property EnableExternalImages As Boolean

        ''' <summary>
        ''' The resource is looked up in the assembly that sets this property, as the real viewer does.
        ''' </summary>
        Public Property ReportEmbeddedResource As String
            Get
                Return mResource
            End Get
            <MethodImpl(MethodImplOptions.NoInlining)>
            Set(ByVal value As String)
                mResource = value
                mAssembly = Assembly.GetCallingAssembly()
            End Set
        End Property

        ''' <summary>
        ''' Each DataSet of the definition with its field names and the data fields they read.
        ''' </summary>
        Friend Function ReadDataSets() As List(Of XElement)
            Dim mStream As IO.Stream = Nothing
            If mAssembly IsNot Nothing AndAlso mResource <> "" Then mStream = mAssembly.GetManifestResourceStream(mResource)
            If mStream Is Nothing Then
                Throw New InvalidOperationException("The report definition for report '" & mResource & "' has not been specified")
            End If
            Using mStream
                Return XDocument.Load(mStream).Descendants().Where(Function(x) x.Name.LocalName = "DataSet").ToList()
            End Using
        End Function
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly tsToolbar As New ToolStrip
        Private ReadOnly tsbExport As New ToolStripDropDownButton("Export")
        Private ReadOnly tabDataSets As New TabControl
        Private ReadOnly lblMessage As New Label
        Private mDisplayMode As DisplayMode = DisplayMode.Normal

        Public ReadOnly Property LocalReport As New LocalReport
        Public Property ZoomMode As ZoomMode = ZoomMode.Percent

        Public Sub New()
            tsbExport.Name = "export"
            For Each mFormat As String In {"Excel", "PDF", "Word"}
                tsbExport.DropDownItems.Add(mFormat)
            Next
            tsToolbar.Items.Add(tsbExport)
            tabDataSets.Dock = DockStyle.Fill
            lblMessage.Dock = DockStyle.Fill
            lblMessage.Visible = False
            Controls.Add(tabDataSets)
            Controls.Add(lblMessage)
            Controls.Add(tsToolbar)
        End Sub

        Public Property ShowExportButton As Boolean
            Get
                Return tsbExport.Available
            End Get
            Set(ByVal value As Boolean)
                tsbExport.Available = value
            End Set
        End Property

        Public Sub SetDisplayMode(ByVal mode As DisplayMode)
            mDisplayMode = mode
        End Sub

        ''' <summary>
        ''' A missing definition or a DataSet without a data source shows the error in the viewer.
        ''' </summary>
        Public Sub RefreshReport()
            tabDataSets.TabPages.Clear()
            Try
                For Each mDataSet As XElement In LocalReport.ReadDataSets()
                    Dim mName As String = mDataSet.Attribute("Name").Value
                    Dim mSource As ReportDataSource = LocalReport.DataSources.FirstOrDefault(Function(s) s.Name = mName)
                    If mSource Is Nothing Then
                        Throw New InvalidOperationException("A data source instance has not been supplied for the data source '" & mName & "'.")
                    End If
                    Dim mPage As New TabPage(mName)
                    mPage.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True,
                                       .AllowUserToAddRows = False, .DataSource = ToTable(mDataSet, mSource.Value)})
                    tabDataSets.TabPages.Add(mPage)
                Next
                lblMessage.Visible = False
            Catch ex As InvalidOperationException
                tabDataSets.TabPages.Clear()
                lblMessage.Text = "An error occurred during local report processing." & vbCrLf & ex.Message
                lblMessage.Visible = True
            End Try
        End Sub

        Private Shared Function ToTable(ByVal pDataSet As XElement, ByVal pValue As Object) As DataTable
            Dim mTable As New DataTable
            Dim mFields As New List(Of KeyValuePair(Of String, String))
            For Each mField As XElement In pDataSet.Descendants().Where(Function(x) x.Name.LocalName = "Field")
                Dim mDataField As XElement = mField.Elements().FirstOrDefault(Function(x) x.Name.LocalName = "DataField")
                mFields.Add(New KeyValuePair(Of String, String)(mField.Attribute("Name").Value, If(mDataField Is Nothing, "", mDataField.Value)))
                mTable.Columns.Add(mField.Attribute("Name").Value, GetType(Object))
            Next
            If TypeOf pValue Is IListSource Then pValue = DirectCast(pValue, IListSource).GetList()
            For Each mItem As Object In DirectCast(pValue, IEnumerable)
                Dim mProperties As PropertyDescriptorCollection = TypeDescriptor.GetProperties(mItem)
                mTable.Rows.Add(mFields.Select(Function(f) If(mProperties(f.Value) Is Nothing, Nothing, mProperties(f.Value).GetValue(mItem))).ToArray())
            Next
            Return mTable
        End Function
    End Class
End Namespace
