Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace ADOX

''' <summary>
''' The members that TableClass implements, with the DispIds it gives them.
''' </summary>
Public Interface _Table
    <DispId(0)> ReadOnly Property Columns() As Columns
    <DispId(1)> Property Name() As String
    <DispId(2)> ReadOnly Property [Type]() As String
    <DispId(3)> ReadOnly Property Indexes() As Indexes
    <DispId(4)> ReadOnly Property Keys() As Keys
    <DispId(5)> ReadOnly Property Properties() As Properties
    <DispId(6)> ReadOnly Property DateCreated() As Object
    <DispId(7)> ReadOnly Property DateModified() As Object
    <DispId(8), SpecialName()> Sub let_ParentCatalog(ByVal ppvObject As Catalog)
End Interface

''' <summary>
''' The members that KeyClass implements, with the DispIds it gives them.
''' </summary>
Public Interface _Key
    <DispId(0)> Property Name() As String
    <DispId(1)> Property DeleteRule() As RuleEnum
    <DispId(2)> Property [Type]() As KeyTypeEnum
    <DispId(3)> Property RelatedTable() As String
    <DispId(4)> Property UpdateRule() As RuleEnum
    <DispId(5)> ReadOnly Property Columns() As Columns
End Interface

Public Interface Key
    Inherits _Key
End Interface

''' <summary>
''' The members that UserClass implements for _User25, with the DispIds and interop attributes it
''' gives them. _User inherits it and declares them again, as _Group does with _Group25.
''' </summary>
Public Interface _User25
    <DispId(2)> Function GetPermissions(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Name As Object, <[In]()> ByVal ObjectType As ObjectTypeEnum, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ObjectTypeId As Object) As RightsEnum
    <DispId(3)> Sub SetPermissions(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Name As Object, <[In]()> ByVal ObjectType As ObjectTypeEnum, <[In]()> ByVal Action As ActionEnum, <[In]()> ByVal Rights As RightsEnum, <[In](), [Optional](), DefaultParameterValue(InheritTypeEnum.adInheritNone)> ByVal Inherit As InheritTypeEnum, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ObjectTypeId As Object)
    <DispId(4)> Sub ChangePassword(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal OldPassword As String, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal NewPassword As String)
End Interface

''' <summary>
''' The members that UserClass implements for _User, with the DispIds and interop attributes it
''' gives them.
''' </summary>
Public Interface _User
    Inherits _User25
    <DispId(2)> Shadows Function GetPermissions(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Name As Object, <[In]()> ByVal ObjectType As ObjectTypeEnum, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ObjectTypeId As Object) As RightsEnum
    <DispId(3)> Shadows Sub SetPermissions(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Name As Object, <[In]()> ByVal ObjectType As ObjectTypeEnum, <[In]()> ByVal Action As ActionEnum, <[In]()> ByVal Rights As RightsEnum, <[In](), [Optional](), DefaultParameterValue(InheritTypeEnum.adInheritNone)> ByVal Inherit As InheritTypeEnum, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal ObjectTypeId As Object)
    <DispId(4)> Shadows Sub ChangePassword(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal OldPassword As String, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal NewPassword As String)
    <DispId(6)> ReadOnly Property Properties() As <MarshalAs(UnmanagedType.Interface)> Properties
    <DispId(7), SpecialName()> Sub let_ParentCatalog(<[In](), MarshalAs(UnmanagedType.Interface)> ByVal ppvObject As Catalog)
End Interface

Public Interface User
    Inherits _User
End Interface

End Namespace
