' Fills PTitle and PIndividual and displays them in a ReportViewer at print layout and page width.
' CustomizeRV recursively finds the toolbar's "export" dropdown, whose opening event hides its
' second entry through disableButton.
Imports System.Drawing.Printing
Imports System.Media


Public Class frmIndividualSC

    Private Sub frmIndividualSC_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub frmIndividualSC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are filled before RefreshReport so the first render already has data.
        Me.PTitleTableAdapter.Fill(Me.rptSchDataSet.PTitle)
        Me.PIndividualTableAdapter.Fill(Me.rptSchDataSet.PIndividual)

        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        CustomizeRV(Me.ReportViewer1)

        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Walks every nested control, because the toolbar sits below the viewer's top level. A handler
    ''' is added for each item named "export".
    ''' </summary>
    Private Sub CustomizeRV(ByVal ctrl As Control)
        For Each c As Control In ctrl.Controls
            If TypeOf c Is ToolStrip Then
                Dim t As ToolStrip = CType(c, ToolStrip)
                For i As Integer = 0 To t.Items.Count - 1
                    If t.Items.Item(i).Name = "export" Then
                        Dim b As ToolStripDropDownButton = CType(t.Items.Item(i), ToolStripDropDownButton)
                        AddHandler b.DropDownOpening, AddressOf disableButton
                    End If
                Next
            End If
            If c.HasChildren Then CustomizeRV(c)
        Next
    End Sub

    Private Sub disableButton(ByVal sender As Object, ByVal e As EventArgs)
        Dim b As ToolStripDropDownButton = CType(sender, ToolStripDropDownButton)
        ' Hides the entry at index 1 each time the menu opens. This throws if the dropdown has
        ' fewer than two items.
        b.DropDownItems(1).Visible = False
    End Sub

End Class
