' A rectangle: a spline item that is also a graphic container, with no members of its own.
Option Explicit On

Namespace InDesign

Public Interface Rectangle
    Inherits SplineItem, GraphicContainers
End Interface

End Namespace
