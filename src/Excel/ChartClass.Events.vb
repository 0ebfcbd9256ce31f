Namespace Excel

' The events of ChartEvents_Event, which ChartClass implements. An event whose name ChartClass already
' gives to a method (Activate, Select) carries the interface's name in front, as WorkbookClass's
' Activate event does.
Partial Public Class ChartClass
    ''' <summary>
    ''' The Implements clause, not the name, binds each event to its ChartEvents_Event member.
    ''' Handlers added through the interface's Activate and through ChartClass's
    ''' ChartEvents_Event_Activate therefore join the same event.
    ''' </summary>
    Public Event ChartEvents_Event_Activate As ChartEvents_ActivateEventHandler Implements ChartEvents_Event.Activate
    ''' <summary>
    ''' The events from here on keep the names of the members they implement, so RaiseEvent in
    ''' ChartClass uses those names.
    ''' </summary>
    Public Event Deactivate As ChartEvents_DeactivateEventHandler Implements ChartEvents_Event.Deactivate
    Public Event Resize As ChartEvents_ResizeEventHandler Implements ChartEvents_Event.Resize
    Public Event MouseDown As ChartEvents_MouseDownEventHandler Implements ChartEvents_Event.MouseDown
    Public Event MouseUp As ChartEvents_MouseUpEventHandler Implements ChartEvents_Event.MouseUp
    Public Event MouseMove As ChartEvents_MouseMoveEventHandler Implements ChartEvents_Event.MouseMove
    Public Event BeforeRightClick As ChartEvents_BeforeRightClickEventHandler Implements ChartEvents_Event.BeforeRightClick
    Public Event DragPlot As ChartEvents_DragPlotEventHandler Implements ChartEvents_Event.DragPlot
    Public Event DragOver As ChartEvents_DragOverEventHandler Implements ChartEvents_Event.DragOver
    Public Event BeforeDoubleClick As ChartEvents_BeforeDoubleClickEventHandler Implements ChartEvents_Event.BeforeDoubleClick
    ''' <summary>
    ''' Inside ChartClass this event must be raised as ChartEvents_Event_Select. The interface side
    ''' keeps [Select], bracketed only because Select is a VB keyword.
    ''' </summary>
    Public Event ChartEvents_Event_Select As ChartEvents_SelectEventHandler Implements ChartEvents_Event.[Select]
    Public Event SeriesChange As ChartEvents_SeriesChangeEventHandler Implements ChartEvents_Event.SeriesChange
    Public Event Calculate As ChartEvents_CalculateEventHandler Implements ChartEvents_Event.Calculate
End Class

End Namespace
