' Wraps the host application's COM object as a creatable .NET class whose members have no bodies.
' Every member is marked InternalCall, so the runtime supplies each call and forwards it to the
' COM instance created from the class Guid. Methods cover searching, clipboard, undo, window,
' file, swatch, style and script operations, and properties return preference objects, collections
' and application state. Object values cross the boundary as VARIANTs, strings as BSTRs and object
' references as interface pointers. The class holds no fields, so all state lives in the COM
' server. Only Open, Documents and Books also implement members of the Application interface.
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace InDesign
    ''' <summary>
    ''' ComImport with the Guid makes New ApplicationClass() create the COM object through COM
    ''' activation using that Guid, and throw a COMException if no server is registered for it.
    ''' ClassInterfaceType.None stops a class interface from being generated, so COM callers reach
    ''' this object only through _Application and Application. DefaultMember("Name") names the same
    ''' member that DispId(0) marks below, so reflection, late binding and COM's default-value
    ''' lookup all resolve to Name. System.Reflection is imported for DefaultMemberAttribute,
    ''' CompilerServices for MethodImpl and InteropServices for the remaining attributes.
    ''' </summary>
    <ComImport(), _
    DefaultMember("Name"), _
    Guid("296CAEB5-C99C-4B3E-9359-6E7D6EAE71FC"), _
    TypeLibType(TypeLibTypeFlags.FCanCreate), _
    ClassInterface(ClassInterfaceType.None)> _
    Public Class ApplicationClass
        Implements _Application, Application

#Region "_Application Methods"

        ''' <summary>
        ''' All six parameters are Object values marked In and Optional and marshalled as VARIANTs,
        ''' so a caller may pass only the ones it needs. Omitted arguments arrive at the server as
        ''' missing VARIANTs rather than as Nothing, which leaves each default to the server. The
        ''' result comes back as an interface pointer wrapped as Objects. The empty body is
        ''' expected: InternalCall means the runtime, not this source, provides the call.
        ''' PreserveSig keeps the signature exactly as declared instead of rewriting it around a
        ''' returned status code.
        ''' </summary>
        <DispId(1181314660), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Function Search(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [For] As Object, _
                        <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal KanaSensitive As Object, _
                        <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal WidthSensitive As Object, _
                        <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal WholeWord As Object, _
                        <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal CaseSensitive As Object, _
                        <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ReplacingWith As Object) _
                        As <MarshalAs(UnmanagedType.Interface)> Objects Implements _Application.Search
        End Function

        ''' <summary>
        ''' The single Objects argument is optional and travels as a VARIANT, so it can carry a
        ''' single reference, an array or nothing at all. The returned collection is an interface
        ''' pointer, and its count depends entirely on what the server builds from the argument.
        ''' </summary>
        <DispId(1315272515), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Function CreateCollection(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Objects As Object) _
                        As <MarshalAs(UnmanagedType.Interface)> Objects Implements _Application.CreateCollection
        End Function

        ''' <summary>
        ''' This takes no arguments and returns nothing. Any failure the server reports reaches the
        ''' caller through the interop layer, not through a return value.
        ''' </summary>
        <DispId(1482978676), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub DeleteUnusedTags() Implements _Application.DeleteUnusedTags
        End Sub

        ''' <summary>
        ''' The path is marshalled as a BSTR. A Nothing string is sent as a null BSTR, and the
        ''' server decides how to treat that. It is paired with SaveXMLTags, which writes to the
        ''' same kind of path argument.
        ''' </summary>
        <DispId(1483502695), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub LoadXMLTags(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal From As String) Implements _Application.LoadXMLTags
        End Sub

        ''' <summary>
        ''' The parameter is named [To] in brackets because To is a reserved word in Visual Basic.
        ''' The brackets change only the Visual Basic spelling, not the name in metadata.
        ''' </summary>
        <DispId(1483961447), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub SaveXMLTags(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal [To] As String) Implements _Application.SaveXMLTags
        End Sub

        ''' <summary>
        ''' GlobalStrategy is a real Optional parameter with a default of idLoadAllWithOverwrite. A
        ''' call such as ImportStyles(fmt, path) has that default compiled in at the call site, so
        ''' the server always receives an explicit value. Enum arguments are passed as their
        ''' underlying integer. Format and From are required, and only From needs string
        ''' marshalling.
        ''' </summary>
        <DispId(1768772436), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub ImportStyles(<[In]()> ByVal Format As idImportFormat, _
                         <[In](), MarshalAs(UnmanagedType.BStr)> ByVal From As String, _
                         <[In]()> Optional ByVal GlobalStrategy As idGlobalClashResolutionStrategy = idGlobalClashResolutionStrategy.idLoadAllWithOverwrite) Implements _Application.ImportStyles
        End Sub

        ''' <summary>
        ''' Version is a Double passed by value as an eight-byte floating-point number, with no
        ''' VARIANT wrapping. A value such as 4.0 reaches the server unchanged.
        ''' </summary>
        <DispId(1349870164), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub PublishTerminology(<[In]()> ByVal Version As Double) Implements _Application.PublishTerminology
        End Sub

        ''' <summary>
        ''' From is required, while PrintDialog and [Using] are optional VARIANTs. WithGrids is a
        ''' Boolean that defaults to False. Under default COM marshalling a Boolean travels as a
        ''' VARIANT_BOOL, so True becomes -1 and False becomes 0. A call PrintOut(doc) therefore
        ''' sends doc, two missing VARIANTs and 0.
        ''' </summary>
        <DispId(1885630307), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub PrintOut(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object, _
                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal PrintDialog As Object, _
                     <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal [Using] As Object, _
                     <[In]()> Optional ByVal WithGrids As Boolean = False) Implements _Application.PrintOut
        End Sub

        ''' <summary>
        ''' Format selects the preset kind through idExportPresetFormat, and [To] is the destination
        ''' path as a BSTR. Neither argument is optional.
        ''' </summary>
        <DispId(1165512819), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub ExportPresets(<[In]()> ByVal Format As idExportPresetFormat, _
                          <[In](), MarshalAs(UnmanagedType.BStr)> ByVal [To] As String) Implements _Application.ExportPresets
        End Sub

        ''' <summary>
        ''' The signature matches ExportPresets with the direction reversed, taking an
        ''' idExportPresetFormat and a BSTR source path in From. Both arguments are required.
        ''' </summary>
        <DispId(1768779892), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub Import(<[In]()> ByVal Format As idExportPresetFormat, _
                   <[In](), MarshalAs(UnmanagedType.BStr)> ByVal From As String) Implements _Application.Import
        End Sub

        ''' <summary>
        ''' ShowingOptions defaults to False. Place(path) therefore sends VARIANT_BOOL 0, and
        ''' passing True sends -1. FileName is a BSTR and is required.
        ''' </summary>
        <DispId(1886151011), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub Place(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal FileName As String, _
                  <[In]()> Optional ByVal ShowingOptions As Boolean = False) Implements _Application.Place
        End Sub

        ''' <summary>
        ''' There are no arguments and no result. The call only triggers the server, and any effects
        ''' show up later through properties such as Fonts.
        ''' </summary>
        <DispId(1433421422), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub UpdateFonts() Implements _Application.UpdateFonts
        End Sub

        ''' <summary>
        ''' Cut, Copy and the Paste variants that follow take no arguments. They act on whatever the
        ''' server currently holds as Selection and clipboard content, so they depend on state set
        ''' by earlier calls such as Select.
        ''' </summary>
        <DispId(1668641824), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub Cut() Implements _Application.Cut
        End Sub

        <DispId(1668247673), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub Copy() Implements _Application.Copy
        End Sub

        ''' <summary>
        ''' This sits alongside PasteInto, PasteInPlace and PasteWithoutFormatting. Each has its own
        ''' DispId, so late-bound callers pick the variant by ID and not by position in this class.
        ''' </summary>
        <DispId(1885434740), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub Paste() Implements _Application.Paste
        End Sub

        ''' <summary>
        ''' This DispId differs from Paste's by one. The IDs are not sequential across the class, so
        ''' a new member cannot take its ID by counting up from a neighbour.
        ''' </summary>
        <DispId(1885434741), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub PasteInto() Implements _Application.PasteInto
        End Sub

        ''' <summary>
        ''' There are no arguments. The variant is chosen purely by which member is called.
        ''' </summary>
        <DispId(1349734508), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub PasteInPlace() Implements _Application.PasteInPlace
        End Sub

        ''' <summary>
        ''' There are no arguments. It is the last of the four Paste members.
        ''' </summary>
        <DispId(1885435238), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub PasteWithoutFormatting() Implements _Application.PasteWithoutFormatting
        End Sub

        ''' <summary>
        ''' From is a BSTR path and the call has no result. SaveSwatches below is the reverse
        ''' operation and also takes a list.
        ''' </summary>
        <DispId(1281643383), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub LoadSwatches(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal From As String) Implements _Application.LoadSwatches
        End Sub

        ''' <summary>
        ''' SwatchList is marshalled as an interface pointer, not a VARIANT. It must therefore be an
        ''' object exposing the Objects interface, and a plain .NET array will not bind. [To] is the
        ''' destination path as a BSTR.
        ''' </summary>
        <DispId(1400263543), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub SaveSwatches(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal [To] As String, _
                         <[In](), MarshalAs(UnmanagedType.Interface)> ByVal SwatchList As Objects) Implements _Application.SaveSwatches
        End Sub

        ''' <summary>
        ''' Name goes in as a BSTR and the new color comes back as a Color interface pointer. This
        ''' and the process-color variant below differ only in DispId and in the kind of color the
        ''' server creates.
        ''' </summary>
        <DispId(1094808419), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Function ImportAdobeSwatchbookSpotColor(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Name As String) _
                        As <MarshalAs(UnmanagedType.Interface)> Color Implements _Application.ImportAdobeSwatchbookSpotColor
        End Function

        ''' <summary>
        ''' This has the same shape as the spot-color import above. Only the DispId and the member
        ''' called differ.
        ''' </summary>
        <DispId(1094807651), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Function ImportAdobeSwatchbookProcessColor(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal Name As String) _
                        As <MarshalAs(UnmanagedType.Interface)> Color Implements _Application.ImportAdobeSwatchbookProcessColor
        End Function

        ''' <summary>
        ''' SelectableItems is a required VARIANT, so it can hold one object or an array of them.
        ''' ExistingSelection defaults to idReplaceWith, so [Select](item) sends that enum's integer
        ''' value and the server replaces the current selection rather than adding to it. The
        ''' brackets around Select are needed because Select is a Visual Basic keyword.
        ''' </summary>
        <DispId(1936026740), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub [Select](<[In](), MarshalAs(UnmanagedType.Struct)> ByVal SelectableItems As Object, _
                   <[In]()> Optional ByVal ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith) Implements _Application.Select
        End Sub

        ''' <summary>
        ''' From is a required VARIANT, and ShowingWindow defaults to True. Open(path) therefore
        ''' sends VARIANT_BOOL -1. The result is a VARIANT and not a typed Document, because its
        ''' runtime type depends on what the server opened, so callers need to test or cast it. One
        ''' method body implements both _Application.Open and Application.Open, so either interface
        ''' reaches the same call.
        ''' </summary>
        <DispId(1868853091), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Function Open(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal From As Object, _
                            <[In]()> Optional ByVal ShowingWindow As Boolean = True) _
                            As <MarshalAs(UnmanagedType.Struct)> Object Implements _Application.Open, Application.Open
        End Function

        ''' <summary>
        ''' Saving defaults to idAsk. Quit() therefore passes that value, and the server decides
        ''' whether to prompt before closing. After this returns, any object references held from
        ''' this instance may refer to a server that has shut down.
        ''' </summary>
        <DispId(1903520116), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub Quit(<[In]()> Optional ByVal Saving As idSaveOptions = idSaveOptions.idAsk) Implements _Application.Quit
        End Sub

        ''' <summary>
        ''' Script is a VARIANT, and Language defaults to idUnknown when omitted. The result is
        ''' returned as a VARIANT, so callers receive whatever type the server produced and must
        ''' check it before using it.
        ''' </summary>
        <DispId(1685025635), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Function DoScript(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Script As Object, _
                          <[In]()> Optional ByVal Language As idScriptLanguage = idScriptLanguage.idUnknown) _
                          As <MarshalAs(UnmanagedType.Struct)> Object Implements _Application.DoScript
        End Function

        ''' <summary>
        ''' There are no arguments. This changes only the server's focus state and returns nothing.
        ''' </summary>
        <DispId(1633907830), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub Activate() Implements _Application.Activate
        End Sub

        ''' <summary>
        ''' TileWindows and CascadeWindows take no arguments. They rearrange the server's window
        ''' collection, which the Windows, LayoutWindows and StoryWindows properties expose.
        ''' </summary>
        <DispId(1953066085), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub TileWindows() Implements _Application.TileWindows
        End Sub

        ''' <summary>
        ''' This has its own DispId, separate from TileWindows, so the two cannot be merged without
        ''' breaking late-bound callers.
        ''' </summary>
        <DispId(1667330915), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub CascadeWindows() Implements _Application.CascadeWindows
        End Sub

        ''' <summary>
        ''' Undo and Redo take no arguments. UndoName, RedoName, UndoHistory and RedoHistory further
        ''' down report what a call would affect before it is made.
        ''' </summary>
        <DispId(1970168943), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub Undo() Implements _Application.Undo
        End Sub

        ''' <summary>
        ''' This is the counterpart of Undo and has its own DispId.
        ''' </summary>
        <DispId(1919247471), MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        Public Overridable Sub Redo() Implements _Application.Redo
        End Sub

#End Region

#Region "_Application Properties"

        ''' <summary>
        ''' Read-only properties all follow this pattern. The DispId sits on both the property and
        ''' its Get accessor with the same value, and the accessor is InternalCall with an empty
        ''' body. The result is marshalled as an interface pointer to the named preference type.
        ''' Keep the two DispIds equal when editing, because IDispatch callers reach the getter by
        ''' that number.
        ''' </summary>
        <DispId(1886942800)> _
        Public Overridable ReadOnly Property XMLViewPreferences() As <MarshalAs(UnmanagedType.Interface)> XMLViewPreference Implements _Application.XMLViewPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886942800)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This follows the read-only pattern. Each read goes to the server, and the wrapper keeps
        ''' no cached value.
        ''' </summary>
        <DispId(1148613488)> _
        Public Overridable ReadOnly Property DisplayPerformancePreferences() As <MarshalAs(UnmanagedType.Interface)> DisplayPerformancePreference Implements _Application.DisplayPerformancePreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1148613488)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is another read-only interface property. Settings are changed through the returned
        ''' object, since there is no setter here.
        ''' </summary>
        <DispId(1883726188)> _
        Public Overridable ReadOnly Property GalleyPreferences() As <MarshalAs(UnmanagedType.Interface)> GalleyPreference Implements _Application.GalleyPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1883726188)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-write and returns a VARIANT, not a typed interface. The Get and Set
        ''' accessors carry the same DispId because COM tells a property read from a write by invoke
        ''' kind, not by ID. The value passed to Set is marshalled as a VARIANT.
        ''' </summary>
        <DispId(1883465831)> _
        Public Overridable Property ChangePreferences() As <MarshalAs(UnmanagedType.Struct)> Object Implements _Application.ChangePreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1883465831)> _
            Get
            End Get
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1883465831)> _
            Set(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal value As Object)
            End Set
        End Property

        ''' <summary>
        ''' This has the same read-write VARIANT shape as ChangePreferences, with both accessors on
        ''' one DispId. Assigning Nothing sends an empty VARIANT, and the server decides how to
        ''' treat it.
        ''' </summary>
        <DispId(1883663972)> _
        Public Overridable Property FindPreferences() As <MarshalAs(UnmanagedType.Struct)> Object Implements _Application.FindPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1883663972)> _
            Get
            End Get
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1883663972)> _
            Set(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal value As Object)
            End Set
        End Property

        ''' <summary>
        ''' This returns a typed interface pointer. Unlike FindPreferences, it can only be read, not
        ''' replaced.
        ''' </summary>
        <DispId(1954047088)> _
        Public Overridable ReadOnly Property TextEditingPreferences() As <MarshalAs(UnmanagedType.Interface)> TextEditingPreference Implements _Application.TextEditingPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1954047088)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is a read-only interface property. The name ends in Options, but it follows the
        ''' same accessor pattern as the preference properties.
        ''' </summary>
        <DispId(1885629807)> _
        Public Overridable ReadOnly Property DataMergeOptions() As <MarshalAs(UnmanagedType.Interface)> DataMergeOption Implements _Application.DataMergeOptions
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1885629807)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and marshalled as an interface.
        ''' </summary>
        <DispId(1884053860)> _
        Public Overridable ReadOnly Property LayoutAdjustmentPreferences() As <MarshalAs(UnmanagedType.Interface)> LayoutAdjustmentPreference Implements _Application.LayoutAdjustmentPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1884053860)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' The export-preference properties from here through the XML group each return a typed
        ''' interface and have no setter.
        ''' </summary>
        <DispId(1886615120)> _
        Public Overridable ReadOnly Property SVGExportPreferences() As <MarshalAs(UnmanagedType.Interface)> SVGExportPreference Implements _Application.SVGExportPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886615120)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a JPEGExportPreference interface pointer.
        ''' </summary>
        <DispId(1886023760)> _
        Public Overridable ReadOnly Property JPEGExportPreferences() As <MarshalAs(UnmanagedType.Interface)> JPEGExportPreference Implements _Application.JPEGExportPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886023760)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' The text import and export properties have neighbouring but distinct DispIds. Each must
        ''' keep its own value.
        ''' </summary>
        <DispId(1884575828)> _
        Public Overridable ReadOnly Property TextImportPreferences() As <MarshalAs(UnmanagedType.Interface)> TextImportPreference Implements _Application.TextImportPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1884575828)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is the export counterpart of TextImportPreferences and is also read-only.
        ''' </summary>
        <DispId(1884575813)> _
        Public Overridable ReadOnly Property TextExportPreferences() As <MarshalAs(UnmanagedType.Interface)> TextExportPreference Implements _Application.TextExportPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1884575813)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' The tagged-text pair follows the same read-only interface pattern as the plain text pair
        ''' above.
        ''' </summary>
        <DispId(1884574789)> _
        Public Overridable ReadOnly Property TaggedTextExportPreferences() As <MarshalAs(UnmanagedType.Interface)> TaggedTextExportPreference Implements _Application.TaggedTextExportPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1884574789)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is the import side of the tagged-text pair.
        ''' </summary>
        <DispId(1884574793)> _
        Public Overridable ReadOnly Property TaggedTextImportPreferences() As <MarshalAs(UnmanagedType.Interface)> TaggedTextImportPreference Implements _Application.TaggedTextImportPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1884574793)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a WordRTFImportPreference interface pointer.
        ''' </summary>
        <DispId(1884770884)> _
        Public Overridable ReadOnly Property WordRTFImportPreferences() As <MarshalAs(UnmanagedType.Interface)> WordRTFImportPreference Implements _Application.WordRTFImportPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1884770884)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns an ExcelImportPreference interface pointer.
        ''' </summary>
        <DispId(1884834899)> _
        Public Overridable ReadOnly Property ExcelImportPreferences() As <MarshalAs(UnmanagedType.Interface)> ExcelImportPreference Implements _Application.ExcelImportPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1884834899)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' The property is named InBookletPreferences, but its type is InBookletPreferencesObject.
        ''' The property name and type name do not have to match.
        ''' </summary>
        <DispId(1651191888)> _
        Public Overridable ReadOnly Property InBookletPreferences() As <MarshalAs(UnmanagedType.Interface)> InBookletPreferencesObject Implements _Application.InBookletPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1651191888)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' The three XML preference properties, import, export and general, are separate read-only
        ''' interfaces with distinct DispIds.
        ''' </summary>
        <DispId(1886939472)> _
        Public Overridable ReadOnly Property XMLImportPreferences() As <MarshalAs(UnmanagedType.Interface)> XMLImportPreference Implements _Application.XMLImportPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886939472)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is the export side of the XML preferences and is read-only.
        ''' </summary>
        <DispId(1886938448)> _
        Public Overridable ReadOnly Property XMLExportPreferences() As <MarshalAs(UnmanagedType.Interface)> XMLExportPreference Implements _Application.XMLExportPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886938448)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This holds general XML settings, separate from the import and export objects.
        ''' </summary>
        <DispId(1886938960)> _
        Public Overridable ReadOnly Property XMLPreferences() As <MarshalAs(UnmanagedType.Interface)> XMLPreference Implements _Application.XMLPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886938960)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a TransparencyPreference interface pointer.
        ''' </summary>
        <DispId(1886941264)> _
        Public Overridable ReadOnly Property TransparencyPreferences() As <MarshalAs(UnmanagedType.Interface)> TransparencyPreference Implements _Application.TransparencyPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886941264)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a StoryPreference interface pointer.
        ''' </summary>
        <DispId(1884509264)> _
        Public Overridable ReadOnly Property StoryPreferences() As <MarshalAs(UnmanagedType.Interface)> StoryPreference Implements _Application.StoryPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1884509264)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a TextFramePreference interface pointer.
        ''' </summary>
        <DispId(1884571216)> _
        Public Overridable ReadOnly Property TextFramePreferences() As <MarshalAs(UnmanagedType.Interface)> TextFramePreference Implements _Application.TextFramePreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1884571216)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a TextPreference interface pointer.
        ''' </summary>
        <DispId(1954050160)> _
        Public Overridable ReadOnly Property TextPreferences() As <MarshalAs(UnmanagedType.Interface)> TextPreference Implements _Application.TextPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1954050160)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This returns the application-level TextDefault object. Like the preference properties,
        ''' it has no setter.
        ''' </summary>
        <DispId(1884578918)> _
        Public Overridable ReadOnly Property TextDefaults() As <MarshalAs(UnmanagedType.Interface)> TextDefault Implements _Application.TextDefaults
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1884578918)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a DictionaryPreference interface pointer.
        ''' </summary>
        <DispId(1685352560)> _
        Public Overridable ReadOnly Property DictionaryPreferences() As <MarshalAs(UnmanagedType.Interface)> DictionaryPreference Implements _Application.DictionaryPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685352560)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a BaselineFrameGridOption interface pointer.
        ''' </summary>
        <DispId(1112303207)> _
        Public Overridable ReadOnly Property BaselineFrameGridOptions() As <MarshalAs(UnmanagedType.Interface)> BaselineFrameGridOption Implements _Application.BaselineFrameGridOptions
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1112303207)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' AnchoredObjectDefaults and AnchoredObjectSettings have different types and DispIds, so
        ''' they are two separate objects on the server.
        ''' </summary>
        <DispId(1883328356)> _
        Public Overridable ReadOnly Property AnchoredObjectDefaults() As <MarshalAs(UnmanagedType.Interface)> AnchoredObjectDefault Implements _Application.AnchoredObjectDefaults
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1883328356)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is the settings half of the anchored-object pair. It is also read-only.
        ''' </summary>
        <DispId(1883328371)> _
        Public Overridable ReadOnly Property AnchoredObjectSettings() As <MarshalAs(UnmanagedType.Interface)> AnchoredObjectSetting Implements _Application.AnchoredObjectSettings
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1883328371)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a FootnoteOption interface pointer.
        ''' </summary>
        <DispId(1179545455)> _
        Public Overridable ReadOnly Property FootnoteOptions() As <MarshalAs(UnmanagedType.Interface)> FootnoteOption Implements _Application.FootnoteOptions
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1179545455)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a DocumentPreference interface pointer.
        ''' </summary>
        <DispId(1684238448)> _
        Public Overridable ReadOnly Property DocumentPreferences() As <MarshalAs(UnmanagedType.Interface)> DocumentPreference Implements _Application.DocumentPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1684238448)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' GridPreferences and GuidePreferences below are separate read-only interfaces.
        ''' </summary>
        <DispId(1735553136)> _
        Public Overridable ReadOnly Property GridPreferences() As <MarshalAs(UnmanagedType.Interface)> GridPreference Implements _Application.GridPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1735553136)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a GuidePreference interface pointer.
        ''' </summary>
        <DispId(1734635632)> _
        Public Overridable ReadOnly Property GuidePreferences() As <MarshalAs(UnmanagedType.Interface)> GuidePreference Implements _Application.GuidePreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1734635632)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a MarginPreference interface pointer.
        ''' </summary>
        <DispId(1768779888)> _
        Public Overridable ReadOnly Property MarginPreferences() As <MarshalAs(UnmanagedType.Interface)> MarginPreference Implements _Application.MarginPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1768779888)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a PasteboardPreference interface pointer.
        ''' </summary>
        <DispId(1883391056)> _
        Public Overridable ReadOnly Property PasteboardPreferences() As <MarshalAs(UnmanagedType.Interface)> PasteboardPreference Implements _Application.PasteboardPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1883391056)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a ViewPreference interface pointer.
        ''' </summary>
        <DispId(1987539056)> _
        Public Overridable ReadOnly Property ViewPreferences() As <MarshalAs(UnmanagedType.Interface)> ViewPreference Implements _Application.ViewPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1987539056)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a SpellPreference interface pointer.
        ''' </summary>
        <DispId(1936486512)> _
        Public Overridable ReadOnly Property SpellPreferences() As <MarshalAs(UnmanagedType.Interface)> SpellPreference Implements _Application.SpellPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936486512)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only. AutoCorrectTables near the end of the class is a separate collection
        ''' property.
        ''' </summary>
        <DispId(1633906800)> _
        Public Overridable ReadOnly Property AutoCorrectPreferences() As <MarshalAs(UnmanagedType.Interface)> AutoCorrectPreference Implements _Application.AutoCorrectPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1633906800)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This returns a ScriptArg interface and has no setter. Values are read and written
        ''' through the returned object.
        ''' </summary>
        <DispId(1936749165)> _
        Public Overridable ReadOnly Property ScriptArgs() As <MarshalAs(UnmanagedType.Interface)> ScriptArg Implements _Application.ScriptArgs
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936749165)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a ScriptPreference interface pointer.
        ''' </summary>
        <DispId(1884513138)> _
        Public Overridable ReadOnly Property ScriptPreferences() As <MarshalAs(UnmanagedType.Interface)> ScriptPreference Implements _Application.ScriptPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1884513138)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns an EPSExportPreference interface pointer.
        ''' </summary>
        <DispId(1883587920)> _
        Public Overridable ReadOnly Property EPSExportPreferences() As <MarshalAs(UnmanagedType.Interface)> EPSExportPreference Implements _Application.EPSExportPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1883587920)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' The PDF export and PDF place preferences are two separate read-only interfaces.
        ''' </summary>
        <DispId(1145466982)> _
        Public Overridable ReadOnly Property PDFExportPreferences() As <MarshalAs(UnmanagedType.Interface)> PDFExportPreference Implements _Application.PDFExportPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1145466982)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is the place side of the PDF pair.
        ''' </summary>
        <DispId(1145465190)> _
        Public Overridable ReadOnly Property PDFPlacePreferences() As <MarshalAs(UnmanagedType.Interface)> PDFPlacePreference Implements _Application.PDFPlacePreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1145465190)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This returns a VARIANT rather than a typed interface, so its .NET type is known only at
        ''' run time. Callers should check it, for example for an array, before indexing into it.
        ''' </summary>
        <DispId(1349272952)> _
        Public Overridable ReadOnly Property PlaceableFileExtensions() As <MarshalAs(UnmanagedType.Struct)> Object Implements _Application.PlaceableFileExtensions
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1349272952)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This has the same VARIANT return as PlaceableFileExtensions, and its contents can differ
        ''' in type and length.
        ''' </summary>
        <DispId(1349276793)> _
        Public Overridable ReadOnly Property PlaceableFileTypes() As <MarshalAs(UnmanagedType.Struct)> Object Implements _Application.PlaceableFileTypes
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1349276793)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a GrabberPreference interface pointer.
        ''' </summary>
        <DispId(1885827696)> _
        Public Overridable ReadOnly Property GrabberPreferences() As <MarshalAs(UnmanagedType.Interface)> GrabberPreference Implements _Application.GrabberPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1885827696)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' The property name and its IndexOptions type differ, and the interface member it
        ''' implements is IndexGenerationOptions.
        ''' </summary>
        <DispId(1231321167)> _
        Public Overridable ReadOnly Property IndexGenerationOptions() As <MarshalAs(UnmanagedType.Interface)> IndexOptions Implements _Application.IndexGenerationOptions
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1231321167)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is a read-write string marshalled as a BSTR in both directions. Get and Set share
        ''' one DispId. An empty string and Nothing may reach the server differently, since Nothing
        ''' becomes a null BSTR.
        ''' </summary>
        <DispId(1433629262)> _
        Public Overridable Property UserName() As <MarshalAs(UnmanagedType.BStr)> String Implements _Application.UserName
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1433629262)> _
            Get
            End Get
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1433629262)> _
            Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal value As String)
            End Set
        End Property

        ''' <summary>
        ''' This is read-write, but typed as a VARIANT and not as Color. A caller can assign any
        ''' value the marshaller can wrap, and the server decides whether to accept it.
        ''' </summary>
        <DispId(1433629251)> _
        Public Overridable Property UserColor() As <MarshalAs(UnmanagedType.Struct)> Object Implements _Application.UserColor
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1433629251)> _
            Get
            End Get
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1433629251)> _
            Set(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal value As Object)
            End Set
        End Property

        ''' <summary>
        ''' This is read-only and returns an IMEPreference interface pointer.
        ''' </summary>
        <DispId(1883860304)> _
        Public Overridable ReadOnly Property IMEPreferences() As <MarshalAs(UnmanagedType.Interface)> IMEPreference Implements _Application.IMEPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1883860304)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns an ImageIOPreference interface pointer.
        ''' </summary>
        <DispId(1768910960)> _
        Public Overridable ReadOnly Property ImageIOPreferences() As <MarshalAs(UnmanagedType.Interface)> ImageIOPreference Implements _Application.ImageIOPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1768910960)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a PolygonPreference interface pointer.
        ''' </summary>
        <DispId(1887006832)> _
        Public Overridable ReadOnly Property PolygonPreferences() As <MarshalAs(UnmanagedType.Interface)> PolygonPreference Implements _Application.PolygonPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1887006832)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a ButtonPreference interface pointer.
        ''' </summary>
        <DispId(1651404912)> _
        Public Overridable ReadOnly Property ButtonPreferences() As <MarshalAs(UnmanagedType.Interface)> ButtonPreference Implements _Application.ButtonPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1651404912)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is the import counterpart of EPSExportPreferences and is also read-only.
        ''' </summary>
        <DispId(1883588944)> _
        Public Overridable ReadOnly Property EPSImportPreferences() As <MarshalAs(UnmanagedType.Interface)> EPSImportPreference Implements _Application.EPSImportPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1883588944)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This returns a fresh Objects interface on each read, computed by the server. A count
        ''' taken earlier can go stale after swatch changes.
        ''' </summary>
        <DispId(1970172791)> _
        Public Overridable ReadOnly Property UnusedSwatches() As <MarshalAs(UnmanagedType.Interface)> Objects Implements _Application.UnusedSwatches
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1970172791)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a ColorSetting interface pointer.
        ''' </summary>
        <DispId(1666409844)> _
        Public Overridable ReadOnly Property ColorSettings() As <MarshalAs(UnmanagedType.Interface)> ColorSetting Implements _Application.ColorSettings
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1666409844)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' LayoutGridData and StoryGridData have neighbouring DispIds but different types.
        ''' </summary>
        <DispId(1248880484)> _
        Public Overridable ReadOnly Property LayoutGridData() As <MarshalAs(UnmanagedType.Interface)> LayoutGridDataInformation Implements _Application.LayoutGridData
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1248880484)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a StoryGridDataInformation interface pointer.
        ''' </summary>
        <DispId(1249077092)> _
        Public Overridable ReadOnly Property StoryGridData() As <MarshalAs(UnmanagedType.Interface)> StoryGridDataInformation Implements _Application.StoryGridData
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1249077092)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only. The type is spelled CjkGridPreference even though the property uses
        ''' CJK.
        ''' </summary>
        <DispId(1248882790)> _
        Public Overridable ReadOnly Property CJKGridPreferences() As <MarshalAs(UnmanagedType.Interface)> CjkGridPreference Implements _Application.CJKGridPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1248882790)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a GridPrintingPreference interface pointer.
        ''' </summary>
        <DispId(1248880496)> _
        Public Overridable ReadOnly Property GridPrintingPreferences() As <MarshalAs(UnmanagedType.Interface)> GridPrintingPreference Implements _Application.GridPrintingPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1248880496)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' The type is spelled MojikumiUiPreference while the property uses UI. Both spellings are
        ''' used as they stand.
        ''' </summary>
        <DispId(1785558377)> _
        Public Overridable ReadOnly Property MojikumiUIPreferences() As <MarshalAs(UnmanagedType.Interface)> MojikumiUiPreference Implements _Application.MojikumiUIPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1785558377)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-write and marshalled as a VARIANT, so reading it can yield an array, a
        ''' single object or an empty value. Assigning a value is another way to change what
        ''' [Select] above sets.
        ''' </summary>
        <DispId(1936026725)> _
        Public Overridable Property Selection() As <MarshalAs(UnmanagedType.Struct)> Object Implements _Application.Selection
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936026725)> _
            Get
            End Get
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1936026725)> _
            Set(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal value As Object)
            End Set
        End Property

        ''' <summary>
        ''' This has the same read-write VARIANT shape as Selection. A window value is sent as a
        ''' VARIANT, not as a typed interface.
        ''' </summary>
        <DispId(1885430647)> _
        Public Overridable Property ActiveWindow() As <MarshalAs(UnmanagedType.Struct)> Object Implements _Application.ActiveWindow
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1885430647)> _
            Get
            End Get
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1885430647)> _
            Set(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal value As Object)
            End Set
        End Property

        ''' <summary>
        ''' DispId 0 is COM's default-value ID, matching DefaultMember("Name") on the class. A COM
        ''' client that converts this object to a value gets Name. This is read-only and returned as
        ''' a BSTR.
        ''' </summary>
        <DispId(0)> _
        Public Overridable ReadOnly Property Name() As <MarshalAs(UnmanagedType.BStr)> String Implements _Application.Name
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(0)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' FullName and FilePath below are separate read-only BSTR properties with no setters.
        ''' </summary>
        <DispId(1718509933)> _
        Public Overridable ReadOnly Property FullName() As <MarshalAs(UnmanagedType.BStr)> String Implements _Application.FullName
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718509933)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returned as a BSTR.
        ''' </summary>
        <DispId(1885434984)> _
        Public Overridable ReadOnly Property FilePath() As <MarshalAs(UnmanagedType.BStr)> String Implements _Application.FilePath
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1885434984)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' Version comes back as a BSTR, not a number. Comparing versions therefore needs parsing,
        ''' because a string comparison orders "10" before "9".
        ''' </summary>
        <DispId(1986359923)> _
        Public Overridable ReadOnly Property Version() As <MarshalAs(UnmanagedType.BStr)> String Implements _Application.Version
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1986359923)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This returns an idLocale enum value by value, with no MarshalAs needed, because enums
        ''' cross as their underlying integer.
        ''' </summary>
        <DispId(1282368364)> _
        Public Overridable ReadOnly Property Locale() As idLocale Implements _Application.Locale
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1282368364)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is a read-only BSTR.
        ''' </summary>
        <DispId(1131635572)> _
        Public Overridable ReadOnly Property ActiveScript() As <MarshalAs(UnmanagedType.BStr)> String Implements _Application.ActiveScript
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1131635572)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is a read-only Boolean. It travels as VARIANT_BOOL, so -1 reads as True and 0 as
        ''' False. Visibility cannot be set through this wrapper.
        ''' </summary>
        <DispId(1886808435)> _
        Public Overridable ReadOnly Property Visible() As Boolean Implements _Application.Visible
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886808435)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is a read-write Boolean that uses the same DispId for Get and Set. Setting True
        ''' sends VARIANT_BOOL -1.
        ''' </summary>
        <DispId(1349937523)> _
        Public Overridable Property PalettesVisible() As Boolean Implements _Application.PalettesVisible
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1349937523)> _
            Get
            End Get
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1349937523)> _
            Set(<[In]()> ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' This is read-write and typed as a Document interface. Unlike Open's VARIANT result,
        ''' assigning to it requires an object that implements Document.
        ''' </summary>
        <DispId(1885430628)> _
        Public Overridable Property ActiveDocument() As <MarshalAs(UnmanagedType.Interface)> Document Implements _Application.ActiveDocument
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1885430628)> _
            Get
            End Get
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1885430628)> _
            Set(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal value As Document)
            End Set
        End Property

        ''' <summary>
        ''' GeneralPreferences, ClipboardPreferences and TransformPreferences are read-only
        ''' interface properties.
        ''' </summary>
        <DispId(1735422566)> _
        Public Overridable ReadOnly Property GeneralPreferences() As <MarshalAs(UnmanagedType.Interface)> GeneralPreference Implements _Application.GeneralPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1735422566)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a ClipboardPreference interface pointer.
        ''' </summary>
        <DispId(1666216550)> _
        Public Overridable ReadOnly Property ClipboardPreferences() As <MarshalAs(UnmanagedType.Interface)> ClipboardPreference Implements _Application.ClipboardPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1666216550)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a TransformPreference interface pointer.
        ''' </summary>
        <DispId(1951429222)> _
        Public Overridable ReadOnly Property TransformPreferences() As <MarshalAs(UnmanagedType.Interface)> TransformPreference Implements _Application.TransformPreferences
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1951429222)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This returns an idFeatureSetOptions enum by value as its underlying integer, and it
        ''' cannot be set.
        ''' </summary>
        <DispId(1885762420)> _
        Public Overridable ReadOnly Property FeatureSet() As idFeatureSetOptions Implements _Application.FeatureSet
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1885762420)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is a read-only Boolean. Callers can read it before issuing calls that should not
        ''' run while the server is in that state.
        ''' </summary>
        <DispId(1634749779)> _
        Public Overridable ReadOnly Property ModalState() As Boolean Implements _Application.ModalState
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1634749779)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' UndoName and RedoName are BSTR strings that name the next step Undo or Redo would act
        ''' on.
        ''' </summary>
        <DispId(1970171501)> _
        Public Overridable ReadOnly Property UndoName() As <MarshalAs(UnmanagedType.BStr)> String Implements _Application.UndoName
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1970171501)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is the Redo counterpart of UndoName and is also a read-only BSTR.
        ''' </summary>
        <DispId(1919250029)> _
        Public Overridable ReadOnly Property RedoName() As <MarshalAs(UnmanagedType.BStr)> String Implements _Application.RedoName
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1919250029)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' UndoHistory and RedoHistory are VARIANTs, not typed collections. Their element types are
        ''' known only at run time.
        ''' </summary>
        <DispId(1970169971)> _
        Public Overridable ReadOnly Property UndoHistory() As <MarshalAs(UnmanagedType.Struct)> Object Implements _Application.UndoHistory
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1970169971)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This has the same VARIANT shape as UndoHistory.
        ''' </summary>
        <DispId(1919248499)> _
        Public Overridable ReadOnly Property RedoHistory() As <MarshalAs(UnmanagedType.Struct)> Object Implements _Application.RedoHistory
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1919248499)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This returns the Application interface, so it is typed more narrowly than this class.
        ''' Members such as Search are not reachable through it without a cast.
        ''' </summary>
        <DispId(1885434469)> _
        Public Overridable ReadOnly Property Parent() As <MarshalAs(UnmanagedType.Interface)> Application Implements _Application.Parent
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1885434469)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This returns a DisplaySettings interface that shares its name with the property. The
        ''' Implements clause ties it to _Application.DisplaySettings.
        ''' </summary>
        <DispId(1148416083)> _
        Public Overridable ReadOnly Property DisplaySettings() As <MarshalAs(UnmanagedType.Interface)> DisplaySettings Implements _Application.DisplaySettings
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1148416083)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' The collection properties from here to the end each return an interface pointer of the
        ''' same name as the property, and none has a setter.
        ''' </summary>
        <DispId(1281520243)> _
        Public Overridable ReadOnly Property Libraries() As <MarshalAs(UnmanagedType.Interface)> Libraries Implements _Application.Libraries
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1281520243)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is a read-only collection returned as a PrinterPresets interface.
        ''' </summary>
        <DispId(1666217075)> _
        Public Overridable ReadOnly Property PrinterPresets() As <MarshalAs(UnmanagedType.Interface)> PrinterPresets Implements _Application.PrinterPresets
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1666217075)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' XMLExportMaps and XMLImportMaps are separate collections with their own DispIds.
        ''' </summary>
        <DispId(1937011544)> _
        Public Overridable ReadOnly Property XMLExportMaps() As <MarshalAs(UnmanagedType.Interface)> XMLExportMaps Implements _Application.XMLExportMaps
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1937011544)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is the import side of the XML map pair and is also read-only.
        ''' </summary>
        <DispId(1953723224)> _
        Public Overridable ReadOnly Property XMLImportMaps() As <MarshalAs(UnmanagedType.Interface)> XMLImportMaps Implements _Application.XMLImportMaps
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1953723224)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This collection reflects LoadXMLTags, SaveXMLTags and DeleteUnusedTags calls, because
        ''' each read goes to the server.
        ''' </summary>
        <DispId(1952936792)> _
        Public Overridable ReadOnly Property XMLTags() As <MarshalAs(UnmanagedType.Interface)> XMLTags Implements _Application.XMLTags
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1952936792)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is a read-only collection returned as a FlattenerPresets interface.
        ''' </summary>
        <DispId(1718375283)> _
        Public Overridable ReadOnly Property FlattenerPresets() As <MarshalAs(UnmanagedType.Interface)> FlattenerPresets Implements _Application.FlattenerPresets
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1718375283)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' ImportStyles can change this collection and ParagraphStyles below. Each read returns the
        ''' server's current state.
        ''' </summary>
        <DispId(1668510835)> _
        Public Overridable ReadOnly Property CharacterStyles() As <MarshalAs(UnmanagedType.Interface)> CharacterStyles Implements _Application.CharacterStyles
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1668510835)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a ParagraphStyles interface pointer.
        ''' </summary>
        <DispId(1886614643)> _
        Public Overridable ReadOnly Property ParagraphStyles() As <MarshalAs(UnmanagedType.Interface)> ParagraphStyles Implements _Application.ParagraphStyles
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1886614643)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a UserDictionaries interface pointer.
        ''' </summary>
        <DispId(1970500211)> _
        Public Overridable ReadOnly Property UserDictionaries() As <MarshalAs(UnmanagedType.Interface)> UserDictionaries Implements _Application.UserDictionaries
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1970500211)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' StrokeStyles and the dashed, dotted and striped collections that follow are four
        ''' separate read-only properties with distinct DispIds.
        ''' </summary>
        <DispId(1400132467)> _
        Public Overridable ReadOnly Property StrokeStyles() As <MarshalAs(UnmanagedType.Interface)> StrokeStyles Implements _Application.StrokeStyles
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1400132467)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is one of the stroke-style collections.
        ''' </summary>
        <DispId(1147229043)> _
        Public Overridable ReadOnly Property DashedStrokeStyles() As <MarshalAs(UnmanagedType.Interface)> DashedStrokeStyles Implements _Application.DashedStrokeStyles
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1147229043)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is one of the stroke-style collections.
        ''' </summary>
        <DispId(1148146547)> _
        Public Overridable ReadOnly Property DottedStrokeStyles() As <MarshalAs(UnmanagedType.Interface)> DottedStrokeStyles Implements _Application.DottedStrokeStyles
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1148146547)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is the last of the stroke-style collections.
        ''' </summary>
        <DispId(1399870323)> _
        Public Overridable ReadOnly Property StripedStrokeStyles() As <MarshalAs(UnmanagedType.Interface)> StripedStrokeStyles Implements _Application.StripedStrokeStyles
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1399870323)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and separate from AutoCorrectPreferences.
        ''' </summary>
        <DispId(1094939251)> _
        Public Overridable ReadOnly Property AutoCorrectTables() As <MarshalAs(UnmanagedType.Interface)> AutoCorrectTables Implements _Application.AutoCorrectTables
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1094939251)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns an Inks interface pointer.
        ''' </summary>
        <DispId(1768844147)> _
        Public Overridable ReadOnly Property Inks() As <MarshalAs(UnmanagedType.Interface)> Inks Implements _Application.Inks
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1768844147)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a TrapPresets interface pointer.
        ''' </summary>
        <DispId(1953649523)> _
        Public Overridable ReadOnly Property TrapPresets() As <MarshalAs(UnmanagedType.Interface)> TrapPresets Implements _Application.TrapPresets
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1953649523)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is a read-only PDFExportPresets collection, distinct from the PDFExportPreferences
        ''' object.
        ''' </summary>
        <DispId(1346794355)> _
        Public Overridable ReadOnly Property PDFExportPresets() As <MarshalAs(UnmanagedType.Interface)> PDFExportPresets Implements _Application.PDFExportPresets
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1346794355)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a LanguagesWithVendors interface pointer.
        ''' </summary>
        <DispId(1986815859)> _
        Public Overridable ReadOnly Property LanguagesWithVendors() As <MarshalAs(UnmanagedType.Interface)> LanguagesWithVendors Implements _Application.LanguagesWithVendors
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1986815859)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns an ObjectStyles interface pointer.
        ''' </summary>
        <DispId(1331843955)> _
        Public Overridable ReadOnly Property ObjectStyles() As <MarshalAs(UnmanagedType.Interface)> ObjectStyles Implements _Application.ObjectStyles
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1331843955)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' UpdateFonts above refreshes what the server later reports through this collection.
        ''' </summary>
        <DispId(1181635699)> _
        Public Overridable ReadOnly Property Fonts() As <MarshalAs(UnmanagedType.Interface)> Fonts Implements _Application.Fonts
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1181635699)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This implements both _Application.Documents and Application.Documents, so code holding
        ''' either interface gets the same collection. It returns a typed Documents interface,
        ''' unlike Open, which returns a VARIANT.
        ''' </summary>
        <DispId(1685021555)> _
        Public Overridable ReadOnly Property Documents() As <MarshalAs(UnmanagedType.Interface)> Documents Implements _Application.Documents, Application.Documents
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1685021555)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' Swatches, Colors, Tints and Gradients are separate read-only collections. LoadSwatches
        ''' and the two color-import methods add to what they report.
        ''' </summary>
        <DispId(1937204083)> _
        Public Overridable ReadOnly Property Swatches() As <MarshalAs(UnmanagedType.Interface)> Swatches Implements _Application.Swatches
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1937204083)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a Colors interface pointer.
        ''' </summary>
        <DispId(1668051571)> _
        Public Overridable ReadOnly Property Colors() As <MarshalAs(UnmanagedType.Interface)> Colors Implements _Application.Colors
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1668051571)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a Tints interface pointer.
        ''' </summary>
        <DispId(1953395827)> _
        Public Overridable ReadOnly Property Tints() As <MarshalAs(UnmanagedType.Interface)> Tints Implements _Application.Tints
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1953395827)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a Gradients interface pointer.
        ''' </summary>
        <DispId(1735550067)> _
        Public Overridable ReadOnly Property Gradients() As <MarshalAs(UnmanagedType.Interface)> Gradients Implements _Application.Gradients
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1735550067)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' MixedInks and MixedInkGroups have neighbouring DispIds but different interface types.
        ''' </summary>
        <DispId(1299731315)> _
        Public Overridable ReadOnly Property MixedInks() As <MarshalAs(UnmanagedType.Interface)> MixedInks Implements _Application.MixedInks
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1299731315)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is the group counterpart of MixedInks and is also read-only.
        ''' </summary>
        <DispId(1299728243)> _
        Public Overridable ReadOnly Property MixedInkGroups() As <MarshalAs(UnmanagedType.Interface)> MixedInkGroups Implements _Application.MixedInkGroups
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1299728243)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a Dialogs interface pointer.
        ''' </summary>
        <DispId(1967410291)> _
        Public Overridable ReadOnly Property Dialogs() As <MarshalAs(UnmanagedType.Interface)> Dialogs Implements _Application.Dialogs
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1967410291)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a CompositeFonts interface pointer.
        ''' </summary>
        <DispId(1667657331)> _
        Public Overridable ReadOnly Property CompositeFonts() As <MarshalAs(UnmanagedType.Interface)> CompositeFonts Implements _Application.CompositeFonts
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1667657331)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a NamedGrids interface pointer.
        ''' </summary>
        <DispId(1248749427)> _
        Public Overridable ReadOnly Property NamedGrids() As <MarshalAs(UnmanagedType.Interface)> NamedGrids Implements _Application.NamedGrids
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1248749427)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' KinsokuTables and MojikumiTables are read-only interface collections.
        ''' </summary>
        <DispId(1248555891)> _
        Public Overridable ReadOnly Property KinsokuTables() As <MarshalAs(UnmanagedType.Interface)> KinsokuTables Implements _Application.KinsokuTables
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1248555891)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a MojikumiTables interface pointer.
        ''' </summary>
        <DispId(1248684659)> _
        Public Overridable ReadOnly Property MojikumiTables() As <MarshalAs(UnmanagedType.Interface)> MojikumiTables Implements _Application.MojikumiTables
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1248684659)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' Like Documents, this one member implements both _Application.Books and
        ''' Application.Books.
        ''' </summary>
        <DispId(1114598259)> _
        Public Overridable ReadOnly Property Books() As <MarshalAs(UnmanagedType.Interface)> Books Implements _Application.Books, Application.Books
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1114598259)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' Windows covers all windows, while LayoutWindows and StoryWindows return their own typed
        ''' collections. TileWindows and CascadeWindows act on them.
        ''' </summary>
        <DispId(2003398259)> _
        Public Overridable ReadOnly Property Windows() As <MarshalAs(UnmanagedType.Interface)> Windows Implements _Application.Windows
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(2003398259)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is read-only and returns a LayoutWindows interface pointer.
        ''' </summary>
        <DispId(1282895475)> _
        Public Overridable ReadOnly Property LayoutWindows() As <MarshalAs(UnmanagedType.Interface)> LayoutWindows Implements _Application.LayoutWindows
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1282895475)> _
            Get
            End Get
        End Property

        ''' <summary>
        ''' This is the last property and follows the same read-only interface pattern as the other
        ''' collections.
        ''' </summary>
        <DispId(1400335987)> _
        Public Overridable ReadOnly Property StoryWindows() As <MarshalAs(UnmanagedType.Interface)> StoryWindows Implements _Application.StoryWindows
            <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall), DispId(1400335987)> _
            Get
            End Get
        End Property

#End Region

    End Class
End Namespace
