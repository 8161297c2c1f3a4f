' Stand-in for Visual Basic's GetObject (Microsoft.VisualBasic.Interaction.GetObject). Under Mono there
' is no COM, so the runtime's GetObject with the path left out always fails. This module lies in the
' global namespace, where the program's unchanged GetObject calls bind to it ahead of the imported
' Interaction module. It keeps the running instances of the stand-in classes by their ProgId, as the
' running object table does for a started COM server.
Imports System.Runtime.InteropServices

Public Module RunningObjects
    Private ReadOnly mRunning As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>
    ''' The running instance of the class whose ProgId is Class; error 429 when none runs or a path is
    ''' given.
    ''' </summary>
    Public Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
        If String.IsNullOrEmpty(PathName) AndAlso [Class] IsNot Nothing AndAlso mRunning.ContainsKey([Class]) Then
            Return mRunning([Class])
        End If
        Err.Raise(429)
        Return Nothing
    End Function

    Friend Sub Register(ByVal pInstance As Object)
        mRunning(ProgIdOf(pInstance)) = pInstance
    End Sub

    Friend Sub Revoke(ByVal pInstance As Object)
        Dim mProgId As String = ProgIdOf(pInstance)
        If mRunning.ContainsKey(mProgId) AndAlso mRunning(mProgId) Is pInstance Then mRunning.Remove(mProgId)
    End Sub

    Private Function ProgIdOf(ByVal pInstance As Object) As String
        Return DirectCast(Attribute.GetCustomAttribute(pInstance.GetType(), GetType(ProgIdAttribute)), ProgIdAttribute).Value
    End Function
End Module
