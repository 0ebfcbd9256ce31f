Namespace InDesign

' Types that the interop declarations of this folder only name, as base, parameter, property or
' return types, and that no file of the folder declares: plain empty interfaces, as PageItem.vb
' declares its type.
Public Interface Asset
End Interface

''' <summary>
''' Each interface here declares no members. A value typed as one can be stored, passed on, compared
''' with Nothing or converted with TryCast or DirectCast, but no member can be called through the
''' type itself. Late binding under Option Strict Off applies only to values typed as Object.
''' </summary>
Public Interface AutoCorrectPreference
End Interface

Public Interface AutoCorrectTables
End Interface

Public Interface BaselineFrameGridOption
End Interface

Public Interface Behaviors
End Interface

Public Interface Bullet
End Interface

Public Interface ButtonPreference
End Interface

Public Interface Buttons
End Interface

Public Interface Cells
End Interface

Public Interface CharacterStyles
End Interface

Public Interface Characters
End Interface

Public Interface CjkGridPreference
End Interface

''' <summary>
''' Inside namespace InDesign, an unqualified Color means this interface, ahead of any imported type
''' of that name such as System.Drawing.Color. Code in this namespace that wants the other type must
''' qualify it.
''' </summary>
Public Interface Color
End Interface

Public Interface ColorSetting
End Interface

''' <summary>
''' Colors and Color are unrelated interfaces, and neither inherits the other. A value of one
''' becomes the other only through a cast checked against the object's runtime class. The same holds
''' for each singular and plural pair here, such as Swatch and Swatches or Note and Notes.
''' </summary>
Public Interface Colors
End Interface

Public Interface Columns
End Interface

Public Interface CompositeFonts
End Interface

Public Interface DashedStrokeStyles
End Interface

Public Interface DataMergeOption
End Interface

Public Interface Dialogs
End Interface

Public Interface DictionaryPreference
End Interface

Public Interface DisplayPerformancePreference
End Interface

Public Interface DisplaySettings
End Interface

Public Interface DocumentPreference
End Interface

Public Interface DottedStrokeStyles
End Interface

Public Interface EPSExportPreference
End Interface

Public Interface EPSImportPreference
End Interface

Public Interface EPSs
End Interface

Public Interface ExcelImportPreference
End Interface

Public Interface FlattenerPresets
End Interface

Public Interface Fonts
End Interface

Public Interface FootnoteOption
End Interface

Public Interface Footnotes
End Interface

Public Interface FormFields
End Interface

Public Interface Formatable
End Interface

Public Interface GalleyPreference
End Interface

Public Interface GeneralPreference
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

Public Interface Gradients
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

Public Interface GridPreference
End Interface

Public Interface GridPrintingPreference
End Interface

Public Interface Groups
End Interface

Public Interface GuidePreference
End Interface

Public Interface IMEPreference
End Interface

Public Interface ImageIOPreference
End Interface

Public Interface Images
End Interface

Public Interface InBookletPreferencesObject
End Interface

Public Interface IndexOptions
End Interface

Public Interface Inks
End Interface

Public Interface InsertionPoints
End Interface

Public Interface JPEGExportPreference
End Interface

Public Interface KinsokuTables
End Interface

Public Interface LanguagesWithVendors
End Interface

Public Interface Layer
End Interface

Public Interface LayoutAdjustmentPreference
End Interface

Public Interface LayoutGridDataInformation
End Interface

Public Interface LayoutWindows
End Interface

Public Interface Libraries
End Interface

Public Interface Library
End Interface

Public Interface Lines
End Interface

Public Interface Link
End Interface

Public Interface MarginPreference
End Interface

Public Interface MixedInkGroups
End Interface

Public Interface MixedInks
End Interface

Public Interface MojikumiTables
End Interface

Public Interface MovieBehaviors
End Interface

Public Interface Movies
End Interface

Public Interface NamedGrid
End Interface

Public Interface NamedGrids
End Interface

Public Interface NestedStyles
End Interface

Public Interface Note
End Interface

Public Interface Notes
End Interface

Public Interface ObjectStyles
End Interface

Public Interface Objects
End Interface

Public Interface OpenFileBehaviors
End Interface

Public Interface Ovals
End Interface

Public Interface PDFExportPreference
End Interface

Public Interface PDFExportPreset
End Interface

Public Interface PICTs
End Interface

''' <summary>
''' InDesignStandIn.Page implements no interface, so casting one of its instances to this
''' InDesign.Page fails at run time, though the two share a name.
''' </summary>
Public Interface Page
End Interface

Public Interface PageItems
End Interface

Public Interface ParagraphStyles
End Interface

Public Interface Paragraphs
End Interface

Public Interface PasteboardPreference
End Interface

Public Interface Paths
End Interface

Public Interface PolygonPreference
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

Public Interface SVGExportPreference
End Interface

Public Interface ScriptArg
End Interface

Public Interface ScriptPreference
End Interface

Public Interface Section
End Interface

Public Interface SoundBehaviors
End Interface

Public Interface Sounds
End Interface

Public Interface SpellPreference
End Interface

Public Interface States
End Interface

Public Interface StoryGridDataInformation
End Interface

Public Interface StoryPreference
End Interface

Public Interface StoryWindow
End Interface

Public Interface StoryWindows
End Interface

Public Interface StripedStrokeStyles
End Interface

Public Interface StrokeStyle
End Interface

Public Interface StrokeStyles
End Interface

Public Interface Swatch
End Interface

Public Interface Swatches
End Interface

Public Interface TabStops
End Interface

Public Interface Tables
End Interface

Public Interface TaggedTextExportPreference
End Interface

Public Interface TaggedTextImportPreference
End Interface

Public Interface TextColumns
End Interface

Public Interface TextEditingPreference
End Interface

Public Interface TextExportPreference
End Interface

Public Interface TextFramePreference
End Interface

Public Interface TextFrames
End Interface

Public Interface TextImportPreference
End Interface

Public Interface TextPaths
End Interface

Public Interface TextPreference
End Interface

Public Interface TextStyleRanges
End Interface

Public Interface TextWrapPreference
End Interface

Public Interface Texts
End Interface

Public Interface Tints
End Interface

Public Interface TransformPreference
End Interface

Public Interface Transformable
End Interface

Public Interface TransparencyPreference
End Interface

Public Interface TrapPresets
End Interface

Public Interface UserDictionaries
End Interface

Public Interface ViewPreference
End Interface

Public Interface ViewZoomBehaviors
End Interface

Public Interface WMFs
End Interface

''' <summary>
''' Inside namespace InDesign, Windows names this interface, so a reference to the System.Windows
''' namespace from here must be written in full, starting from System or Global.
''' </summary>
Public Interface Windows
End Interface

Public Interface WordRTFImportPreference
End Interface

Public Interface Words
End Interface

Public Interface XMLContent
End Interface

''' <summary>
''' Visual Basic compares names without regard to case, so XMLElement is the same name as
''' System.Xml.XmlElement. Inside namespace InDesign the unqualified name binds to this empty
''' interface even where System.Xml is imported.
''' </summary>
Public Interface XMLElement
End Interface

Public Interface XMLExportMaps
End Interface

Public Interface XMLExportPreference
End Interface

Public Interface XMLImportMaps
End Interface

Public Interface XMLImportPreference
End Interface

Public Interface XMLItem
End Interface

Public Interface XMLPreference
End Interface

Public Interface XMLTags
End Interface

''' <summary>
''' Adding a member to any interface here obliges each class that implements it to implement that
''' member before the project compiles.
''' </summary>
Public Interface XMLViewPreference
End Interface

End Namespace
