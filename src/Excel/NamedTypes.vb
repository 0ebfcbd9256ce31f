Namespace Excel

' Types that the interop declarations of this folder only name, as parameter, property or return
' types, and that no file declares: plain empty interfaces, as src/InDesign/PageItem.vb declares its
' type.
Public Interface AddIns
End Interface

Public Interface AutoFilter
End Interface

Public Interface Border
End Interface

Public Interface ChartArea
End Interface

Public Interface ChartGroup
End Interface

Public Interface ChartTitle
End Interface

Public Interface Comments
End Interface

Public Interface Corners
End Interface

Public Interface CustomViews
End Interface

Public Interface DialogSheet
End Interface

Public Interface Floor
End Interface

Public Interface HPageBreaks
End Interface

Public Interface Hyperlinks
End Interface

Public Interface Interior
End Interface

Public Interface Legend
End Interface

Public Interface Mailer
End Interface

Public Interface MenuBar
End Interface

Public Interface MenuBars
End Interface

Public Interface Modules
End Interface

Public Interface Names
End Interface

Public Interface Outline
End Interface

Public Interface PageSetup
End Interface

Public Interface Parameters
End Interface

Public Interface PivotCaches
End Interface

Public Interface PivotLayout
End Interface

Public Interface PivotTable
End Interface

Public Interface PlotArea
End Interface

Public Interface PublishObjects
End Interface

Public Interface QueryTables
End Interface

Public Interface RoutingSlip
End Interface

Public Interface ShapeRange
End Interface

Public Interface Shapes
End Interface

Public Interface Styles
End Interface

Public Interface Toolbars
End Interface

Public Interface VPageBreaks
End Interface

Public Interface Walls
End Interface

Public Interface WebOptions
End Interface

Public Interface Window
End Interface

Public Interface Windows
End Interface

Public Interface WorksheetFunction
End Interface

End Namespace

Namespace VBIDE

' WorkbookClass names this one in the VBIDE namespace.
Public Interface VBProject
End Interface

End Namespace
