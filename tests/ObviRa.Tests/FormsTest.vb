Imports System.Diagnostics

''' <summary>
''' Base of the tests that show the program's forms under Xvfb: the program's modal dialogs are driven
''' by steps that a timer runs on the test's thread while they are open, and every form still open is
''' closed after the test.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Private ReadOnly mSteps As New Queue(Of Tuple(Of Func(Of Form, Boolean), Action(Of Form)))
    Private WithEvents mTimer As New Timer With {.Interval = 50}
    Private ReadOnly mWaiting As New Stopwatch

    Shared Sub New()
        WindowsFormsSynchronizationContext.AutoInstall = False
    End Sub

    ''' <summary>The next step runs on the first visible form of type T once it opens.</summary>
    Protected Sub OnDialog(Of T As Form)(ByVal pAction As Action(Of T))
        OnDialog(Function(f) TypeOf f Is T, Sub(f) pAction(DirectCast(f, T)))
    End Sub

    Protected Sub OnDialog(ByVal pMatch As Func(Of Form, Boolean), ByVal pAction As Action(Of Form))
        mSteps.Enqueue(Tuple.Create(pMatch, pAction))
        mWaiting.Restart()
        mTimer.Start()
    End Sub

    Protected ReadOnly Property StepsLeft As Integer
        Get
            Return mSteps.Count
        End Get
    End Property

    Private Sub mTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mTimer.Tick
        If mSteps.Count = 0 Then
            mTimer.Stop()
            Return
        End If
        ' A step that never finds its form closes every form, so that the test ends and fails.
        If mWaiting.Elapsed.TotalSeconds > 30 Then
            mTimer.Stop()
            Application.OpenForms.Cast(Of Form).ToList().ForEach(Sub(f) f.Close())
            Return
        End If
        For Each mForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If mForm.Visible AndAlso mSteps.Peek().Item1.Invoke(mForm) Then
                ' The step runs after this tick, so that a dialog it opens gets ticks of its own.
                Dim mAction As Action(Of Form) = mSteps.Dequeue().Item2
                mTimer.Stop()
                mForm.BeginInvoke(New MethodInvoker(Sub()
                                                        mWaiting.Restart()
                                                        mTimer.Start()
                                                        mAction.Invoke(mForm)
                                                    End Sub))
                Return
            End If
        Next
    End Sub

    Protected Shared Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).FirstOrDefault()
    End Function

    ''' <summary>The rows of the report viewer's grid for the named DataSet.</summary>
    Protected Shared Function ReportRows(ByVal pForm As Form, ByVal pDataSet As String) As DataTable
        Dim mPage As TabPage = AllControls(pForm).OfType(Of TabPage).Single(Function(p) p.Text = pDataSet)
        Return DirectCast(mPage.Controls.OfType(Of DataGridView).Single().DataSource, DataTable)
    End Function

    Protected Shared Function AllControls(ByVal pParent As Control) As IEnumerable(Of Control)
        Return pParent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        mTimer.Dispose()
        ' Messages still queued for the forms, such as a paint, are handled while the forms are there.
        Application.DoEvents()
        For Each mForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            mForm.Close()
        Next
    End Sub
End Class
