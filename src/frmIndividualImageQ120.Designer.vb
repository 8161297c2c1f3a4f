<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIndividualImageQ120
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptSchDataSet = New Global.ObviRa.rptSchDataSet
        Me.PIndividualBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PIndividualTableAdapter = New Global.ObviRa.rptSchDataSetTableAdapters.PIndividualTableAdapter
        CType(Me.rptSchDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIndividualBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "rptSchDataSet_PIndividual"
        ReportDataSource1.Value = Me.PIndividualBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "ObviRa.Report2Image_Q120.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer1.TabIndex = 1
        '
        'rptSchDataSet
        '
        Me.rptSchDataSet.DataSetName = "rptSchDataSet"
        Me.rptSchDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PIndividualBindingSource
        '
        Me.PIndividualBindingSource.DataMember = "PIndividual"
        Me.PIndividualBindingSource.DataSource = Me.rptSchDataSet
        '
        'PIndividualTableAdapter
        '
        Me.PIndividualTableAdapter.ClearBeforeFill = True
        '
        'frmIndividualImageQ120
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.ReportViewer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIndividualImageQ120"
        Me.ShowIcon = False
        Me.Text = "Individual Report with Image"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.rptSchDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIndividualBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents PIndividualBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents rptSchDataSet As Global.ObviRa.rptSchDataSet
    Friend WithEvents PIndividualTableAdapter As Global.ObviRa.rptSchDataSetTableAdapters.PIndividualTableAdapter
End Class
