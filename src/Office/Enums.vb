Namespace Office

' The enum that the Excel interop declarations name in this namespace: it is named only as a type,
' so it has the first member the host's documentation lists.
Public Enum MsoEncoding
    msoEncodingArabic = 1256
End Enum

End Namespace
