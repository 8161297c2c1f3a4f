' Stand-in for the Excel interop assembly (Microsoft.Office.Interop.Excel), which no registry serves:
' the two interfaces that the program declares, with only the members it calls. The stand-in Excel
' application in Application.vb implements them.
Namespace Microsoft.Office.Interop.Excel

    Public Interface Worksheet
        ReadOnly Property Range(ByVal Cell1 As Object) As Range
    End Interface

    Public Interface Range
        Function Copy(Optional ByVal Destination As Object = Nothing) As Object
    End Interface
End Namespace
