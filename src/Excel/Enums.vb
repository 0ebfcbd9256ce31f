Namespace Excel

' The enums that the interop declarations of this folder name and no file declares. Members that the
' files name carry the values the host's documentation gives; an enum named only as a type has the
' first member its documentation (the Office VBA reference) lists.
Public Enum XlAxisGroup
    xlPrimary = 1
End Enum

Public Enum XlBarShape
    xlBox = 0
End Enum

Public Enum XlCellInsertionMode
    xlInsertDeleteCells = 1
End Enum

Public Enum XlChartLocation
    xlLocationAsNewSheet = 1
End Enum

Public Enum XlChartType
    xl3DArea = -4098
End Enum

Public Enum XlCmdType
    xlCmdCube = 1
End Enum

Public Enum XlConsolidationFunction
    xlAverage = -4106
End Enum

Public Enum XlCopyPictureFormat
    xlPicture = -4147
End Enum

Public Enum XlCreator
    xlCreatorCode = 1480803660
End Enum

Public Enum XlDataLabelsType
    xlDataLabelsShowValue = 2
End Enum

Public Enum XlDisplayBlanksAs
    xlInterpolated = 3
End Enum

Public Enum XlEnableSelection
    xlNoRestrictions = 0
End Enum

Public Enum XlFileAccess
    xlReadOnly = 3
End Enum

Public Enum XlFileFormat
    xlAddIn = 18
End Enum

Public Enum XlLinkInfo
    xlEditionDate = 2
End Enum

Public Enum XlLinkType
    xlLinkTypeExcelLinks = 1
End Enum

Public Enum XlOLEVerb
    xlVerbPrimary = 1
End Enum

Public Enum XlPictureAppearance
    xlScreen = 1
    xlPrinter = 2
End Enum

Public Enum XlPlatform
    xlMacintosh = 1
End Enum

Public Enum XlPriority
    xlPriorityNormal = -4143
End Enum

Public Enum XlRowCol
    xlColumns = 2
End Enum

Public Enum XlRunAutoMacro
    xlAutoActivate = 3
End Enum

Public Enum XlSaveAsAccessMode
    xlNoChange = 1
End Enum

Public Enum XlSaveConflictResolution
    xlLocalSessionChanges = 2
End Enum

Public Enum XlSheetType
    xlChart = -4109
End Enum

Public Enum XlSheetVisibility
    xlSheetHidden = 0
End Enum

Public Enum XlTextParsingType
    xlDelimited = 1
End Enum

Public Enum XlTextQualifier
    xlTextQualifierDoubleQuote = 1
End Enum

End Namespace
