''' <summary>
''' A dialog for checking students in a checked list box and choosing between Excel and print
''' output. On load, it takes the output choice from TempSelPrint and re-checks the names kept in
''' TempoSELECT from the previous use. OK appends the trimmed checked names to the shared oSELECT
''' and rebuilds TempoSELECT from them. When oSELECT has entries, it writes the output choice to the
''' INI file, sets OK to True and closes. Cancel closes with OK set to False.
''' </summary>
Public Class frmSELECT

    ''' <summary>
    ''' Stays False unless OK is pressed while oSELECT is non-empty, so closing the window any other
    ''' way reads as cancelled.
    ''' </summary>
    Private ptyOK As Boolean = False

    Public Property OK() As Boolean
        Get
            OK = ptyOK
        End Get
        Set(ByVal Value As Boolean)
            ptyOK = Value
        End Set
    End Property

    Private Sub frmSELECT_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The form is disposed as soon as it closes, so this instance cannot be shown again.
        Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' A new collection is made each time, so TempoSELECT holds only this round's checks, while
        ' oSELECT is only appended to here.
        TempoSELECT = New Collection
        With chkLBSELECT
            Dim IctL As Integer
            For IctL = 0 To .Items.Count - 1
                If .GetItemChecked(IctL) = True Then
                    ' Names are trimmed before they are stored so they match the trimmed
                    ' comparison in SetOldStudSelection.
                    oSELECT.Add(chkLBSELECT.Items(IctL).Trim)
                    TempoSELECT.Add(chkLBSELECT.Items(IctL).Trim)
                End If
            Next
        End With
        ' The count includes anything oSELECT already held before this click.
        If oSELECT.Count > 0 Then
            If rbtExcel.Checked = True Then
                ' Excel stores an empty value and print stores "P". TempReport "I" writes key Indv
                ' and "IM" writes key IndvImg. Any other code writes nothing.
                If TempReport = "I" Then WriteToINI("REPORT", "Indv", "")
                If TempReport = "IM" Then WriteToINI("REPORT", "IndvImg", "")
            End If
            If rbtPrint.Checked = True Then
                If TempReport = "I" Then WriteToINI("REPORT", "Indv", "P")
                If TempReport = "IM" Then WriteToINI("REPORT", "IndvImg", "P")
            End If
            ptyOK = True
            Me.Close()
        Else
            ' The form stays open so the user can check some names and press OK again.
            MsgBox("Student Seclection Not Found !!")
        End If
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ptyOK = False
        Me.Close()
    End Sub

    Private Sub btnSELECTALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSELECTALL.Click
        With chkLBSELECT
            Dim I As Int16
            For I = 0 To .Items.Count - 1
                .SetItemChecked(I, True)
            Next
        End With
    End Sub

    Private Sub btnUNCHECKALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUNCHECKALL.Click
        With chkLBSELECT
            Dim I As Int16
            For I = 0 To .Items.Count - 1
                .SetItemChecked(I, False)
            Next
        End With
    End Sub

    Private Sub frmSELECT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any non-empty TempSelPrint selects print; an empty one selects Excel.
        If TempSelPrint <> "" Then
            rbtExcel.Checked = False
            rbtPrint.Checked = True
        Else
            rbtExcel.Checked = True
        End If

        SetOldStudSelection()
    End Sub

    Private Sub SetOldStudSelection()
        If TempoSELECT.Count > 0 Then
            With chkLBSELECT
                Dim Lpc1 As Integer, Lpc2 As Integer
                ' The VB Collection is 1-based while the list items are 0-based, hence the
                ' different loop bounds.
                For Lpc1 = 1 To TempoSELECT.Count
                    For Lpc2 = 0 To .Items.Count - 1
                        ' A name that appears in the list more than once is checked everywhere it
                        ' appears.
                        If .Items(Lpc2).Trim = TempoSELECT(Lpc1).trim Then
                            .SetItemChecked(Lpc2, True)
                        End If
                    Next
                Next
            End With
        End If
    End Sub

    Private Sub rbtExcel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtExcel.CheckedChanged
        ' The two handlers mirror each other. Setting the other button fires its CheckedChanged,
        ' which finds the value already consistent, so the chain stops after one round.
        If rbtExcel.Checked = True Then
            rbtPrint.Checked = False
        Else
            rbtPrint.Checked = True
        End If
    End Sub

    Private Sub rbtPrint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtPrint.CheckedChanged
        If rbtPrint.Checked = True Then
            rbtExcel.Checked = False
        Else
            rbtExcel.Checked = True
        End If
    End Sub
End Class
