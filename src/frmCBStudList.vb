''' <summary>
''' Lets the user tick students in dgvClass, where column 2 holds the check and columns 0, 1 and 3
''' identify a row. On OK, each ticked row becomes a key "col0~col1~col3" that is appended to
''' oSELECT and to a freshly reset TempoSELECT. The report output mode is then saved to the INI for
''' TempReport, and OK turns True before the form closes. On load, the radio buttons follow
''' TempSelPrint, and earlier keys in TempoSELECT re-tick matching rows, so the grid must already
''' hold its rows when Load fires. Cancel or a plain close leaves OK False.
''' </summary>
Public Class frmCBStudList
    Private ptyOK As Boolean = False
    Public Property OK() As Boolean
        Get
            Return (ptyOK)
        End Get
        Set(ByVal value As Boolean)
            ptyOK = value
        End Set
    End Property
    Private Sub frmCBStudList_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ptyOK = False 'just make sure..not needed
        Me.Close()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' TempoSELECT is reset so it holds only this pass, while oSELECT is not reset here and
        ' keeps any keys it already had.
        TempoSELECT = New Collection
        With dgvClass
            For i As Integer = 0 To .Rows.Count - 1
                If .Item(2, i).Value = True Then

                    oSELECT.Add(.Item(0, i).Value & "~" & dgvClass.Item(1, i).Value & "~" & dgvClass.Item(3, i).Value)
                    TempoSELECT.Add(.Item(0, i).Value & "~" & dgvClass.Item(1, i).Value & "~" & dgvClass.Item(3, i).Value)

                End If
            Next
        End With
        ' The count covers oSELECT as a whole, including keys it held before this click.
        If oSELECT.Count > 0 Then
            If rbtExcel.Checked Then
                ' Excel writes an empty value and Print writes "P" under the key for the report
                ' type; a TempReport other than "I" or "IM" writes nothing.
                If TempReport = "I" Then WriteToINI("REPORT", "Indv", "")
                If TempReport = "IM" Then WriteToINI("REPORT", "IndvImg", "")
            End If
            If rbtPrint.Checked Then
                If TempReport = "I" Then WriteToINI("REPORT", "Indv", "P")
                If TempReport = "IM" Then WriteToINI("REPORT", "IndvImg", "P")
            End If
            ptyOK = True
            Me.Close()
        Else
            MsgBox("Student Seclection Not Found !!")
        End If
    End Sub
    Private Sub btnSELECTALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSELECTALL.Click
        With dgvClass
            For I As Int16 = 0 To .Rows.Count - 1
                .Item(2, I).Value = True
            Next
        End With
    End Sub
    Private Sub btnUNCHECKALL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUNCHECKALL.Click
        With dgvClass
            For I As Int16 = 0 To .Rows.Count - 1
                .Item(2, I).Value = False
            Next
        End With
    End Sub
    Private Sub frmCBStudList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any non-empty TempSelPrint preselects Print; otherwise Excel is chosen.
        If TempSelPrint <> "" Then
            rbtExcel.Checked = False
            rbtPrint.Checked = True
        Else
            rbtExcel.Checked = True
        End If

        Call SetOldStudSelection()
    End Sub
    Private Sub SetOldStudSelection()
        Dim INC As Integer
        Dim TempArr(3) As String
        If TempoSELECT.Count > 0 Then
            For INC1 As Integer = 1 To TempoSELECT.Count
                ' Split returns the key parts in the order col0, col1, col3, so "7~X~B" gives 7, X
                ' and B.
                TempArr = Split(TempoSELECT(INC1).trim, "~", -1, CompareMethod.Text)
                For INC = 0 To dgvClass.Rows.Count - 1
                    ' A row is re-ticked only when all three parts match, and rows that do not
                    ' match keep their current check.
                    If TempArr(0) = dgvClass.Item(0, INC).Value And TempArr(1) = dgvClass.Item(1, INC).Value And TempArr(2) = dgvClass.Item(3, INC).Value Then
                        dgvClass.Item(2, INC).Value = True
                    End If
                Next
            Next
        End If
    End Sub

End Class
