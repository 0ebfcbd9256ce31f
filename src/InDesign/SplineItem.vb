' Extends PageItem with path operations: building or releasing a compound path and the pathfinder
' combinations. Each takes the other items as one Objects collection and returns the resulting
' PageItem, except ReleaseCompoundPath, which returns a collection.
Namespace InDesign

Public Interface SplineItem
    Inherits PageItem

#Region "____ Methods of SplineItem"
    Function MakeCompoundPath(ByVal [With] As Objects) As PageItem
    Function ReleaseCompoundPath() As Objects
    Function IntersectPath(ByVal [With] As Objects) As PageItem
    Function AddPath(ByVal [With] As Objects) As PageItem
    Function SubtractPath(ByVal [With] As Objects) As PageItem
    Function MinusBack(ByVal [With] As Objects) As PageItem
    Function ExcludeOverlapPath(ByVal [With] As Objects) As PageItem
#End Region

#Region "____ Properties of SplineItem"

#End Region
End Interface

End Namespace
