Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace ADOX

''' <summary>
''' adInheritBoth is 3, which is adInheritObjects Or adInheritContainers (1 Or 2).
''' adInheritNoPropogate is the separate bit 4, so it can be Or'ed with the others.
''' </summary>
Public Enum InheritTypeEnum
    'Do not inherit
    adInheritNone = 0
    'Objects inherit
    adInheritObjects = 1
    'Containers inherit
    adInheritContainers = 2
    'Objects and containers inherit
    adInheritBoth = 3
    'The property can not be inherited by child objects. When the property is set on a container ,
    'it is inherited by the container directly. However, the property is not inherited by objects in that container.
    adInheritNoPropogate = 4
End Enum

''' <summary>
''' There is no member with value 0, so an unassigned KeyTypeEnum variable holds no valid key type.
''' Keys.Append falls back to adKeyPrimary when Type is omitted.
''' </summary>
Public Enum KeyTypeEnum
    adKeyPrimary = 1
    adKeyForeign = 2
    adKeyUnique = 3
End Enum

''' <summary>
''' adPermObjProviderSpecific is -1 and there is no 0. A default-initialised variable of this type
''' matches no member.
''' </summary>
Public Enum ObjectTypeEnum
    adPermObjProviderSpecific = -1
    adPermObjTable = 1
    adPermObjColumn = 2
    adPermObjDatabase = 3
    adPermObjProcedure = 4
    adPermObjView = 5
End Enum

''' <summary>
''' Every member except adRightNone is one distinct bit, so rights combine with Or and are tested
''' with And. adRightFull is a bit of its own, not the Or of the other members, so having it does
''' not set any of those bits.
''' </summary>
Public Enum RightsEnum
    adRightNone = 0
    ''' <summary>
    ''' The permission bits start at &amp;H100, so the low byte holds no RightsEnum member.
    ''' </summary>
    adRightDrop = &H100
    adRightExclusive = &H200
    adRightReadDesign = &H400
    adRightWriteDesign = &H800
    adRightWithGrant = &H1000
    adRightReference = &H2000
    adRightCreate = &H4000
    adRightInsert = &H8000
    adRightDelete = &H10000
    adRightReadPermissions = &H20000
    adRightWritePermissions = &H40000
    adRightWriteOwner = &H80000
    adRightMaximumAllowed = &H2000000
    adRightFull = &H10000000
    adRightExecute = &H20000000
    ''' <summary>
    ''' adRightUpdate and adRightRead sit in the top two bits of the 32-bit value. The hex literal
    ''' &amp;H80000000 is a negative Integer in Visual Basic, so adRightRead compares below
    ''' adRightNone. Test granted rights with And, never with less-than or greater-than.
    ''' </summary>
    adRightUpdate = CType(&H40000000, RightsEnum)
    ''' <summary>
    ''' Keep this as the sign bit. Widening the enum or converting through Long without masking
    ''' turns the value into a large negative number instead of bit 31.
    ''' </summary>
    adRightRead = CType(&H80000000, RightsEnum)
End Enum

''' <summary>
''' adRINone is 0, so a RuleEnum that was never assigned means no referential action.
''' </summary>
Public Enum RuleEnum
    adRINone = 0
    adRICascade = 1
    adRISetNull = 2
    adRISetDefault = 3
End Enum

''' <summary>
''' There is no member for 0. Assign a sort order explicitly rather than relying on the default
''' value.
''' </summary>
Public Enum SortOrderEnum
    adSortAscending = 1
    adSortDescending = 2
End Enum

''' <summary>
''' The members inherited from _Collection are redeclared here with Shadows, in this order. A
''' COM-imported interface takes its slot layout only from its own declarations, so dropping or
''' reordering them would move Item onto the wrong slot. The collection interfaces below follow the
''' same rule.
''' </summary>
<ComImport(), Guid("00000504-0000-0010-8000-00AA006D2EA4"), TypeLibType(CType(&H10C0, Short))> _
Public Interface Properties
    Inherits _Collection

    '// _Collection
    '// *********************************************************************
    '//  Function:   get_Count
    '// 
    '//  Returns a Long indicating the number of items in the Collection.
    <DispId(1610743808)> _
    Shadows ReadOnly Property Count() As Integer

    '// *********************************************************************
    '//  Function:   _NewEnum
    '// 
    '//  Returns the new enumerator for the Collection.
    <DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)> _
    Shadows Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> IEnumerator

    '// *********************************************************************
    '//  Function:   Refresh
    '// 
    '//  Synchronizes the objects within the collection with 
    '//  its data source provider.
    <DispId(1610743810)> _
    Shadows Sub Refresh()

    '// *********************************************************************
    '//  Function:   get_Item
    '// 
    '//  Returns an Object from the Collection based on the specified
    '//  ordinal number or text string.  The allowable data type for 
    '//  the Item parameter is Long (for numeric indexes), String (for names).
    <DispId(0)> _
    Default ReadOnly Property Item(ByVal Index As Object) As [Property]
End Interface

''' <summary>
''' Value has DispId 0 and is the default member. A late-bound Property object used without a member
''' name yields its Value.
''' </summary>
<ComImport(), Guid("00000503-0000-0010-8000-00AA006D2EA4"), TypeLibType(CType(&H10C0, Short)), DefaultMember("Value")> _
Public Interface [Property]

    '// _Property
    '// *********************************************************************
    '//  Function:   get_Value / put_Value
    '// 
    '//  Returns or sets the value of the specified Property.
    <DispId(0)> _
    Property Value() As Object

    '// *********************************************************************
    '//  Function:   get_Name
    '// 
    '//  Returns the name of the Property.
    <DispId(1)> _
    ReadOnly Property Name() As String

    '// *********************************************************************
    '//  Function:   get_Type
    '// 
    '//  Returns the data type of a Property object.
    <DispId(2)> _
    ReadOnly Property [Type]() As DataTypeEnum

    '// *********************************************************************
    '//  Function:   get_Attributes / put_Attributes
    '// 
    '//  Returns or sets a value indicating the attributes of the property.
    <DispId(3)> _
    Property Attributes() As Integer
End Interface

''' <summary>
''' Procedures adds Append and Delete after the four _Collection members. Those two must stay in
''' that order and after the shadowed members, or calls land on the wrong slots.
''' </summary>
<ComImport(), Guid("00000626-0000-0010-8000-00AA006D2EA4"), TypeLibType(CType(&H10C0, Short))> _
Public Interface Procedures
    Inherits _Collection

    '// _Collection
    '// *********************************************************************
    '//  Function:   get_Count
    '// 
    '//  Returns a Long indicating the number of items in the Collection.
    <DispId(1610743808)> _
    Shadows ReadOnly Property Count() As Integer

    '// *********************************************************************
    '//  Function:   _NewEnum
    '// 
    '//  Returns the new enumerator for the Collection.
    <DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)> _
    Shadows Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> IEnumerator

    '// *********************************************************************
    '//  Function:   Refresh
    '// 
    '//  Synchronizes the objects within the collection with 
    '//  its data source provider.
    <DispId(1610743810)> _
    Shadows Sub Refresh()

    '// *********************************************************************
    '//  Function:   get_Item
    '// 
    '//  Returns an Object from the Collection based on the specified
    '//  ordinal number or text string.  The allowable data type for 
    '//  the Item parameter is Long (for numeric indexes), String (for names).
    <DispId(0)> _
    Default ReadOnly Property Item(ByVal Index As Object) As Procedure

    '// *********************************************************************
    '//  Function:   Append
    '// 
    '//  Adds an item to the collection
    <DispId(1610809345)> _
    Sub Append(ByVal Name As String, <MarshalAs(UnmanagedType.IDispatch)> ByVal Command As Object)

    '// *********************************************************************
    '//  Function:   Delete
    '// 
    '//  Deletes an object from a collection
    <DispId(1610809346)> _
    Sub Delete(ByVal Item As Object)
End Interface

''' <summary>
''' Command and let_Command both use DispId 0, and Command is also the default member. let_Command
''' is the separate Let accessor for the same value, so keep the pair next to each other and in this
''' order.
''' </summary>
<ComImport(), Guid("00000625-0000-0010-8000-00AA006D2EA4"), TypeLibType(CType(&H10C0, Short)), DefaultMember("Command")> _
Public Interface Procedure

    '//Procedure
    '// *********************************************************************
    '//  Function:   get_Command
    '// 
    '//  Returns the Command object that is executed by the procedure.
    <DispId(0)> _
    Property Command() As Object

    '// *********************************************************************
    '//  Function:   let_Command
    '// 
    '//  Sets the Command object that is executed by the procedure.
    <DispId(0), SpecialName()> _
    Sub let_Command(ByVal pVar As Object)

    '// *********************************************************************
    '//  Function:   get_Name
    '// 
    '//  Returns a String from the Procedure object based on the
    '//  specified name.
    <DispId(1)> _
    ReadOnly Property Name() As String

    '// *********************************************************************
    '//  Function:   get_DateCreated
    '// 
    '//  Retrieves the DateCreated Property
    <DispId(2)> _
    ReadOnly Property DateCreated() As Object

    '// *********************************************************************
    '//  Function:   get_DateModified
    '// 
    '//  Retrieves the DateModified Property.
    <DispId(3)> _
    ReadOnly Property DateModified() As Object
End Interface

''' <summary>
''' Keys.Append has four optional trailing parameters, and Type defaults to adKeyPrimary. Pass
''' adKeyForeign explicitly when RelatedTable and RelatedColumn are supplied.
''' </summary>
<ComImport(), Guid("00000623-0000-0010-8000-00AA006D2EA4"), TypeLibType(CType(&H10C0, Short))> _
Public Interface Keys
    Inherits _Collection

    '// _Collection
    '// *********************************************************************
    '//  Function:   get_Count
    '// 
    '//  Returns a Long indicating the number of items in the Collection.
    <DispId(1610743808)> _
    Shadows ReadOnly Property Count() As Integer

    '// *********************************************************************
    '//  Function:   _NewEnum
    '// 
    '//  Returns the new enumerator for the Collection.
    <DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)> _
    Shadows Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> IEnumerator

    '// *********************************************************************
    '//  Function:   Refresh
    '// 
    '//  Synchronizes the objects within the collection with 
    '//  its data source provider.
    <DispId(1610743810)> _
    Shadows Sub Refresh()

    '// *********************************************************************
    '//  Function:   get_Item
    '// 
    '//  Returns an Object from the Collection based on the specified
    '//  ordinal number or text string.  The allowable data type for 
    '//  the Item parameter is Long (for numeric indexes), String (for names).
    <DispId(0)> _
    Default ReadOnly Property Item(ByVal Index As Object) As Key

    '// *********************************************************************
    '//  Function:   Append
    '// 
    '//  Adds an item to the collection
    <DispId(1610809345)> _
    Sub Append(ByVal Item As Object, Optional ByVal [Type] As KeyTypeEnum = KeyTypeEnum.adKeyPrimary, Optional ByVal Column As Object = Nothing, Optional ByVal RelatedTable As String = "", Optional ByVal RelatedColumn As String = "")

    '// *********************************************************************
    '//  Function:   Delete
    '// 
    '//  Deletes an object from a collection
    <DispId(1610809346)> _
    Sub Delete(ByVal Item As Object)
End Interface

''' <summary>
''' Indexes.Append takes the item plus an optional Columns value that defaults to Nothing. Item
''' lookup accepts either a numeric position or a name.
''' </summary>
<ComImport(), Guid("00000620-0000-0010-8000-00AA006D2EA4"), TypeLibType(CType(&H10C0, Short))> _
Public Interface Indexes
    Inherits _Collection

    '// _Collection
    '// *********************************************************************
    '//  Function:   get_Count
    '// 
    '//  Returns a Long indicating the number of items in the Collection.
    <DispId(1610743808)> _
    Shadows ReadOnly Property Count() As Integer

    '// *********************************************************************
    '//  Function:   _NewEnum
    '// 
    '//  Returns the new enumerator for the Collection.
    <DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)> _
    Shadows Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> IEnumerator

    '// *********************************************************************
    '//  Function:   Refresh
    '// 
    '//  Synchronizes the objects within the collection with 
    '//  its data source provider.
    <DispId(1610743810)> _
    Shadows Sub Refresh()

    '// *********************************************************************
    '//  Function:   get_Item
    '// 
    '//  Returns an Object from the Collection based on the specified
    '//  ordinal number or text string.  The allowable data type for 
    '//  the Item parameter is a Long (for numeric indexes) or String (for names).
    <DispId(0)> _
    Default ReadOnly Property Item(ByVal Index As Object) As Index

    '// *********************************************************************
    '//  Function:   Append
    '// 
    '//  Adds an item to the collection
    <DispId(1610809345)> _
    Sub Append(ByVal Item As Object, Optional ByVal Columns As Object = Nothing)

    '// *********************************************************************
    '//  Function:   Delete
    '// 
    '//  Deletes an object from a collection
    <DispId(1610809346)> _
    Sub Delete(ByVal Item As Object)
End Interface

''' <summary>
''' Tables.Append takes only the item. Columns, indexes and keys are set on the table object itself
''' before it is appended.
''' </summary>
<ComImport(), Guid("00000611-0000-0010-8000-00AA006D2EA4"), TypeLibType(CType(&H10C0, Short))> _
Public Interface Tables
    Inherits _Collection

    '// _Collection
    '// *********************************************************************
    '//  Function:   get_Count
    '// 
    '//  Returns a Long indicating the number of items in the Collection.
    <DispId(1610743808)> _
    Shadows ReadOnly Property Count() As Integer

    '// *********************************************************************
    '//  Function:   _NewEnum
    '// 
    '//  Returns the new enumerator for the Collection.
    <DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)> _
    Shadows Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> IEnumerator

    '// *********************************************************************
    '//  Function:   Refresh
    '// 
    '//  Synchronizes the objects within the collection with 
    '//  its data source provider.
    <DispId(1610743810)> _
    Shadows Sub Refresh()

    '// *********************************************************************
    '//  Function:   get_Item
    '// 
    '//  Returns an Object from the Collection based on the specified
    '//  ordinal number or text string.  The allowable data type for 
    '//  the Item parameter is a Long (for numeric indexes) or String (for names).
    <DispId(0)> _
    Default ReadOnly Property Item(ByVal Index As Object) As Table

    '// *********************************************************************
    '//  Function:   Append
    '// 
    '//  Adds an item to the collection
    <DispId(1610809345)> _
    Sub Append(ByVal Item As Object)

    '// *********************************************************************
    '//  Function:   Delete
    '// 
    '//  Deletes an object from a collection
    <DispId(1610809346)> _
    Sub Delete(ByVal Item As Object)
End Interface

''' <summary>
''' New creates the COM object registered under this GUID. The empty bodies below never run, because
''' each call goes to that object. ClassInterface None means only the members of _Table and Table
''' are exposed.
''' </summary>
<ComImport(), Guid("00000609-0000-0010-8000-00AA006D2EA4"), TypeLibType(TypeLibTypeFlags.FCanCreate), DefaultMember("Columns"), ClassInterface(ClassInterfaceType.None)> _
Public Class TableClass
    Implements _Table, Table

    '// Table
    '// *********************************************************************
    '//  Function:   get_Columns
    '// 
    '//  Returns a Collection of Columns that belong to the Table object.
    <DispId(0)> _
    Public Overridable ReadOnly Property Columns() As Columns Implements _Table.Columns
        Get
        End Get
    End Property

    '// *********************************************************************
    '//  Function:   get_Name / put_Name
    '// 
    '//  Returns or sets a String value corresponding to the Table object 
    '//  name in the Collection.
    <DispId(1)> _
    Public Overridable Property Name() As String Implements _Table.Name
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    ''' <summary>
    ''' Type returns a String here, unlike Key.Type, which returns KeyTypeEnum. Compare it as text.
    ''' </summary>
    <DispId(2)> _
    Public Overridable ReadOnly Property [Type]() As String Implements _Table.Type
        Get
        End Get
    End Property

    <DispId(3)> _
    Public Overridable ReadOnly Property Indexes() As Indexes Implements _Table.Indexes
        Get
        End Get
    End Property

    <DispId(4)> _
    Public Overridable ReadOnly Property Keys() As Keys Implements _Table.Keys
        Get
        End Get
    End Property

    <DispId(5)> _
    Public Overridable ReadOnly Property Properties() As Properties Implements _Table.Properties
        Get
        End Get
    End Property

    ''' <summary>
    ''' DateCreated is typed as Object, not Date. Check it and convert it before using it as a date.
    ''' </summary>
    <DispId(6)> _
    Public Overridable ReadOnly Property DateCreated() As Object Implements _Table.DateCreated
        Get
        End Get
    End Property

    ''' <summary>
    ''' DateModified is typed as Object for the same reason. Convert it explicitly before comparing
    ''' dates.
    ''' </summary>
    <DispId(7)> _
    Public Overridable ReadOnly Property DateModified() As Object Implements _Table.DateModified
        Get
        End Get
    End Property

    ''' <summary>
    ''' This is write-only. No getter for the parent catalog is declared, so it cannot be read back
    ''' through this class.
    ''' </summary>
    <DispId(8), SpecialName()> _
    Public Overridable Sub let_ParentCatalog(ByVal ppvObject As [Catalog]) Implements _Table.let_ParentCatalog
    End Sub
End Class

''' <summary>
''' Name has DispId 0 and is the default member, so a late-bound Key object used without a member
''' name yields its name.
''' </summary>
<ComImport(), Guid("00000621-0000-0010-8000-00AA006D2EA4"), DefaultMember("Name"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)> _
Public Class KeyClass
    Implements _Key, Key

    '// _Key
    '// *********************************************************************
    '//  Function:   get_Name / put_Name
    '//
    '//  Returns or sets a String corresponding to the Key object name in the collection.
    <DispId(0)> _
    Public Overridable Property Name() As String Implements _Key.Name
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    '// *********************************************************************
    '//  Function:   get_DeleteRule / put_DeleteRule
    '// 
    '//  Returns or sets RuleEnum value indicating the delete rule for the key.
    <DispId(1)> _
    Public Overridable Property DeleteRule() As RuleEnum Implements _Key.DeleteRule
        Get
        End Get
        Set(ByVal Value As RuleEnum)
        End Set
    End Property

    '// *********************************************************************
    '//  Function:   get_Type / put_Type
    '// 
    '//  Returns or sets KeyTypeEnum value indicating the type of the key.
    <DispId(2)> _
    Public Overridable Property [Type]() As KeyTypeEnum Implements _Key.Type
        Get
        End Get
        Set(ByVal Value As KeyTypeEnum)
        End Set
    End Property

    '// *********************************************************************
    '//  Function:   get_RelatedTable / put_RelatedTable
    '// 
    '//  Returns or sets the table to which the key refers.
    <DispId(3)> _
    Public Overridable Property RelatedTable() As String Implements _Key.RelatedTable
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    '// *********************************************************************
    '//  Function:   get_UpdateRule / put_UpdateRule
    '// 
    '//  Returns or sets RuleEnum value indicating the update rule for the key.
    <DispId(4)> _
    Public Overridable Property UpdateRule() As RuleEnum Implements _Key.UpdateRule
        Get
        End Get
        Set(ByVal Value As RuleEnum)
        End Set
    End Property

    '// *********************************************************************
    '//  Function:   get_Columns
    '// 
    '//  Returns the Collection of key columns in a Key object.
    <DispId(5)> _
    Public Overridable ReadOnly Property Columns() As Columns Implements _Key.Columns
        Get
        End Get
    End Property
End Class

End Namespace
