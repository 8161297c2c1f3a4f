' Holds the state that forms share: the selection collections with their Temp copies, the print
' flags, the report code in TempReport and an Excel object. It also wraps the Win32 ANSI
' profile-string functions to read and write keys in the INI file named by INIfileName, which must
' be set before ReadFromINI or WriteToINI is called.
Imports System
Imports System.Text

Module modMain
    ''' <summary>
    ''' Has no declared type, so it is an Object and every call on it is late bound.
    ''' </summary>
    Public oEXCEL
    Public oSELECT As Collection, CSELECT As Collection, BSELECT As Collection
    Public SelCBPrint As String
    Public TempoSELECT As Collection, TempCSELECT As Collection, TempBSELECT As Collection
    Public TempSelPrint As String, TempSelCBPrint As String
    Public INIfileName As String
    Public TempReport As String
    Public SelPrint As String
    ''' <summary>
    ''' Blocks the calling thread for the given number of milliseconds.
    ''' </summary>
    Public Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)

    ''' <summary>
    ''' The A alias uses the ANSI version, so strings are marshalled as single-byte ANSI.
    ''' </summary>
    Public Declare Function WritePrivateProfileString Lib "kernel32.dll" Alias _
                            "WritePrivateProfileStringA" (ByVal lpApplicationName As String, _
                            ByVal lpKeyName As String, _
                            ByVal lpString As String, _
                            ByVal lpFileName As String) As Int32

    Private Declare Function GetPrivateProfileString Lib "kernel32.dll" Alias _
                        "GetPrivateProfileStringA" (ByVal lpApplicationName As String, _
                        ByVal lpKeyName As String, _
                        ByVal lpDefault As String, _
                        ByVal lpReturnedString As StringBuilder, _
                        ByVal nSize As Int32, _
                        ByVal lpFileName As String) As Int32

    Public Function ReadFromINI(ByVal Section As String, ByVal Key As String) As String
        Dim RetVal As Integer
        ' The API fills this buffer. A value longer than 255 characters comes back cut to fit the
        ' 256-character capacity.
        Dim lpReturnedString As New StringBuilder(256)
        Dim Value As String = ""
        ' A missing section or key yields the empty default and a return of 0, so Value stays "".
        RetVal = GetPrivateProfileString(Section, Key, "", lpReturnedString, lpReturnedString.Capacity, INIfileName)
        If RetVal > 0 Then
            ' RetVal is the number of characters copied, excluding the terminator; Left trims to
            ' exactly that length.
            Value = Microsoft.VisualBasic.Left(lpReturnedString.ToString, RetVal)
        End If
        Return Value
    End Function

    Public Sub WriteToINI(ByVal Section As String, ByVal Key As String, ByVal Value As String)
        ' The return value is ignored. An empty Value keeps the key with an empty value rather
        ' than removing it.
        WritePrivateProfileString(Section, Key, Value, INIfileName)
    End Sub
End Module
