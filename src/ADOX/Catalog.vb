Imports System.Runtime.InteropServices

Namespace ADOX

''' <summary>
''' The catalog and a table's columns, with the members that CrossReference.Module01 calls. No file
''' of this folder declares these members, their DispIds or the GUIDs of Catalog and Table, so Catalog
''' and Table have only the CoClass attribute, which makes `New Catalog` and `New Table` create the
''' replacement's JetReplacement.Catalog and JetReplacement.Table.
''' </summary>
<CoClass(GetType(JetReplacement.Catalog))>
Public Interface Catalog
    ReadOnly Property Tables() As Tables
    Sub Create(ByVal ConnectString As String)
End Interface

<CoClass(GetType(JetReplacement.Table))>
Public Interface Table
    Inherits _Table
End Interface

Public Interface Columns
    Sub Append(ByVal Item As Object, ByVal [Type] As DataTypeEnum, Optional ByVal DefinedSize As Integer = 0)
End Interface

End Namespace
