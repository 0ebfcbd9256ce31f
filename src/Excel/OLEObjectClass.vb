' Declares a managed wrapper over a COM object, and it holds no logic or state of its own. Every
' member body is empty. Because the class is marked ComImport and each accessor is InternalCall,
' the runtime forwards each call to the underlying COM object and marshals arguments and results
' as the MarshalAs attributes state. The position, size, range, clipboard, stacking and link
' members all read or change state held by that COM object, not by fields here. The
' OLEObjectEvents dispinterface describes two notifications the object raises. Through the
' ComSourceInterfaces entry, the runtime connects them to the GotFocus and LostFocus events, whose
' handlers use the two parameterless delegates at the end.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace Excel

''' <summary>
''' ComSourceInterfaces takes a list of source interface names, each terminated by a null character,
''' which is why vbNullChar follows the single name. The runtime resolves that name to find where
''' incoming events come from. The Guid binds this class to its COM class, so changing it breaks
''' creation and binding. ClassInterfaceType.None stops the runtime from generating a class
''' interface, so COM callers see only the implemented interfaces.
''' </summary>
<ComImport(), ComSourceInterfaces("Excel.OLEObjectEvents" & vbNullChar), Guid("00020818-0000-0000-C000-000000000046"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)> _
Public Class OLEObjectClass
    Implements _OLEObject, OLEObject, OLEObjectEvents_Event

#Region "OLEObject Members"

    ''' <summary>
    ''' Each DispId must equal the dispatch ID the COM object reports for that member. The same ID
    ''' is repeated on the accessor itself. A mismatch would send the call to a different member or
    ''' make it fail. The Interface marshalling hands back the result as the typed Application
    ''' wrapper rather than a late-bound object.
    ''' </summary>
    <DispId(-2147417964)> _
    Public Overridable ReadOnly Property Application() As <MarshalAs(UnmanagedType.Interface)> Application Implements _OLEObject.Application
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417964)> _
        Get
        End Get
    End Property

    <DispId(-2147417963)> _
    Public Overridable ReadOnly Property Creator() As XlCreator Implements _OLEObject.Creator
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417963)> _
        Get
        End Get
    End Property

    ''' <summary>
    ''' Marshalled as IDispatch, the parent comes back as a plain Object. Callers must use late
    ''' binding or cast it themselves.
    ''' </summary>
    <DispId(-2147417962)> _
    Public Overridable ReadOnly Property Parent() As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _OLEObject.Parent
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417962)> _
        Get
        End Get
    End Property

    ''' <summary>
    ''' The result is marshalled through its COM interface into the Range wrapper type, so callers
    ''' get typed access. TopLeftCell below works the same way.
    ''' </summary>
    <DispId(-2147417497)> _
    Public Overridable ReadOnly Property BottomRightCell() As <MarshalAs(UnmanagedType.Interface)> Range Implements _OLEObject.BottomRightCell
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417497)> _
        Get
        End Get
    End Property

    ''' <summary>
    ''' MarshalAs Struct on an Object return means the COM side returns a VARIANT. The runtime
    ''' converts it to whatever managed type the VARIANT holds. The other action methods returning
    ''' Object follow the same rule.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
    <DispId(-2147417510)> _
    Public Overridable Function BringToFront() As <MarshalAs(UnmanagedType.Struct)> Object Implements _OLEObject.BringToFront
    End Function

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
    <DispId(-2147417561)> _
    Public Overridable Function Copy() As <MarshalAs(UnmanagedType.Struct)> Object Implements _OLEObject.Copy
    End Function

    ''' <summary>
    ''' Both parameters have compile-time defaults. When a caller omits them, the compiler inserts
    ''' xlPrinter and xlPicture at the call site, so the COM side always receives two explicit
    ''' values.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
    <DispId(-2147417899)> _
    Public Overridable Function CopyPicture(<[In]()> Optional ByVal Appearance As XlPictureAppearance = XlPictureAppearance.xlPrinter, <[In]()> Optional ByVal Format As XlCopyPictureFormat = XlCopyPictureFormat.xlPicture) As <MarshalAs(UnmanagedType.Struct)> Object Implements _OLEObject.CopyPicture
    End Function

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
    <DispId(-2147417547)> _
    Public Overridable Function Cut() As <MarshalAs(UnmanagedType.Struct)> Object Implements _OLEObject.Cut
    End Function

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
    <DispId(-2147417995)> _
    Public Overridable Function Delete() As <MarshalAs(UnmanagedType.Struct)> Object Implements _OLEObject.Delete
    End Function

    ''' <summary>
    ''' Duplicate returns an IDispatch rather than a typed wrapper, so the copy it hands back is
    ''' only reachable through late binding.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
    <DispId(-2147417073)> _
    Public Overridable Function Duplicate() As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _OLEObject.Duplicate
    End Function

    ''' <summary>
    ''' For a read-write dispatch property, the getter and setter share one DispId. The setter's RHS
    ''' argument is the new value passed to the COM object. Every read is a fresh call, so nothing
    ''' is cached between reads.
    ''' </summary>
    <DispId(-2147417512)> _
    Public Overridable Property Enabled() As Boolean Implements _OLEObject.Enabled
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417512)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417512)> _
        Set(<[In]()> ByVal RHS As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Height, Left, Top and Width are set independently. Moving and resizing together therefore
    ''' takes up to four separate calls, and the COM object may be observed between them with only
    ''' some values applied.
    ''' </summary>
    <DispId(-2147417989)> _
    Public Overridable Property Height() As Double Implements _OLEObject.Height
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417989)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417989)> _
        Set(<[In]()> ByVal RHS As Double)
        End Set
    End Property

    ''' <summary>
    ''' Index has no setter, so the only way to see it is to read it from the COM object.
    ''' </summary>
    <DispId(-2147417626)> _
    Public Overridable ReadOnly Property Index() As Integer Implements _OLEObject.Index
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417626)> _
        Get
        End Get
    End Property

    <DispId(-2147417985)> _
    Public Overridable Property Left() As Double Implements _OLEObject.Left
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417985)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417985)> _
        Set(<[In]()> ByVal RHS As Double)
        End Set
    End Property

    <DispId(-2147417843)> _
    Public Overridable Property Locked() As Boolean Implements _OLEObject.Locked
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417843)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417843)> _
        Set(<[In]()> ByVal RHS As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Strings cross the boundary as BSTR values in both directions. The getter receives a new
    ''' managed string on each call.
    ''' </summary>
    <DispId(-2147418002)> _
    Public Overridable Property Name() As <MarshalAs(UnmanagedType.BStr)> String Implements _OLEObject.Name
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147418002)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147418002)> _
        Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal RHS As String)
        End Set
    End Property

    ''' <summary>
    ''' FHidden on both accessors only hides the property in type-library browsing. It stays
    ''' callable through this wrapper.
    ''' </summary>
    <DispId(-2147417516)> _
    Public Overridable Property OnAction() As <MarshalAs(UnmanagedType.BStr)> String Implements _OLEObject.OnAction
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <TypeLibFunc(TypeLibFuncFlags.FHidden)> _
        <DispId(-2147417516)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417516)> _
        <TypeLibFunc(TypeLibFuncFlags.FHidden)> _
        Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal RHS As String)
        End Set
    End Property

    ''' <summary>
    ''' Placement is typed as Object and marshalled as a VARIANT both ways. The setter therefore
    ''' accepts any value here, and only the COM object decides whether that value is acceptable.
    ''' </summary>
    <DispId(-2147417495)> _
    Public Overridable Property Placement() As <MarshalAs(UnmanagedType.Struct)> Object Implements _OLEObject.Placement
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417495)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417495)> _
        Set(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal RHS As Object)
        End Set
    End Property

    <DispId(-2147417494)> _
    Public Overridable Property PrintObject() As Boolean Implements _OLEObject.PrintObject
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417494)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417494)> _
        Set(<[In]()> ByVal RHS As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Brackets are needed because Select is a reserved word in Visual Basic. Replace is marked
    ''' Optional by attribute rather than by a default value. It is sent as a VARIANT, so what an
    ''' omitted argument means is left to the COM object.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
    <DispId(-2147417877)> _
    Public Overridable Function [Select](<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal Replace As Object) As <MarshalAs(UnmanagedType.Struct)> Object Implements _OLEObject.Select
    End Function

    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
    <DispId(-2147417507)> _
    Public Overridable Function SendToBack() As <MarshalAs(UnmanagedType.Struct)> Object Implements _OLEObject.SendToBack
    End Function

    ''' <summary>
    ''' Top pairs with Left as the position coordinates, both read and written as Double through the
    ''' same DispId on get and set.
    ''' </summary>
    <DispId(-2147417986)> _
    Public Overridable Property Top() As Double Implements _OLEObject.Top
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417986)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417986)> _
        Set(<[In]()> ByVal RHS As Double)
        End Set
    End Property

    ''' <summary>
    ''' TopLeftCell, with BottomRightCell, gives the two corner cells as Range wrappers. Each is
    ''' fetched from the COM object on every read.
    ''' </summary>
    <DispId(-2147417492)> _
    Public Overridable ReadOnly Property TopLeftCell() As <MarshalAs(UnmanagedType.Interface)> Range Implements _OLEObject.TopLeftCell
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417492)> _
        Get
        End Get
    End Property

    <DispId(-2147417554)> _
    Public Overridable Property Visible() As Boolean Implements _OLEObject.Visible
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417554)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417554)> _
        Set(<[In]()> ByVal RHS As Boolean)
        End Set
    End Property

    <DispId(-2147417990)> _
    Public Overridable Property Width() As Double Implements _OLEObject.Width
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417990)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417990)> _
        Set(<[In]()> ByVal RHS As Double)
        End Set
    End Property

    ''' <summary>
    ''' ZOrder has no setter in this class, so its value can only be read here.
    ''' </summary>
    <DispId(-2147417490)> _
    Public Overridable ReadOnly Property ZOrder() As Integer Implements _OLEObject.ZOrder
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417490)> _
        Get
        End Get
    End Property

    ''' <summary>
    ''' ShapeRange, Border and Interior each return a typed interface wrapper. Calls made on the
    ''' returned object go to the COM object it wraps, not to this class.
    ''' </summary>
    <DispId(-2147416584)> _
    Public Overridable ReadOnly Property ShapeRange() As <MarshalAs(UnmanagedType.Interface)> ShapeRange Implements _OLEObject.ShapeRange
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147416584)> _
        Get
        End Get
    End Property

    <DispId(-2147417984)> _
    Public Overridable ReadOnly Property Border() As <MarshalAs(UnmanagedType.Interface)> Border Implements _OLEObject.Border
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417984)> _
        Get
        End Get
    End Property

    <DispId(-2147417983)> _
    Public Overridable ReadOnly Property Interior() As <MarshalAs(UnmanagedType.Interface)> Interior Implements _OLEObject.Interior
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417983)> _
        Get
        End Get
    End Property

    ''' <summary>
    ''' Shadow is a plain Boolean read-write property. The get and put calls share its DispId.
    ''' </summary>
    <DispId(-2147418009)> _
    Public Overridable Property Shadow() As Boolean Implements _OLEObject.Shadow
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147418009)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147418009)> _
        Set(<[In]()> ByVal RHS As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Activate returns a VARIANT like the other action methods, and its result is converted to a
    ''' managed Object by the runtime.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
    <DispId(-2147417808)> _
    Public Overridable Function Activate() As <MarshalAs(UnmanagedType.Struct)> Object Implements _OLEObject.Activate
    End Function

    ''' <summary>
    ''' AutoLoad and AutoUpdate are separate Boolean properties, each read and written as its own
    ''' call to the COM object.
    ''' </summary>
    <DispId(-2147416926)> _
    Public Overridable Property AutoLoad() As Boolean Implements _OLEObject.AutoLoad
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147416926)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147416926)> _
        Set(<[In]()> ByVal RHS As Boolean)
        End Set
    End Property

    <DispId(-2147417064)> _
    Public Overridable Property AutoUpdate() As Boolean Implements _OLEObject.AutoUpdate
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417064)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417064)> _
        Set(<[In]()> ByVal RHS As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' The brackets let the property use the reserved word Object as its name. The value comes back
    ''' as IDispatch, so callers reach it only through late binding.
    ''' </summary>
    <DispId(-2147417063)> _
    Public Overridable ReadOnly Property [Object]() As <MarshalAs(UnmanagedType.IDispatch)> Object Implements _OLEObject.Object
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417063)> _
        Get
        End Get
    End Property

    ''' <summary>
    ''' OLEType is returned as a VARIANT, so its managed type depends on what the COM object puts in
    ''' it.
    ''' </summary>
    <DispId(-2147417058)> _
    Public Overridable ReadOnly Property OLEType() As <MarshalAs(UnmanagedType.Struct)> Object Implements _OLEObject.OLEType
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417058)> _
        Get
        End Get
    End Property

    ''' <summary>
    ''' SourceName is sent and received as a BSTR. The wrapper does not check its contents before
    ''' passing it on.
    ''' </summary>
    <DispId(-2147417391)> _
    Public Overridable Property SourceName() As <MarshalAs(UnmanagedType.BStr)> String Implements _OLEObject.SourceName
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417391)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417391)> _
        Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal RHS As String)
        End Set
    End Property

    ''' <summary>
    ''' Update takes no arguments and returns a VARIANT. Any effect it has happens inside the COM
    ''' object.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
    <DispId(-2147417432)> _
    Public Overridable Function Update() As <MarshalAs(UnmanagedType.Struct)> Object Implements _OLEObject.Update
    End Function

    ''' <summary>
    ''' When OleVerb is omitted, the compiler supplies xlVerbPrimary at the call site, so the COM
    ''' object always receives an explicit verb value.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
    <DispId(-2147417506)> _
    Public Overridable Function Verb(<[In]()> Optional ByVal OleVerb As XlOLEVerb = XlOLEVerb.xlVerbPrimary) As <MarshalAs(UnmanagedType.Struct)> Object Implements _OLEObject.Verb
    End Function

    ''' <summary>
    ''' LinkedCell and ListFillRange pass their text unchanged as BSTR values. Interpreting those
    ''' strings is left entirely to the COM object.
    ''' </summary>
    <DispId(-2147417054)> _
    Public Overridable Property LinkedCell() As <MarshalAs(UnmanagedType.BStr)> String Implements _OLEObject.LinkedCell
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417054)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417054)> _
        Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal RHS As String)
        End Set
    End Property

    <DispId(-2147417265)> _
    Public Overridable Property ListFillRange() As <MarshalAs(UnmanagedType.BStr)> String Implements _OLEObject.ListFillRange
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417265)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147417265)> _
        Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal RHS As String)
        End Set
    End Property

    <DispId(-2147416589)> _
    Public Overridable ReadOnly Property ProgId() As <MarshalAs(UnmanagedType.BStr)> String Implements _OLEObject.ProgId
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147416589)> _
        Get
        End Get
    End Property

    ''' <summary>
    ''' AltHTML is a read-write string property, marshalled as BSTR in both directions like the
    ''' other string members.
    ''' </summary>
    <DispId(-2147416259)> _
    Public Overridable Property AltHTML() As <MarshalAs(UnmanagedType.BStr)> String Implements _OLEObject.AltHTML
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147416259)> _
        Get
        End Get
        <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
        <DispId(-2147416259)> _
        Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal RHS As String)
        End Set
    End Property

#End Region

#Region "OLEObjectEvents Members"

    ''' <summary>
    ''' Adding the first handler makes the runtime connect to the COM object's event source named in
    ''' ComSourceInterfaces. Incoming GotFocus calls are then relayed to the handlers, and removing
    ''' handlers undoes that connection.
    ''' </summary>
    Public Event GotFocus As OLEObjectEvents_GotFocusEventHandler Implements OLEObjectEvents_Event.GotFocus

    ''' <summary>
    ''' LostFocus is wired the same way as GotFocus. It is raised when the COM object invokes the
    ''' matching member of OLEObjectEvents.
    ''' </summary>
    Public Event LostFocus As OLEObjectEvents_LostFocusEventHandler Implements OLEObjectEvents_Event.LostFocus

#End Region
End Class
End Namespace

Namespace Excel
''' <summary>
''' Because this is an IDispatch-only interface, the COM object reaches its members through Invoke
''' by dispatch ID rather than by vtable slot. The two DispIds below must therefore match what the
''' object sends. FHidden keeps the interface out of type-library browsing.
''' </summary>
<ComImport(), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("00024410-0000-0000-C000-000000000046"), TypeLibType(TypeLibTypeFlags.FHidden Or TypeLibTypeFlags.FDispatchable)> _
Public Interface OLEObjectEvents

    ''' <summary>
    ''' The runtime matches an incoming Invoke with this DispId to GotFocus. The call carries no
    ''' arguments.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
    <DispId(1541)> _
    Sub GotFocus()

    ''' <summary>
    ''' An incoming Invoke with this DispId is routed to LostFocus, also without arguments.
    ''' </summary>
    <MethodImpl(MethodImplOptions.PreserveSig Or MethodImplOptions.InternalCall)> _
    <DispId(1542)> _
    Sub LostFocus()

End Interface
End Namespace

Namespace Excel
    ''' <summary>
    ''' ComVisible(False) keeps the delegate out of what COM callers see. It takes no parameters,
    ''' matching GotFocus in OLEObjectEvents.
    ''' </summary>
    <ComVisible(False)> _
    Public Delegate Sub OLEObjectEvents_GotFocusEventHandler()

End Namespace

Namespace Excel
    ''' <summary>
    ''' This delegate is likewise hidden from COM and parameterless, matching LostFocus in
    ''' OLEObjectEvents.
    ''' </summary>
    <ComVisible(False)> _
    Public Delegate Sub OLEObjectEvents_LostFocusEventHandler()

End Namespace
