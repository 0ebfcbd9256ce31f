Namespace Office

' Types that the interop declarations name in this namespace (src/Excel's classes and
' ICommandBarButtonDoc.vb) and that no file declares: plain empty interfaces, as
' src/InDesign/PageItem.vb declares its type.
Public Interface _IMsoDispObj
End Interface

Public Interface AnswerWizardFiles
End Interface

Public Interface Assistant
End Interface

Public Interface CommandBars
End Interface

Public Interface HTMLProject
End Interface

Public Interface Hyperlink
End Interface

Public Interface Scripts
End Interface

End Namespace
