''' <summary>
''' Sorts strings in descending order by swapping the operands of String.CompareTo.
''' </summary>
Public Class ReverseComparer
    Implements IComparer(Of String)
    Public Function Compare(ByVal x As String, ByVal y As String) As Integer Implements IComparer(Of String).Compare
        Return y.CompareTo(x)
    End Function
End Class
