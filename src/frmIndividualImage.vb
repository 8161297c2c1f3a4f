''' <summary>
''' Renders a local report that may show external images, fed by one filled dataset table, and hides
''' one entry of the viewer's export menu. Load sets up the viewer, hooks the export button through
''' CustomizeRV, then renders.
''' </summary>
Public Class frmIndividualImage
    Private Sub frmIndividualImage_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub frmIndividualImage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is set before RefreshReport, so the report can load images from outside the report
        ' itself during that render.
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        Me.PIndividualTableAdapter.Fill(Me.rptSchDataSet.PIndividual)
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        CustomizeRV(Me.ReportViewer1)
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Searches all descendants of the viewer depth first and attaches the handler to each toolbar
    ''' item named export. The DirectCast throws if such an item is not a drop-down button.
    ''' </summary>
    Private Sub CustomizeRV(ByVal ctrl As Control)
        For Each c As Control In ctrl.Controls
            If TypeOf c Is ToolStrip Then
                Dim ts As ToolStrip = DirectCast(c, ToolStrip)
                For i As Integer = 0 To ts.Items.Count - 1
                    If ts.Items(i).Name = "export" Then
                        Dim tsb As ToolStripDropDownButton = DirectCast(ts.Items(i), ToolStripDropDownButton)
                        AddHandler tsb.DropDownOpening, AddressOf disableButton
                    End If
                Next
            End If
            If c.HasChildren Then
                CustomizeRV(c)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fires each time the export list opens and relies on it holding at least two entries.
    ''' </summary>
    Private Sub disableButton(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tsb As ToolStripDropDownButton = DirectCast(sender, ToolStripDropDownButton)
        ' Hide the second export format in the list
        tsb.DropDownItems(1).Visible = False
    End Sub
End Class
