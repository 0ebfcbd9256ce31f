Namespace Excel

' Range, the member of Worksheet beyond _Worksheet (CrossReference.Module01 calls it), which
' WorksheetClass must implement as it implements Worksheet.
Partial Public Class WorksheetClass
    Public Overridable ReadOnly Property Range(ByVal Address As Object) As Range Implements Worksheet.Range
        Get
        End Get
    End Property
End Class

End Namespace
