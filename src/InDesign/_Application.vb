' Declares the managed view of a COM automation server's application-level dispatch interface, so
' Visual Basic code can drive that server through IDispatch calls keyed by the DispId on each
' member. No member has a body in .NET: the runtime wraps a COM object obtained elsewhere and
' forwards each method call or property access to the server, marshaling strings as BSTRs, Object
' values as VARIANTs and typed results as interface pointers. The methods act on state the server
' holds, such as the selection, clipboard, undo stack, open documents and windows. The properties
' hand out preference objects and collections that callers then drive through their own
' interfaces.
Namespace InDesign

''' <summary>
''' ComImport with this Guid binds the interface to an existing COM interface ID, so the interface
''' must never be implemented in .NET, only obtained by casting a COM object the server returns.
''' InterfaceIsIDispatch routes every call through IDispatch::Invoke using the member's DispId, so
''' declaration order does not matter. A changed or mistyped DispId makes that member's call fail at
''' run time rather than at compile time. DefaultMember names Name, which also carries DispId 0, the
''' COM value member, so both mechanisms point at the same property. FHidden marks the type as
''' hidden in type-library browsers.
''' </summary>
<System.Runtime.InteropServices.ComImport(), _
 System.Runtime.InteropServices.Guid("ABD4CBB2-0CFE-11D1-801D-0060B03C02E4"), _
 System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch), _
 System.Reflection.DefaultMember("Name"), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)> _
Public Interface _Application
    ' Methods
    <System.Runtime.InteropServices.DispId(1181314660)> _
    Function Search(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal [For] As Object, <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal KanaSensitive As Object, <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal WidthSensitive As Object, <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal WholeWord As Object, <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal CaseSensitive As Object, <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal ReplacingWith As Object) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Objects
    ''' <summary>
    ''' Returns the same Objects collection type as Search, so results of either can be handed to
    ''' members that take an Objects list, such as SaveSwatches. The single argument is an optional
    ''' VARIANT; passing System.Reflection.Missing.Value sends the standard "parameter not found"
    ''' marker, letting the server treat it as omitted.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1315272515)> _
    Function CreateCollection(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Objects As Object) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Objects 'Can't currently support passing a collection as a parameter.
    ''' <summary>
    ''' Takes no arguments and returns nothing, so its effect can only be checked by reading server
    ''' state afterwards, for example the XMLTags collection. A failure HRESULT from the server
    ''' surfaces in .NET as an exception, typically COMException.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1482978676)> _
    Sub DeleteUnusedTags()
    ''' <summary>
    ''' LoadXMLTags and SaveXMLTags form a pair that each take a single path string, sent as a BSTR.
    ''' The path is interpreted by the server, not by .NET file APIs, so it must be valid from the
    ''' server's point of view.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1483502695)> _
    Sub LoadXMLTags(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal From As String)
    <System.Runtime.InteropServices.DispId(1483961447)> _
    Sub SaveXMLTags(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal [To] As String)
    ''' <summary>
    ''' GlobalStrategy defaults to load-all-with-overwrite. Visual Basic compiles optional default
    ''' values into each calling site, so changing the default here only affects callers after they
    ''' are recompiled. Format is an enum and goes over as its underlying integer.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1768772436)> _
    Sub ImportStyles(<System.Runtime.InteropServices.In()> ByVal Format As InDesign.idImportFormat, <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal From As String, <System.Runtime.InteropServices.In()> Optional ByVal GlobalStrategy As InDesign.idGlobalClashResolutionStrategy = InDesign.idGlobalClashResolutionStrategy.idLoadAllWithOverwrite)
    ''' <summary>
    ''' Version is a Double here, while the Version property read later is a string, so a value read
    ''' from that property has to be converted before being passed in.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1349870164)> _
    Sub PublishTerminology(<System.Runtime.InteropServices.In()> ByVal Version As Double)
    ''' <summary>
    ''' From is the only required argument and is a VARIANT, so its accepted shapes are checked by
    ''' the server at run time. PrintDialog and Using are optional VARIANTs; pass Missing.Value to
    ''' omit them. WithGrids is marshaled as a VARIANT_BOOL and defaults to False at the call site.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1885630307)> _
    Sub PrintOut(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal From As Object, <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal PrintDialog As Object, <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal [Using] As Object, <System.Runtime.InteropServices.In()> Optional ByVal WithGrids As Boolean = False)
    ''' <summary>
    ''' ExportPresets writes presets of the chosen format to the given path. The Import method below
    ''' takes its Format from the same enum type, paired with a source path instead of a
    ''' destination.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1165512819)> _
    Sub ExportPresets(<System.Runtime.InteropServices.In()> ByVal Format As InDesign.idExportPresetFormat, <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal [To] As String)
    <System.Runtime.InteropServices.DispId(1768779892)> _
    Sub Import(<System.Runtime.InteropServices.In()> ByVal Format As InDesign.idExportPresetFormat, <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal From As String)
    ''' <summary>
    ''' Place returns nothing, so whatever it creates has to be found afterwards through server
    ''' state such as Selection or document collections. ShowingOptions defaults to False at the
    ''' call site.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1886151011)> _
    Sub Place(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal FileName As String, <System.Runtime.InteropServices.In()> Optional ByVal ShowingOptions As Boolean = False)
    ''' <summary>
    ''' Takes no arguments; the server decides what is refreshed, and the result is visible only
    ''' through later reads such as the Fonts collection.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1433421422)> _
    Sub UpdateFonts()
    ''' <summary>
    ''' Cut, Copy and the Paste variants that follow all take no arguments, so their source and
    ''' target come entirely from server-side state: what Selection holds and which window or
    ''' document is active when the call is made.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1668641824)> _
    Sub Cut()
    <System.Runtime.InteropServices.DispId(1668247673)> _
    Sub Copy()
    <System.Runtime.InteropServices.DispId(1885434740)> _
    Sub Paste()
    <System.Runtime.InteropServices.DispId(1885434741)> _
    Sub PasteInto()
    <System.Runtime.InteropServices.DispId(1349734508)> _
    Sub PasteInPlace()
    <System.Runtime.InteropServices.DispId(1885435238)> _
    Sub PasteWithoutFormatting()
    ''' <summary>
    ''' LoadSwatches and SaveSwatches form a pair. SaveSwatches also needs an Objects list naming
    ''' which swatches to write, the same type returned by UnusedSwatches, Search and
    ''' CreateCollection.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1281643383)> _
    Sub LoadSwatches(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal From As String)
    <System.Runtime.InteropServices.DispId(1400263543)> _
    Sub SaveSwatches(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal [To] As String, <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByVal SwatchList As InDesign.Objects)
    ''' <summary>
    ''' Looks a swatch-book entry up by its Name string and returns it as a typed Color interface
    ''' pointer. The spot and process variants differ only in DispId, so calling the wrong one still
    ''' compiles.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1094808419)> _
    Function ImportAdobeSwatchbookSpotColor(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal Name As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Color
    <System.Runtime.InteropServices.DispId(1094807651)> _
    Function ImportAdobeSwatchbookProcessColor(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal Name As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Color
    ''' <summary>
    ''' SelectableItems is a VARIANT, so a single object or a collection both type-check and only
    ''' the server decides what is valid. ExistingSelection defaults to replace-with, and the result
    ''' can be read back through the Selection property.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1936026740)> _
    Sub [Select](<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal SelectableItems As Object, <System.Runtime.InteropServices.In()> Optional ByVal ExistingSelection As InDesign.idSelectionOptions = InDesign.idSelectionOptions.idReplaceWith)
    ''' <summary>
    ''' Returns a VARIANT rather than a typed interface, so callers must cast the result, for
    ''' example to Document, and a wrong cast fails only at run time with InvalidCastException.
    ''' ShowingWindow defaults to True at the call site.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1868853091)> _
    Function Open(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal From As Object, <System.Runtime.InteropServices.In()> Optional ByVal ShowingWindow As Boolean = True) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Saving defaults to the ask option, baked into each caller at compile time. After a
    ''' successful Quit, any further call through this or a related wrapper goes to a server that
    ''' has shut down and will fail.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1903520116)> _
    Sub Quit(<System.Runtime.InteropServices.In()> Optional ByVal Saving As InDesign.idSaveOptions = InDesign.idSaveOptions.idAsk)
    ''' <summary>
    ''' Script is a VARIANT and the result is a VARIANT, so neither side is type-checked here.
    ''' Language defaults to the unknown value, leaving the server to decide how to interpret
    ''' Script.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1685025635)> _
    Function DoScript(<System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Script As Object, <System.Runtime.InteropServices.In()> Optional ByVal Language As InDesign.idScriptLanguage = InDesign.idScriptLanguage.idUnknown) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Activate, TileWindows and CascadeWindows take no arguments and act on the server's windows;
    ''' the affected set can be read through Windows, LayoutWindows and StoryWindows.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1633907830)> _
    Sub Activate()
    <System.Runtime.InteropServices.DispId(1953066085)> _
    Sub TileWindows()
    <System.Runtime.InteropServices.DispId(1667330915)> _
    Sub CascadeWindows()
    ''' <summary>
    ''' Undo and Redo move through the server's undo stack. UndoName, RedoName, UndoHistory and
    ''' RedoHistory report the state before or after each move.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1970168943)> _
    Sub Undo()
    <System.Runtime.InteropServices.DispId(1919247471)> _
    Sub Redo()

    ' Properties
    <System.Runtime.InteropServices.DispId(1886942800)> _
      ReadOnly Property XMLViewPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.XMLViewPreference
    ''' <summary>
    ''' Like most preference properties here, this one is read-only and typed as a COM interface.
    ''' Each read is a separate Invoke call to the server, and the returned pointer is held in a
    ''' runtime callable wrapper until it is collected or released with Marshal.ReleaseComObject.
    ''' Store it in a local when it is used repeatedly.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1148613488)> _
      ReadOnly Property DisplayPerformancePreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.DisplayPerformancePreference
    <System.Runtime.InteropServices.DispId(1883726188)> _
      ReadOnly Property GalleyPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.GalleyPreference
    ''' <summary>
    ''' Unlike most preference members, ChangePreferences and FindPreferences are read-write and
    ''' typed as a VARIANT. Assigning them sends a property put with whatever Object is given, and
    ''' reading them needs a cast before their members can be used in early-bound code.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1883465831)> _
      Property ChangePreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    <System.Runtime.InteropServices.DispId(1883663972)> _
      Property FindPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    <System.Runtime.InteropServices.DispId(1954047088)> _
      ReadOnly Property TextEditingPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.TextEditingPreference
    <System.Runtime.InteropServices.DispId(1885629807)> _
      ReadOnly Property DataMergeOptions As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.DataMergeOption
    <System.Runtime.InteropServices.DispId(1884053860)> _
      ReadOnly Property LayoutAdjustmentPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.LayoutAdjustmentPreference
    <System.Runtime.InteropServices.DispId(1886615120)> _
      ReadOnly Property SVGExportPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.SVGExportPreference
    <System.Runtime.InteropServices.DispId(1886023760)> _
      ReadOnly Property JPEGExportPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.JPEGExportPreference
    ''' <summary>
    ''' TextImportPreferences and TextExportPreferences, and the tagged-text pair below them, are
    ''' separate objects. Changing an import setting does not alter the matching export object.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1884575828)> _
      ReadOnly Property TextImportPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.TextImportPreference
    <System.Runtime.InteropServices.DispId(1884575813)> _
      ReadOnly Property TextExportPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.TextExportPreference
    <System.Runtime.InteropServices.DispId(1884574789)> _
      ReadOnly Property TaggedTextExportPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.TaggedTextExportPreference
    <System.Runtime.InteropServices.DispId(1884574793)> _
      ReadOnly Property TaggedTextImportPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.TaggedTextImportPreference
    <System.Runtime.InteropServices.DispId(1884770884)> _
      ReadOnly Property WordRTFImportPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.WordRTFImportPreference
    <System.Runtime.InteropServices.DispId(1884834899)> _
      ReadOnly Property ExcelImportPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.ExcelImportPreference
    ''' <summary>
    ''' The returned interface type breaks the singular-noun pattern of the neighboring preference
    ''' types, so the exact type name here must be used when casting or declaring variables.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1651191888)> _
      ReadOnly Property InBookletPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.InBookletPreferencesObject
    <System.Runtime.InteropServices.DispId(1886939472)> _
      ReadOnly Property XMLImportPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.XMLImportPreference
    <System.Runtime.InteropServices.DispId(1886938448)> _
      ReadOnly Property XMLExportPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.XMLExportPreference
    <System.Runtime.InteropServices.DispId(1886938960)> _
      ReadOnly Property XMLPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.XMLPreference
    <System.Runtime.InteropServices.DispId(1886941264)> _
      ReadOnly Property TransparencyPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.TransparencyPreference
    <System.Runtime.InteropServices.DispId(1884509264)> _
      ReadOnly Property StoryPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.StoryPreference
    <System.Runtime.InteropServices.DispId(1884571216)> _
      ReadOnly Property TextFramePreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.TextFramePreference
    <System.Runtime.InteropServices.DispId(1954050160)> _
      ReadOnly Property TextPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.TextPreference
    <System.Runtime.InteropServices.DispId(1884578918)> _
      ReadOnly Property TextDefaults As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.TextDefault
    <System.Runtime.InteropServices.DispId(1685352560)> _
      ReadOnly Property DictionaryPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.DictionaryPreference
    <System.Runtime.InteropServices.DispId(1112303207)> _
      ReadOnly Property BaselineFrameGridOptions As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.BaselineFrameGridOption
    <System.Runtime.InteropServices.DispId(1883328356)> _
      ReadOnly Property AnchoredObjectDefaults As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.AnchoredObjectDefault
    <System.Runtime.InteropServices.DispId(1883328371)> _
      ReadOnly Property AnchoredObjectSettings As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.AnchoredObjectSetting
    <System.Runtime.InteropServices.DispId(1179545455)> _
      ReadOnly Property FootnoteOptions As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.FootnoteOption
    <System.Runtime.InteropServices.DispId(1684238448)> _
      ReadOnly Property DocumentPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.DocumentPreference
    <System.Runtime.InteropServices.DispId(1735553136)> _
      ReadOnly Property GridPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.GridPreference
    <System.Runtime.InteropServices.DispId(1734635632)> _
      ReadOnly Property GuidePreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.GuidePreference
    <System.Runtime.InteropServices.DispId(1768779888)> _
      ReadOnly Property MarginPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.MarginPreference
    <System.Runtime.InteropServices.DispId(1883391056)> _
      ReadOnly Property PasteboardPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.PasteboardPreference
    <System.Runtime.InteropServices.DispId(1987539056)> _
      ReadOnly Property ViewPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.ViewPreference
    <System.Runtime.InteropServices.DispId(1936486512)> _
      ReadOnly Property SpellPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.SpellPreference
    <System.Runtime.InteropServices.DispId(1633906800)> _
      ReadOnly Property AutoCorrectPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.AutoCorrectPreference
    ''' <summary>
    ''' ScriptArgs is read-only and returns an interface, so arguments are set through that object's
    ''' own members, not by assigning this property.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1936749165)> _
      ReadOnly Property ScriptArgs As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.ScriptArg
    <System.Runtime.InteropServices.DispId(1884513138)> _
      ReadOnly Property ScriptPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.ScriptPreference
    <System.Runtime.InteropServices.DispId(1883587920)> _
      ReadOnly Property EPSExportPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.EPSExportPreference
    <System.Runtime.InteropServices.DispId(1145466982)> _
      ReadOnly Property PDFExportPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.PDFExportPreference
    <System.Runtime.InteropServices.DispId(1145465190)> _
      ReadOnly Property PDFPlacePreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.PDFPlacePreference
    ''' <summary>
    ''' PlaceableFileExtensions and PlaceableFileTypes come back as VARIANTs, so their runtime type
    ''' has to be checked before they are cast or enumerated.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1349272952)> _
      ReadOnly Property PlaceableFileExtensions As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    <System.Runtime.InteropServices.DispId(1349276793)> _
      ReadOnly Property PlaceableFileTypes As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    <System.Runtime.InteropServices.DispId(1885827696)> _
      ReadOnly Property GrabberPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.GrabberPreference
    <System.Runtime.InteropServices.DispId(1231321167)> _
      ReadOnly Property IndexGenerationOptions As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.IndexOptions
    ''' <summary>
    ''' UserName is a read-write BSTR; assigning Nothing marshals as a null BSTR. UserColor below is
    ''' a read-write VARIANT, so the server, not the compiler, decides which color values it
    ''' accepts.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1433629262)> _
      Property UserName As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String
    <System.Runtime.InteropServices.DispId(1433629251)> _
      Property UserColor As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    <System.Runtime.InteropServices.DispId(1883860304)> _
      ReadOnly Property IMEPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.IMEPreference
    <System.Runtime.InteropServices.DispId(1768910960)> _
      ReadOnly Property ImageIOPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.ImageIOPreference
    <System.Runtime.InteropServices.DispId(1887006832)> _
      ReadOnly Property PolygonPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.PolygonPreference
    <System.Runtime.InteropServices.DispId(1651404912)> _
      ReadOnly Property ButtonPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.ButtonPreference
    <System.Runtime.InteropServices.DispId(1883588944)> _
      ReadOnly Property EPSImportPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.EPSImportPreference
    ''' <summary>
    ''' Returns an Objects list in the form SaveSwatches accepts for its SwatchList argument.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1970172791)> _
      ReadOnly Property UnusedSwatches As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Objects
    <System.Runtime.InteropServices.DispId(1666409844)> _
      ReadOnly Property ColorSettings As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.ColorSetting
    <System.Runtime.InteropServices.DispId(1248880484)> _
      ReadOnly Property LayoutGridData As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.LayoutGridDataInformation
    <System.Runtime.InteropServices.DispId(1249077092)> _
      ReadOnly Property StoryGridData As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.StoryGridDataInformation
    <System.Runtime.InteropServices.DispId(1248882790)> _
      ReadOnly Property CJKGridPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.CjkGridPreference
    <System.Runtime.InteropServices.DispId(1248880496)> _
      ReadOnly Property GridPrintingPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.GridPrintingPreference
    <System.Runtime.InteropServices.DispId(1785558377)> _
      ReadOnly Property MojikumiUIPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.MojikumiUiPreference
    ''' <summary>
    ''' Selection is a read-write VARIANT holding whatever the server currently has selected. The
    ''' Select method offers the same change with an explicit merge option, and the clipboard
    ''' methods above act on it.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1936026725)> _
      Property Selection As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    ''' <summary>
    ''' ActiveWindow is a read-write VARIANT, so reading it requires a cast to the expected window
    ''' interface, and assigning it passes any Object to the server for checking.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1885430647)> _
      Property ActiveWindow As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    ''' <summary>
    ''' DispId 0 is the COM value member. Late-bound clients asking for the object's default value
    ''' receive Name, in line with the DefaultMember attribute on the interface.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(0)> _
      ReadOnly Property Name As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String
    <System.Runtime.InteropServices.DispId(1718509933)> _
      ReadOnly Property FullName As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String
    <System.Runtime.InteropServices.DispId(1885434984)> _
      ReadOnly Property FilePath As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String
    ''' <summary>
    ''' Version comes back as a BSTR string, unlike the Double parameter of PublishTerminology.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1986359923)> _
      ReadOnly Property Version As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String
    ''' <summary>
    ''' Locale is an enum and travels as its underlying integer. A value the server returns that the
    ''' enum does not define still converts, only without a named member.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1282368364)> _
      ReadOnly Property Locale As InDesign.idLocale
    <System.Runtime.InteropServices.DispId(1131635572)> _
      ReadOnly Property ActiveScript As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String
    ''' <summary>
    ''' Visible is read-only here, while PalettesVisible below is writable. Both travel as
    ''' VARIANT_BOOL and are converted to Boolean by the interop layer.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1886808435)> _
      ReadOnly Property Visible As Boolean
    <System.Runtime.InteropServices.DispId(1349937523)> _
      Property PalettesVisible As Boolean
    ''' <summary>
    ''' ActiveDocument is read-write and typed as a Document interface pointer, so assignment sends
    ''' a Document wrapper to the server. Errors for documents the server does not accept surface
    ''' only at run time.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1885430628)> _
      Property ActiveDocument As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Document
    <System.Runtime.InteropServices.DispId(1735422566)> _
      ReadOnly Property GeneralPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.GeneralPreference
    <System.Runtime.InteropServices.DispId(1666216550)> _
      ReadOnly Property ClipboardPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.ClipboardPreference
    <System.Runtime.InteropServices.DispId(1951429222)> _
      ReadOnly Property TransformPreferences As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.TransformPreference
    ''' <summary>
    ''' FeatureSet is a read-only enum transmitted as its underlying integer.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1885762420)> _
      ReadOnly Property FeatureSet As InDesign.idFeatureSetOptions
    ''' <summary>
    ''' ModalState is a read-only Boolean converted from VARIANT_BOOL. Reading it costs a separate
    ''' Invoke call each time.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1634749779)> _
      ReadOnly Property ModalState As Boolean
    ''' <summary>
    ''' UndoName and RedoName are BSTR strings, while UndoHistory and RedoHistory below are VARIANTs
    ''' whose runtime type has to be checked before use.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1970171501)> _
      ReadOnly Property UndoName As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String
    <System.Runtime.InteropServices.DispId(1919250029)> _
      ReadOnly Property RedoName As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String
    <System.Runtime.InteropServices.DispId(1970169971)> _
      ReadOnly Property UndoHistory As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    <System.Runtime.InteropServices.DispId(1919248499)> _
      ReadOnly Property RedoHistory As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Parent is typed as Application, a different type from this _Application interface, so the
    ''' result must be declared with that type rather than with this one.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1885434469)> _
      ReadOnly Property Parent As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Application
    <System.Runtime.InteropServices.DispId(1148416083)> _
      ReadOnly Property DisplaySettings As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.DisplaySettings
    ''' <summary>
    ''' The collection properties from here to the end are read-only and return typed collection
    ''' interfaces. Each read is a separate Invoke call to the server, so a loop that reads, for
    ''' example, Documents on every pass makes one cross-boundary call per read.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1281520243)> _
      ReadOnly Property Libraries As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Libraries
    <System.Runtime.InteropServices.DispId(1666217075)> _
      ReadOnly Property PrinterPresets As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.PrinterPresets
    <System.Runtime.InteropServices.DispId(1937011544)> _
      ReadOnly Property XMLExportMaps As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.XMLExportMaps
    <System.Runtime.InteropServices.DispId(1953723224)> _
      ReadOnly Property XMLImportMaps As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.XMLImportMaps
    ''' <summary>
    ''' XMLTags reflects the tag set that LoadXMLTags, SaveXMLTags and DeleteUnusedTags act on.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1952936792)> _
      ReadOnly Property XMLTags As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.XMLTags
    <System.Runtime.InteropServices.DispId(1718375283)> _
      ReadOnly Property FlattenerPresets As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.FlattenerPresets
    <System.Runtime.InteropServices.DispId(1668510835)> _
      ReadOnly Property CharacterStyles As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.CharacterStyles
    <System.Runtime.InteropServices.DispId(1886614643)> _
      ReadOnly Property ParagraphStyles As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.ParagraphStyles
    <System.Runtime.InteropServices.DispId(1970500211)> _
      ReadOnly Property UserDictionaries As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.UserDictionaries
    <System.Runtime.InteropServices.DispId(1400132467)> _
      ReadOnly Property StrokeStyles As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.StrokeStyles
    <System.Runtime.InteropServices.DispId(1147229043)> _
      ReadOnly Property DashedStrokeStyles As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.DashedStrokeStyles
    <System.Runtime.InteropServices.DispId(1148146547)> _
      ReadOnly Property DottedStrokeStyles As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.DottedStrokeStyles
    <System.Runtime.InteropServices.DispId(1399870323)> _
      ReadOnly Property StripedStrokeStyles As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.StripedStrokeStyles
    <System.Runtime.InteropServices.DispId(1094939251)> _
      ReadOnly Property AutoCorrectTables As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.AutoCorrectTables
    ''' <summary>
    ''' Inks, TrapPresets and PDFExportPresets follow the same pattern: read-only properties
    ''' returning typed collection interfaces from the server.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1768844147)> _
      ReadOnly Property Inks As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Inks
    <System.Runtime.InteropServices.DispId(1953649523)> _
      ReadOnly Property TrapPresets As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.TrapPresets
    <System.Runtime.InteropServices.DispId(1346794355)> _
      ReadOnly Property PDFExportPresets As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.PDFExportPresets
    <System.Runtime.InteropServices.DispId(1986815859)> _
      ReadOnly Property LanguagesWithVendors As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.LanguagesWithVendors
    <System.Runtime.InteropServices.DispId(1331843955)> _
      ReadOnly Property ObjectStyles As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.ObjectStyles
    <System.Runtime.InteropServices.DispId(1181635699)> _
      ReadOnly Property Fonts As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Fonts
    ''' <summary>
    ''' Documents lists the server's open documents. ActiveDocument, and the result of Open once
    ''' cast to Document, are objects of the same interface type as its members.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1685021555)> _
      ReadOnly Property Documents As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Documents
    <System.Runtime.InteropServices.DispId(1937204083)> _
      ReadOnly Property Swatches As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Swatches
    ''' <summary>
    ''' Swatches, Colors, Tints, Gradients, MixedInks and MixedInkGroups are separate collections.
    ''' Which of them a given item appears in is decided by the server.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1668051571)> _
      ReadOnly Property Colors As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Colors
    <System.Runtime.InteropServices.DispId(1953395827)> _
      ReadOnly Property Tints As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Tints
    <System.Runtime.InteropServices.DispId(1735550067)> _
      ReadOnly Property Gradients As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Gradients
    <System.Runtime.InteropServices.DispId(1299731315)> _
      ReadOnly Property MixedInks As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.MixedInks
    <System.Runtime.InteropServices.DispId(1299728243)> _
      ReadOnly Property MixedInkGroups As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.MixedInkGroups
    <System.Runtime.InteropServices.DispId(1967410291)> _
      ReadOnly Property Dialogs As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Dialogs
    <System.Runtime.InteropServices.DispId(1667657331)> _
      ReadOnly Property CompositeFonts As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.CompositeFonts
    <System.Runtime.InteropServices.DispId(1248749427)> _
      ReadOnly Property NamedGrids As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.NamedGrids
    <System.Runtime.InteropServices.DispId(1248555891)> _
      ReadOnly Property KinsokuTables As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.KinsokuTables
    <System.Runtime.InteropServices.DispId(1248684659)> _
      ReadOnly Property MojikumiTables As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.MojikumiTables
    <System.Runtime.InteropServices.DispId(1114598259)> _
      ReadOnly Property Books As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Books
    ''' <summary>
    ''' Windows, LayoutWindows and StoryWindows are three separate collections that TileWindows,
    ''' CascadeWindows and ActiveWindow act on. They are fetched with separate Invoke calls, so a
    ''' window opened between two reads can appear in one result and not the other.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(2003398259)> _
      ReadOnly Property Windows As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.Windows
    <System.Runtime.InteropServices.DispId(1282895475)> _
      ReadOnly Property LayoutWindows As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.LayoutWindows
    <System.Runtime.InteropServices.DispId(1400335987)> _
      ReadOnly Property StoryWindows As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> InDesign.StoryWindows
End Interface

End Namespace
