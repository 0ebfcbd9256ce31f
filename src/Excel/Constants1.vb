' Groups fixed integer codes into enums so callers can pass a named option where an integer is
' expected. Every member's value is written out, so renaming or reordering members leaves the
' numbers unchanged.
Namespace Excel
    Public Enum xLSubtototalLocationType
        xlAtTop = 1
        xlAtBottom = 2
    End Enum

    Public Enum xlColumnDataType
        xlGeneralFormat = 1
        xlTextFormat = 2
        xlMDYFormat = 3
        xlDMYFormat = 4
        xlYMDFormat = 5
        xlMYDFormat = 6
        xlDYMFormat = 7
        xlYDMFormat = 8
        xlSkipColumn = 9
        xlEMDFormat = 10
    End Enum

    Public Enum xlDisplayDrawingObjects
        ''' <summary>
        ''' xlDisplayShapes is negative while its siblings are 3 and 2, and no member has value 1,
        ''' so code must not treat these values as positive or contiguous.
        ''' </summary>
        xlDisplayShapes = -4104
        xlHide = 3
        xlPlaceholders = 2
    End Enum

    Public Enum xlPivotFormatType
        ''' <summary>
        ''' Members run without gaps from 0 to 21, unlike the other enums here, which start at 1.
        ''' </summary>
        xlReport1 = 0
        xlReport2 = 1
        xlReport3 = 2
        xlReport4 = 3
        xlReport5 = 4
        xlReport6 = 5
        xlReport7 = 6
        xlReport8 = 7
        xlReport9 = 8
        xlReport10 = 9
        xlTable1 = 10
        xlTable2 = 11
        xlTable3 = 12
        xlTable4 = 13
        xlTable5 = 14
        xlTable6 = 15
        xlTable7 = 16
        xlTable8 = 17
        xlTable9 = 18
        xlTable10 = 19
        xlPTClassic = 20
        xlPTNone = 21
    End Enum

    Public Enum xlQueryType
        xlODBCQuery = 1
        xlDAORecordSet = 2
        ''' <summary>
        ''' No member has value 3, so converting an arbitrary integer to this type can produce an
        ''' unnamed value.
        ''' </summary>
        xlWebQuery = 4
        xlOLEDBQuery = 5
        xlTextImport = 6
        xlADORecordset = 7
    End Enum

    Public Enum xlWebFormatting
        xlWebFormattingAll = 1
        xlWebFormattingRTF = 2
        xlWebFormattingNone = 3
    End Enum

    Public Enum xlWebSelectionType
        xlEntirePage = 1
        xlAllTables = 2
        xlSpecifiedTables = 3
    End Enum
End Namespace
