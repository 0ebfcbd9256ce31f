' Declares managed bindings for COM automation objects that describe a database catalog: a
' creatable user class, plus interfaces for views, the view collection, generic and dynamic
' collections, columns and groups. None of these declarations holds managed logic. The runtime
' forwards each call to the underlying COM object, either through the interface slot or, for
' late-bound callers, through IDispatch using the DispId. Derived interfaces redeclare inherited
' members with Shadows and the same DispIds, so declaration order and DispIds must stay aligned
' with the COM type library. Arguments and results cross the boundary as VARIANTs, BSTRs or
' interface pointers, as each MarshalAs states.
Namespace ADOX

''' <summary>
''' The Guid attribute serves as the class identifier, so New UserClass asks COM to create the
''' object. FCanCreate marks the type as creatable. ClassInterface None means no extra class
''' interface is generated, so callers reach members only through the implemented interfaces.
''' DefaultMember makes late-bound default access resolve to Name.
''' </summary>
<System.Runtime.InteropServices.ComImport(), _
 System.Reflection.DefaultMember("Name"), _
 System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate), _
 System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), _
 System.Runtime.InteropServices.Guid("00000618-0000-0010-8000-00AA006D2EA4")> _
Public Class UserClass
    Implements ADOX._User, ADOX.User

    ''' <summary>
    ''' The body is empty because InternalCall lets the runtime route the call to the COM object.
    ''' One method fills the GetPermissions slot of both implemented interfaces. Name and
    ''' ObjectTypeId are marshaled as VARIANTs, so any value the COM server accepts may be passed.
    ''' ObjectTypeId may be omitted.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), _
     System.Runtime.InteropServices.DispId(2)> _
    Public Overridable Function GetPermissions( _
    <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Name As Object, _
    <System.Runtime.InteropServices.In()> ByVal ObjectType As ADOX.ObjectTypeEnum, _
    <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal ObjectTypeId As Object) As ADOX.RightsEnum Implements ADOX._User.GetPermissions, ADOX._User25.GetPermissions
    End Function

    ''' <summary>
    ''' Like GetPermissions, this method serves both interfaces' SetPermissions slots. If the caller
    ''' omits Inherit, it defaults to adInheritNone. Only ObjectTypeId is left as an optional
    ''' VARIANT with no declared default.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), _
     System.Runtime.InteropServices.DispId(3)> _
    Public Overridable Sub SetPermissions( _
    <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Name As Object, _
    <System.Runtime.InteropServices.In()> ByVal ObjectType As ADOX.ObjectTypeEnum, _
    <System.Runtime.InteropServices.In()> ByVal Action As ADOX.ActionEnum, _
    <System.Runtime.InteropServices.In()> ByVal Rights As ADOX.RightsEnum, _
    <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.DefaultParameterValue(ADOX.InheritTypeEnum.adInheritNone)> ByVal Inherit As ADOX.InheritTypeEnum, _
    <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal ObjectTypeId As Object) Implements ADOX._User.SetPermissions, ADOX._User25.SetPermissions
    End Sub

    ''' <summary>
    ''' Both strings are marshaled as BSTRs. Checking the old password and storing the new one
    ''' happen in the COM object, not here.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), _
     System.Runtime.InteropServices.DispId(4)> _
    Public Overridable Sub ChangePassword( _
    <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal OldPassword As String, _
    <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal NewPassword As String) Implements ADOX._User.ChangePassword, ADOX._User25.ChangePassword
    End Sub

    ''' <summary>
    ''' The attribute on the Get accessor repeats DispId 6 so that the property and its getter map
    ''' to the same dispatch member. Unlike the methods above, this implements only the _User
    ''' interface's Properties.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(6)> _
    Public Overridable ReadOnly Property Properties() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ADOX.Properties Implements ADOX._User.Properties
        <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), _
         System.Runtime.InteropServices.DispId(6)> _
        Get
        End Get
    End Property

    ''' <summary>
    ''' This exposes the property-put for the parent catalog as an ordinary method. SpecialName
    ''' marks it as an accessor-style member. The catalog is passed as an interface pointer, so the
    ''' COM object receives a reference to the caller's catalog.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), _
     System.Runtime.CompilerServices.SpecialName(), _
     System.Runtime.InteropServices.DispId(7)> _
    Public Overridable Sub let_ParentCatalog( _
    <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByVal ppvObject As ADOX.Catalog) Implements ADOX._User.let_ParentCatalog
    End Sub
End Class

''' <summary>
''' The view is a dual interface, so the same members work through vtable calls and through
''' IDispatch. FNonExtensible means late-bound callers cannot add members at run time. DefaultMember
''' points default access at Command.
''' </summary>
<System.Runtime.InteropServices.ComImportAttribute(),  _
 System.Reflection.DefaultMemberAttribute("Command"),  _
 System.Runtime.InteropServices.GuidAttribute("00000613-0000-0010-8000-00AA006D2EA4"),  _
 System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDual Or System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible Or System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)>  _
Public Interface [View]

    ''' <summary>
    ''' DispId 0 makes Command the default dispatch value. The value is marshaled as a VARIANT, so
    ''' the getter returns whatever object or value the COM side holds.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(0)> _
    Property [Command]() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    ''' <summary>
    ''' This shares DispId 0 with Command. The property setter assigns by reference, while this let
    ''' form assigns by value, and both reach the same dispatch member.
    ''' </summary>
    <System.Runtime.CompilerServices.SpecialName(), _
     System.Runtime.InteropServices.DispId(0)> _
    Sub let_Command( _
    <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal pVal As Object)

    ''' <summary>
    ''' Name is read-only here and marshaled as a BSTR.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1)> _
    ReadOnly Property [Name]() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    ''' <summary>
    ''' DateCreated is returned as a VARIANT rather than a typed date, so callers must convert or
    ''' check the value themselves.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(2)> _
    ReadOnly Property [DateCreated]() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    <System.Runtime.InteropServices.DispId(3)> _
    ReadOnly Property [DateModified]() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
End Interface


'''<summary>
''' The Views Collection contains all the View objects in a Catalog.
'''</summary>
<System.Runtime.InteropServices.ComImportAttribute(),  _
 System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDual Or System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible Or System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable),  _
 System.Runtime.InteropServices.GuidAttribute("00000614-0000-0010-8000-00AA006D2EA4")>  _
Public Interface [Views]
    Inherits ADOX._Collection

    '''<summary>
    ''' Return a value that contains the number of objects in the collection.
    '''</summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743808)>  _
    Shadows ReadOnly Property [Count]() As Integer

    ''' <summary>
    ''' Shadows replaces the inherited GetEnumerator, and the method is redeclared at this position
    ''' so the interface layout matches COM. DispId -4 is the standard new-enumerator member, and
    ''' FRestricted hides it from scripting callers. The custom marshaler wraps the returned COM
    ''' enumerator as an IEnumerator, which lets For Each run over the collection.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(-4),  _
     System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)>  _
    Shadows Function [GetEnumerator]() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> System.Collections.IEnumerator

    ''' <summary>
    ''' Refresh keeps the same DispId as the base collection's Refresh. It is redeclared with
    ''' Shadows only so that it keeps its slot in this interface.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743810)>  _
    Shadows Sub [Refresh]()

    '''<summary>
    ''' Gets the View object for the specified index.
    '''</summary>
    <System.Runtime.InteropServices.DispIdAttribute(0)>  _
    Default ReadOnly Property [Item]( _
    <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Index As Object) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ADOX.View

    '''<summary>
    ''' Adds a view to a defined database.
    '''</summary>
    '''<param name="Name">a required <code>String</code> that contains the name
    ''' of the view.</param>
    '''<param name="Command">a <code>Variant</code> that contains the
    ''' view definition.</param>
    <System.Runtime.InteropServices.DispIdAttribute(1610809345)>  _
    Overloads Sub [Append]( _
    <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal [Name] As String, _
    <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)> ByVal [Command] As Object)

    ''' <summary>
    ''' Item is marshaled as a VARIANT, so any value may be passed. What counts as a match is
    ''' decided by the COM server. This Delete has a DispId one higher than Append.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610809346)>  _
    Overloads Sub [Delete]( _
    <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Item As Object)
End Interface


''' <summary>
''' This base collection interface inherits IEnumerable, so every collection derived from it can be
''' enumerated by managed callers.
''' </summary>
<System.Runtime.InteropServices.ComImportAttribute(),  _
 System.Runtime.InteropServices.GuidAttribute("00000512-0000-0010-8000-00AA006D2EA4"),  _
 System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDual Or System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible Or System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)>  _
Public Interface [_Collection]
    Inherits System.Collections.IEnumerable

    '''<summary>
    ''' Return a value that contains the number of objects in the collection.
    '''</summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743808)>  _
    ReadOnly Property [Count]() As Integer

    ''' <summary>
    ''' Shadows is needed because IEnumerable already declares GetEnumerator. The redeclaration
    ''' attaches DispId -4 and the custom marshaler, which turns the COM enumerator into an
    ''' IEnumerator.
    ''' </summary>
    <System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted),  _
     System.Runtime.InteropServices.DispIdAttribute(-4)>  _
    Shadows Function [GetEnumerator]() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> System.Collections.IEnumerator

    ''' <summary>
    ''' Refresh asks the COM object to reload the collection. Any cached Count or items read before
    ''' the call may differ afterwards.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743810)>  _
    Overloads Sub [Refresh]()
End Interface

''' <summary>
''' The dynamic collection extends the base collection with Append and Delete. It repeats the base
''' members first so that its slot layout starts the same way.
''' </summary>
<System.Runtime.InteropServices.ComImportAttribute(),  _
 System.Runtime.InteropServices.GuidAttribute("00000513-0000-0010-8000-00AA006D2EA4"),  _
 System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDual Or System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible Or System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)>  _
Public Interface [_DynaCollection]
    Inherits ADOX._Collection

    ''' <summary>
    ''' Count is redeclared with the same DispId as in _Collection. Inherited .NET interface members
    ''' do not occupy slots in a derived COM interface, so the redeclaration is what gives this one
    ''' a slot.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743808)>  _
    Shadows ReadOnly Property [Count]() As Integer

    ''' <summary>
    ''' This follows the same enumeration pattern as _Collection: DispId -4, restricted, and a
    ''' custom marshaler that yields an IEnumerator.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(-4),  _
     System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)>  _
    Shadows Function [GetEnumerator]() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> System.Collections.IEnumerator

    ''' <summary>
    ''' Refresh keeps the base collection's DispId, so late-bound calls on either interface reach
    ''' the same member.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743810)>  _
    Shadows Sub [Refresh]()

    '''<summary>
    ''' Include the specified object in the Collection.
    '''</summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610809344)>  _
    Overloads Sub [Append]( _
    <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)> ByVal [Object] As Object)

    ''' <summary>
    ''' Delete takes its argument as a VARIANT. Its DispId comes right after Append's, so both
    ''' numbers must stay matched to the type library.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610809345)>  _
    Overloads Sub [Delete]( _
    <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Item As Object)
End Interface

''' <summary>
''' DefaultMember makes Name the default for late-bound access, matching DispId 0 on Name below.
''' </summary>
<System.Runtime.InteropServices.ComImportAttribute(),  _
 System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDual Or System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible Or System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable),  _
 System.Reflection.DefaultMemberAttribute("Name"),  _
 System.Runtime.InteropServices.GuidAttribute("0000061C-0000-0010-8000-00AA006D2EA4")>  _
Public Interface [_Column]

    ''' <summary>
    ''' DispId 0 makes Name both the dispatch default and the DefaultMember value. The string is
    ''' marshaled as a BSTR.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(0)>  _
    Property [Name]() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    <System.Runtime.InteropServices.DispIdAttribute(1)>  _
    Property [Attributes]() As ADOX.ColumnAttributesEnum

    <System.Runtime.InteropServices.DispIdAttribute(3)>  _
    Property [DefinedSize]() As Integer

    ''' <summary>
    ''' NumericScale is a Byte, so values outside 0 to 255 cannot be passed through this
    ''' declaration.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(4)>  _
    Property [NumericScale]() As Byte

    <System.Runtime.InteropServices.DispIdAttribute(5)>  _
    Property [Precision]() As Integer

    <System.Runtime.InteropServices.DispIdAttribute(6)>  _
    Property [RelatedColumn]() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    <System.Runtime.InteropServices.DispIdAttribute(7)>  _
    Property [SortOrder]() As ADOX.SortOrderEnum

    <System.Runtime.InteropServices.DispIdAttribute(8)>  _
    Property [Type]() As ADOX.DataTypeEnum

    ''' <summary>
    ''' Properties is read-only. Its interface pointer is returned from the COM object as is.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(9)>  _
    ReadOnly Property [Properties]() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ADOX.Properties

    ''' <summary>
    ''' This exposes the property-put for the column's parent catalog as a method, passing the
    ''' catalog as an interface pointer. The DispId must match the type library entry.
    ''' </summary>
    <System.Runtime.CompilerServices.SpecialName(), _
     System.Runtime.InteropServices.DispIdAttribute(10)>  _
    Sub let_ParentCatalog( _
    <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByVal ppvObject As ADOX.Catalog)
End Interface

#Region "_Group Interface"
''' <summary>
''' FHidden keeps this interface out of object browsers. It holds only the permission methods, which
''' _Group then redeclares.
''' </summary>
<System.Runtime.InteropServices.ComImport(), _
 System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDual Or System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible Or System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable Or System.Runtime.InteropServices.TypeLibTypeFlags.FHidden), _
 System.Runtime.InteropServices.Guid("00000616-0000-0010-8000-00AA006D2EA4"), _
 System.Reflection.DefaultMember("Name")> _
Public Interface _Group25

  ''' <summary>
  ''' GetPermissions reads the rights through a VARIANT name and an optional VARIANT object type id.
  ''' The rights come back as a RightsEnum value.
  ''' </summary>
  <System.Runtime.InteropServices.DispId(2)> _
  Function GetPermissions( _
  <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Name As Object, _
  <System.Runtime.InteropServices.In()> ByVal ObjectType As ADOX.ObjectTypeEnum, _
  <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal ObjectTypeId As Object) As ADOX.RightsEnum

  ''' <summary>
  ''' Inherit defaults to adInheritNone when omitted, and ObjectTypeId may be left out. The
  ''' parameter order has to match the COM signature exactly.
  ''' </summary>
  <System.Runtime.InteropServices.DispId(3)> _
  Sub SetPermissions( _
  <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Name As Object, _
  <System.Runtime.InteropServices.In()> ByVal ObjectType As ADOX.ObjectTypeEnum, _
  <System.Runtime.InteropServices.In()> ByVal Action As ADOX.ActionEnum, _
  <System.Runtime.InteropServices.In()> ByVal Rights As ADOX.RightsEnum, _
  <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.DefaultParameterValue(ADOX.InheritTypeEnum.adInheritNone)> ByVal Inherit As ADOX.InheritTypeEnum, _
  <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal ObjectTypeId As Object)

End Interface

''' <summary>
''' This interface inherits _Group25 but redeclares its methods first with the same DispIds, so its
''' own slots begin with GetPermissions and SetPermissions.
''' </summary>
<System.Runtime.InteropServices.ComImport(), _
 System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDual Or System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible Or System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable), _
 System.Runtime.InteropServices.Guid("00000628-0000-0010-8000-00AA006D2EA4"), _
 System.Reflection.DefaultMember("Name")> _
Public Interface _Group
  Inherits ADOX._Group25

  ''' <summary>
  ''' Shadows hides the _Group25 declaration. DispId 2 keeps late-bound calls through either
  ''' interface on the same member.
  ''' </summary>
  <System.Runtime.InteropServices.DispId(2)> _
  Shadows Function GetPermissions( _
  <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Name As Object, _
  <System.Runtime.InteropServices.In()> ByVal ObjectType As ADOX.ObjectTypeEnum, _
  <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal ObjectTypeId As Object) As ADOX.RightsEnum

  ''' <summary>
  ''' This repeats the _Group25 SetPermissions signature exactly, including the adInheritNone
  ''' default. A different parameter list would break calls through this slot.
  ''' </summary>
  <System.Runtime.InteropServices.DispId(3)> _
  Shadows Sub SetPermissions( _
  <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Name As Object, _
  <System.Runtime.InteropServices.In()> ByVal ObjectType As ADOX.ObjectTypeEnum, _
  <System.Runtime.InteropServices.In()> ByVal Action As ADOX.ActionEnum, _
  <System.Runtime.InteropServices.In()> ByVal Rights As ADOX.RightsEnum, _
  <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.DefaultParameterValue(ADOX.InheritTypeEnum.adInheritNone)> ByVal Inherit As ADOX.InheritTypeEnum, _
  <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal ObjectTypeId As Object)

  ''' <summary>
  ''' Properties uses DispId 5 here, while UserClass uses 6 for its own Properties. Each interface's
  ''' numbers come from its own type library entry.
  ''' </summary>
  <System.Runtime.InteropServices.DispId(5)> _
  ReadOnly Property Properties() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ADOX.Properties

  ''' <summary>
  ''' This exposes the property-put for the group's parent catalog as a method, passing the catalog
  ''' as an interface pointer. The assignment takes place in the COM object.
  ''' </summary>
  <System.Runtime.CompilerServices.SpecialName(), _
   System.Runtime.InteropServices.DispId(6)> _
  Sub let_ParentCatalog( _
  <System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByVal ppvObject As ADOX.Catalog)

End Interface
#End Region

End Namespace
