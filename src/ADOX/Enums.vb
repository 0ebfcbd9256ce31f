Namespace ADOX

''' <summary>
''' The members that CrossReference.Module01 names, with the values that Microsoft's ADOX
''' documentation gives them.
''' </summary>
Public Enum DataTypeEnum
    adInteger = 3
    adBoolean = 11
    adVarWChar = 202
End Enum

' Enums that the files of this folder only name as types: the first member that Microsoft's ADOX
' documentation lists, with its value.
Public Enum ActionEnum
    adAccessDeny = 3
End Enum

Public Enum ColumnAttributesEnum
    adColFixed = 1
End Enum

End Namespace
