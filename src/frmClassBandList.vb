''' <summary>
''' Lets the user choose classes, bands or both for printing, and passes the choice back through
''' shared variables that live outside the form. On load it either restores the mode and ticks saved
''' by the last accepted OK (from TempSelCBPrint, TempCSELECT and TempBSELECT) or starts in class
''' mode with every class ticked. The radio handlers switch the mode, show the matching group boxes
''' and clear all ticks. OK copies the ticked items into CSELECT and BSELECT for use, and into the
''' Temp collections for the next opening. It then checks that the lists the mode needs are not
''' empty, sets OK and closes; Cancel closes with OK false.
''' </summary>
Public Class frmClassBandList
    ''' <summary>
    ''' Starts False, so closing the window any way other than a successful OK reports no selection.
    ''' </summary>
    Private ptyOK As Boolean = False

    Public Property OK() As Boolean
        Get
            Return ptyOK
        End Get
        Set(ByVal value As Boolean)
            ptyOK = value
        End Set
    End Property

    Private Sub frmClassBandList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim C As Short
        Dim cLst As CheckedListBox

        ' An empty TempSelCBPrint leads to the defaults below; a non-empty value other than C, B
        ' or CB leaves the radios and lists as the designer set them.
        If TempSelCBPrint <> "" Then
            'Old Selection
            If TempSelCBPrint = "C" Then
                rbtClass.Checked = True
                rbtBand.Checked = False
                rbtClassBand.Checked = False
                SetOldCBSelection()
            ElseIf TempSelCBPrint = "B" Then
                rbtClass.Checked = False
                rbtBand.Checked = True
                rbtClassBand.Checked = False
                SetOldCBSelection()
            ElseIf TempSelCBPrint = "CB" Then
                rbtClass.Checked = False
                rbtBand.Checked = False
                rbtClassBand.Checked = True
                SetOldCBSelection()
            End If
        Else
            rbtClass.Checked = True
            gbBand.Visible = False
            ' The band modes are offered only when the band list has items; the restore branch
            ' above leaves their Enabled state untouched.
            If chkBSELECT.Items.Count > 0 Then
                rbtBand.Enabled = True
                rbtClassBand.Enabled = True
            Else
                rbtBand.Enabled = False
                rbtClassBand.Enabled = False
            End If
            ' By default every class is ticked, so pressing OK at once accepts class mode over all
            ' classes.
            cLst = Me.chkCSELECT
            For C = 0 To cLst.Items.Count - 1
                cLst.SetItemChecked(C, True)
            Next
            cLst = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Re-ticks list items whose trimmed text equals a saved entry's trimmed text; Collection
    ''' indices start at 1, list indices at 0. Every matching item is ticked, so duplicate texts are
    ''' all restored, and saved entries no longer in the list are ignored. Example: a saved "  7A"
    ''' ticks the list item "7A".
    ''' </summary>
    Private Sub SetOldCBSelection()
        Dim Y As Integer
        Dim Num As Integer
        Dim cLst As CheckedListBox
        If TempSelCBPrint = "C" Then
            If TempCSELECT.Count > 0 Then
                cLst = Me.chkCSELECT
                For Num = 1 To TempCSELECT.Count
                    For Y = 0 To cLst.Items.Count - 1
                        If cLst.Items(Y).Trim = TempCSELECT(Num).trim Then
                            cLst.SetItemChecked(Y, True)
                        End If
                    Next
                Next
                cLst = Nothing
            End If
            gbBand.Visible = False
            gbClass.Visible = True
        ElseIf TempSelCBPrint = "B" Then
            If TempBSELECT.Count > 0 Then
                cLst = Me.chkBSELECT
                For Num = 1 To TempBSELECT.Count
                    For Y = 0 To cLst.Items.Count - 1
                        If cLst.Items(Y).Trim = TempBSELECT(Num).trim Then
                            cLst.SetItemChecked(Y, True)
                        End If
                    Next
                Next
                cLst = Nothing
            End If
            gbBand.Visible = True
            gbClass.Visible = False
        ElseIf TempSelCBPrint = "CB" Then
            ' In class-and-band mode nothing is re-ticked unless both saved collections have
            ' entries, though both groups are still shown.
            If TempCSELECT.Count > 0 And TempBSELECT.Count > 0 Then
                cLst = Me.chkCSELECT
                For Num = 1 To TempCSELECT.Count
                    For Y = 0 To cLst.Items.Count - 1
                        If cLst.Items(Y).Trim = TempCSELECT(Num).trim Then
                            cLst.SetItemChecked(Y, True)
                        End If
                    Next
                Next
                cLst = Nothing
                cLst = Me.chkBSELECT
                For Num = 1 To TempBSELECT.Count
                    For Y = 0 To cLst.Items.Count - 1
                        If cLst.Items(Y).Trim = TempBSELECT(Num).trim Then
                            cLst.SetItemChecked(Y, True)
                        End If
                    Next
                Next
                cLst = Nothing
            End If
            gbBand.Visible = True
            gbClass.Visible = True
        End If
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim i As Integer, II As Integer

        ' All four collections are replaced on every OK, so they hold only the ticks of this OK.
        CSELECT = New Collection
        BSELECT = New Collection
        TempCSELECT = New Collection
        TempBSELECT = New Collection

        ' SelCBPrint is cleared before validation, so a rejected OK leaves it empty while
        ' TempSelCBPrint keeps the previously accepted mode.
        SelCBPrint = ""
        ' Both lists are read whatever the mode; the mode only decides which of them must contain
        ' at least one tick.
        For i = 0 To chkCSELECT.Items.Count - 1
            If chkCSELECT.GetItemChecked(i) = True Then
                CSELECT.Add(chkCSELECT.Items(i).Trim)
                TempCSELECT.Add(chkCSELECT.Items(i).Trim)
            End If
        Next
        For II = 0 To chkBSELECT.Items.Count - 1
            If chkBSELECT.GetItemChecked(II) = True Then
                ' The "Blank Band" entry stands for an empty band value and is stored as "" in
                ' BSELECT; TempBSELECT keeps the entry's text, so that the tick can be restored.
                If chkBSELECT.Items(II).Trim = "Blank Band" Then
                    BSELECT.Add("")
                    TempBSELECT.Add(chkBSELECT.Items(II).Trim)
                Else
                    BSELECT.Add(chkBSELECT.Items(II).Trim)
                    TempBSELECT.Add(chkBSELECT.Items(II).Trim)
                End If
            End If
        Next
        ' Each failed check shows a message and returns without setting OK or closing, so the user
        ' can correct the ticks. Example: band mode with only "Blank Band" ticked passes, because
        ' BSELECT then holds one empty string.
        If rbtClass.Checked = True Then
            If CSELECT.Count > 0 Then
                SelCBPrint = "C"
                TempSelCBPrint = "C"
            Else
                MsgBox("Class Seclection Not Found !!")
                Exit Sub
            End If
        ElseIf rbtBand.Checked = True Then
            If BSELECT.Count > 0 Then
                SelCBPrint = "B"
                TempSelCBPrint = "B"
            Else
                MsgBox("Band Seclection Not Found !!")
                Exit Sub
            End If
        ElseIf rbtClassBand.Checked = True Then
            If CSELECT.Count > 0 Then
                If BSELECT.Count > 0 Then
                    SelCBPrint = "CB"
                    TempSelCBPrint = "CB"
                Else
                    MsgBox("Band Seclection Not Found !!")
                    Exit Sub
                End If
            Else
                MsgBox("Class Seclection Not Found !!")
                Exit Sub
            End If
        End If

        ' OK becomes True only here, after the mode's checks have passed.
        ptyOK = True
        Me.Close()
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ptyOK = False
        Me.Close()
    End Sub

    Private Sub frmClassBandList_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The form is disposed on every close; ptyOK is a plain field of this class, so OK can
        ' still be read after the close.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' This button and the three below tick or clear every item of a single list and leave the mode
    ''' and group visibility unchanged.
    ''' </summary>
    Private Sub btnCSELECTALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCSELECTALL.Click
        Dim C As Short
        Dim LST As CheckedListBox
        LST = Me.chkCSELECT
        For C = 0 To LST.Items.Count - 1
            LST.SetItemChecked(C, True)
        Next
        LST = Nothing
    End Sub

    Private Sub btnCUNCHECKALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCUNCHECKALL.Click
        Dim C As Short
        Dim LST As CheckedListBox
        LST = Me.chkCSELECT
        For C = 0 To LST.Items.Count - 1
            LST.SetItemChecked(C, False)
        Next
        LST = Nothing
    End Sub

    Private Sub btnBSELECTALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBSELECTALL.Click
        Dim C As Short
        Dim LST As CheckedListBox
        LST = Me.chkBSELECT
        For C = 0 To LST.Items.Count - 1
            LST.SetItemChecked(C, True)
        Next
        LST = Nothing
    End Sub

    Private Sub btnBUNCHECKALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBUNCHECKALL.Click
        Dim C As Short
        Dim LST As CheckedListBox
        LST = Me.chkBSELECT
        For C = 0 To LST.Items.Count - 1
            LST.SetItemChecked(C, False)
        Next
        LST = Nothing
    End Sub

    ''' <summary>
    ''' Every mode change, even a click on the mode already chosen, clears the ticks in both lists,
    ''' so earlier picks are lost on switching. The three radios are set by hand here and in the
    ''' next two handlers, so exactly one of them ends up checked.
    ''' </summary>
    Private Sub rbtBand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtBand.Click
        Dim C As Short
        Dim B As Short
        Dim LSTC As CheckedListBox
        Dim LSTB As CheckedListBox
        rbtBand.Checked = True
        rbtClass.Checked = False
        rbtClassBand.Checked = False
        gbClass.Visible = False
        gbBand.Visible = True

        LSTC = Me.chkCSELECT
        For C = 0 To LSTC.Items.Count - 1
            LSTC.SetItemChecked(C, False)
        Next
        LSTC = Nothing
        LSTB = Me.chkBSELECT
        For B = 0 To LSTB.Items.Count - 1
            LSTB.SetItemChecked(B, False)
        Next
        LSTB = Nothing

    End Sub

    Private Sub rbtClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtClass.Click
        Dim C As Short
        Dim B As Short
        Dim LSTC As CheckedListBox
        Dim LSTB As CheckedListBox
        ' If the button reads unchecked at this point, the form switches to class-and-band mode
        ' and shows both groups instead of staying in class mode.
        If rbtClass.Checked = True Then
            rbtBand.Checked = False
            rbtClassBand.Checked = False
            gbClass.Visible = True
            gbBand.Visible = False
        Else
            rbtClassBand.Checked = True
            gbClass.Visible = True
            gbBand.Visible = True
            rbtBand.Checked = False
        End If
        LSTC = Me.chkCSELECT
        For C = 0 To LSTC.Items.Count - 1
            LSTC.SetItemChecked(C, False)
        Next
        LSTC = Nothing
        LSTB = Me.chkBSELECT
        For B = 0 To LSTB.Items.Count - 1
            LSTB.SetItemChecked(B, False)
        Next
        LSTB = Nothing

    End Sub

    ''' <summary>
    ''' Both groups are shown because OK in this mode needs at least one tick in each list.
    ''' </summary>
    Private Sub rbtClassBand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtClassBand.Click
        Dim C As Short
        Dim B As Short
        Dim LSTC As CheckedListBox
        Dim LSTB As CheckedListBox
        rbtClassBand.Checked = True
        rbtClass.Checked = False
        rbtBand.Checked = False
        gbClass.Visible = True
        gbBand.Visible = True
        LSTC = Me.chkCSELECT
        For C = 0 To LSTC.Items.Count - 1
            LSTC.SetItemChecked(C, False)
        Next
        LSTC = Nothing
        LSTB = Me.chkBSELECT
        For B = 0 To LSTB.Items.Count - 1
            LSTB.SetItemChecked(B, False)
        Next
        LSTB = Nothing

    End Sub
End Class
