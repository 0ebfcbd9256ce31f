Namespace ADOX

' A type that the interop declarations of this folder only name, as a return type, and that no file
' declares: a plain empty interface, as src/InDesign/PageItem.vb declares its type.
Public Interface Index
End Interface

End Namespace
