Namespace InDesign

' Types that the interop declarations of this folder only name, as parameter, property or return
' types, and that no file of the folder declares: plain empty interfaces, as PageItem.vb declares its
' type.
Public Interface Asset
End Interface

Public Interface BaselineFrameGridOption
End Interface

Public Interface Behaviors
End Interface

Public Interface Bullet
End Interface

Public Interface Buttons
End Interface

Public Interface Cells
End Interface

Public Interface Characters
End Interface

Public Interface Columns
End Interface

Public Interface EPSs
End Interface

Public Interface Footnotes
End Interface

Public Interface FormFields
End Interface

Public Interface Formatable
End Interface

Public Interface GotoAnchorBehaviors
End Interface

Public Interface GotoFirstPageBehaviors
End Interface

Public Interface GotoLastPageBehaviors
End Interface

Public Interface GotoNextPageBehaviors
End Interface

Public Interface GotoNextViewBehaviors
End Interface

Public Interface GotoPreviousPageBehaviors
End Interface

Public Interface GotoPreviousViewBehavior
End Interface

Public Interface GradientStops
End Interface

Public Interface GraphicContainers
End Interface

Public Interface GraphicLayerOption
End Interface

Public Interface GraphicLines
End Interface

Public Interface Graphics
End Interface

Public Interface GridDataInformation
End Interface

Public Interface Groups
End Interface

Public Interface ImageIOPreference
End Interface

Public Interface Images
End Interface

Public Interface InsertionPoints
End Interface

Public Interface Layer
End Interface

Public Interface Library
End Interface

Public Interface Lines
End Interface

Public Interface Link
End Interface

Public Interface MovieBehaviors
End Interface

Public Interface Movies
End Interface

Public Interface NamedGrid
End Interface

Public Interface NestedStyles
End Interface

Public Interface Note
End Interface

Public Interface Notes
End Interface

Public Interface Objects
End Interface

Public Interface OpenFileBehaviors
End Interface

Public Interface Ovals
End Interface

Public Interface PDFExportPreset
End Interface

Public Interface PICTs
End Interface

Public Interface Page
End Interface

Public Interface PageItems
End Interface

Public Interface Paragraphs
End Interface

Public Interface Paths
End Interface

Public Interface Polygons
End Interface

Public Interface Positionables
End Interface

Public Interface PrinterPreset
End Interface

Public Interface RadiobuttonGroup
End Interface

Public Interface Rectangles
End Interface

Public Interface Rows
End Interface

Public Interface Section
End Interface

Public Interface SoundBehaviors
End Interface

Public Interface Sounds
End Interface

Public Interface States
End Interface

Public Interface StoryPreference
End Interface

Public Interface StoryWindow
End Interface

Public Interface StrokeStyle
End Interface

Public Interface Swatch
End Interface

Public Interface TabStops
End Interface

Public Interface Tables
End Interface

Public Interface TextColumns
End Interface

Public Interface TextFramePreference
End Interface

Public Interface TextFrames
End Interface

Public Interface TextPaths
End Interface

Public Interface TextStyleRanges
End Interface

Public Interface TextWrapPreference
End Interface

Public Interface Texts
End Interface

Public Interface Transformable
End Interface

Public Interface ViewZoomBehaviors
End Interface

Public Interface WMFs
End Interface

Public Interface Words
End Interface

Public Interface XMLContent
End Interface

Public Interface XMLElement
End Interface

Public Interface XMLItem
End Interface

End Namespace
