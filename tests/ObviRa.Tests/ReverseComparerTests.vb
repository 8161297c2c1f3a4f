''' <summary>
''' Checks that ReverseComparer sorts three names in descending order: Chen, Ben, Alice.
''' </summary>
Public Class ReverseComparerTests
    <Fact>
    Public Sub SortsStringsDescending()
        Dim mNames As New List(Of String) From {"Ben", "Chen", "Alice"}
        mNames.Sort(New ObviRa.ReverseComparer)
        Assert.Equal({"Chen", "Ben", "Alice"}, mNames)
    End Sub
End Class
