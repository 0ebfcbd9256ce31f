Namespace Excel

' The events interfaces: the events that WorkbookClass, OLEObjectClass and ChartEvents_EventProvider
' implement, with the signatures they raise. WorksheetClass and QueryTableClass implement no event of
' theirs.
Public Interface WorkbookEvents_Event
    ''' <summary>
    ''' Each event here has an inline signature, so VB generates a nested delegate type for it. The
    ''' two interfaces below name explicit delegate types instead. A ByRef Cancel is one variable
    ''' shared by every handler of a single raise, so a later handler sees, and can undo, what an
    ''' earlier one set.
    ''' </summary>
    Event BeforeClose(ByRef Cancel As Boolean)
    Event BeforePrint(ByRef Cancel As Boolean)
    ''' <summary>
    ''' SaveAsUI is ByVal, so only Cancel carries a result back to the raiser.
    ''' </summary>
    Event BeforeSave(ByVal SaveAsUI As Boolean, ByRef Cancel As Boolean)
    Event NewSheet(ByVal Sh As Object)
    Event Open()
    Event Activate()
    Event Deactivate()
    ''' <summary>
    ''' Takes the Range that was clicked, unlike the chart's BeforeRightClick, whose delegate passes
    ''' only Cancel.
    ''' </summary>
    Event BeforeRightClick(ByVal Target As Excel.Range, ByRef Cancel As Boolean)
    Event SheetActivate(ByVal Sh As Object)
    Event SheetDeactivate(ByVal Sh As Object)
    ''' <summary>
    ''' Target's type comes from the Office namespace, so code that implements or handles this event
    ''' needs that interop library as well.
    ''' </summary>
    Event SheetFollowHyperlink(ByVal Sh As Object, ByVal Target As Office.Hyperlink)
    Event SheetSelectionChange(ByVal Sh As Object, ByVal Target As Excel.Range)
    Event SheetBeforeDoubleClick(ByVal Sh As Object, ByVal Target As Excel.Range, ByRef Cancel As Boolean)
    Event SheetBeforeRightClick(ByVal Sh As Object, ByVal Target As Excel.Range, ByRef Cancel As Boolean)
    Event SheetCalculate(ByVal Sh As Object)
    Event SheetChange(ByVal Sh As Object, ByVal Target As Excel.Range)
    Event WindowResize(ByVal Wn As Excel.Window)
    Event WindowActivate(ByVal Wn As Excel.Window)
    Event WindowDeactivate(ByVal Wn As Excel.Window)
End Interface

Public Interface OLEObjectEvents_Event
    Event GotFocus As OLEObjectEvents_GotFocusEventHandler
    Event LostFocus As OLEObjectEvents_LostFocusEventHandler
End Interface

Public Interface ChartEvents_Event
    Event Activate As ChartEvents_ActivateEventHandler
    Event Deactivate As ChartEvents_DeactivateEventHandler
    Event Resize As ChartEvents_ResizeEventHandler
    Event MouseDown As ChartEvents_MouseDownEventHandler
    Event MouseUp As ChartEvents_MouseUpEventHandler
    Event MouseMove As ChartEvents_MouseMoveEventHandler
    Event BeforeRightClick As ChartEvents_BeforeRightClickEventHandler
    Event DragPlot As ChartEvents_DragPlotEventHandler
    Event DragOver As ChartEvents_DragOverEventHandler
    Event BeforeDoubleClick As ChartEvents_BeforeDoubleClickEventHandler
    ''' <summary>
    ''' Select is a reserved word in VB, so the declaration needs brackets around the name.
    ''' </summary>
    Event [Select] As ChartEvents_SelectEventHandler
    Event SeriesChange As ChartEvents_SeriesChangeEventHandler
    Event Calculate As ChartEvents_CalculateEventHandler
End Interface

Public Delegate Sub ChartEvents_ActivateEventHandler()
Public Delegate Sub ChartEvents_DeactivateEventHandler()
Public Delegate Sub ChartEvents_ResizeEventHandler()
''' <summary>
''' MouseDown, MouseUp and MouseMove share one parameter list but are distinct delegate types. A
''' delegate instance made for one event cannot be added to another, while AddressOf to the same
''' method works for all three.
''' </summary>
Public Delegate Sub ChartEvents_MouseDownEventHandler(ByVal Button As Integer, ByVal Shift As Integer, ByVal x As Integer, ByVal y As Integer)
Public Delegate Sub ChartEvents_MouseUpEventHandler(ByVal Button As Integer, ByVal Shift As Integer, ByVal x As Integer, ByVal y As Integer)
Public Delegate Sub ChartEvents_MouseMoveEventHandler(ByVal Button As Integer, ByVal Shift As Integer, ByVal x As Integer, ByVal y As Integer)
Public Delegate Sub ChartEvents_BeforeRightClickEventHandler(ByRef Cancel As Boolean)
Public Delegate Sub ChartEvents_DragPlotEventHandler()
Public Delegate Sub ChartEvents_DragOverEventHandler()
''' <summary>
''' Same leading parameters as the Select delegate, plus ByRef Cancel, which is the only way a
''' double-click handler reports back.
''' </summary>
Public Delegate Sub ChartEvents_BeforeDoubleClickEventHandler(ByVal ElementID As Integer, ByVal Arg1 As Integer, ByVal Arg2 As Integer, ByRef Cancel As Boolean)
Public Delegate Sub ChartEvents_SelectEventHandler(ByVal ElementID As Integer, ByVal Arg1 As Integer, ByVal Arg2 As Integer)
Public Delegate Sub ChartEvents_SeriesChangeEventHandler(ByVal SeriesIndex As Integer, ByVal PointIndex As Integer)
Public Delegate Sub ChartEvents_CalculateEventHandler()

''' <summary>
''' Declares no events, so implementing it adds no members; it only lets a type be used as this
''' interface.
''' </summary>
Public Interface DocEvents_Event
End Interface

Public Interface RefreshEvents_Event
End Interface

' The sink that ChartEvents_EventProvider advises for each handler: the cookie and the delegate it
' keeps on it.
Friend NotInheritable Class ChartEvents_SinkHelper
    ''' <summary>
    ''' These are public mutable fields with no accessors. The Integer defaults to 0 and each
    ''' delegate defaults to Nothing until the provider assigns it.
    ''' </summary>
    Public m_dwCookie As Integer
    ''' <summary>
    ''' Calling Invoke on a delegate field that is still Nothing throws NullReferenceException, so
    ''' only fields that were set can be invoked.
    ''' </summary>
    Public m_ActivateDelegate As ChartEvents_ActivateEventHandler
    Public m_DeactivateDelegate As ChartEvents_DeactivateEventHandler
    Public m_ResizeDelegate As ChartEvents_ResizeEventHandler
    Public m_MouseDownDelegate As ChartEvents_MouseDownEventHandler
    Public m_MouseUpDelegate As ChartEvents_MouseUpEventHandler
    Public m_MouseMoveDelegate As ChartEvents_MouseMoveEventHandler
    Public m_BeforeRightClickDelegate As ChartEvents_BeforeRightClickEventHandler
    Public m_DragPlotDelegate As ChartEvents_DragPlotEventHandler
    Public m_DragOverDelegate As ChartEvents_DragOverEventHandler
    Public m_BeforeDoubleClickDelegate As ChartEvents_BeforeDoubleClickEventHandler
    Public m_SelectDelegate As ChartEvents_SelectEventHandler
    Public m_SeriesChangeDelegate As ChartEvents_SeriesChangeEventHandler
    Public m_CalculateDelegate As ChartEvents_CalculateEventHandler
End Class

End Namespace
