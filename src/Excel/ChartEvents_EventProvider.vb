' Connects .NET handlers for a chart's COM events to the chart's connection point. The constructor
' only stores the object's connection-point container. The first AddHandler on any event runs
' Init, which looks up one connection point by a fixed interface ID and starts an empty sink list.
' Each subscription then builds its own ChartEvents_SinkHelper, advises it on that connection
' point, and stores the returned cookie and the handler in it. RemoveHandler finds the earliest
' sink holding an equal handler for that event and unadvises it; when that sink was the last one,
' it releases the connection point and clears the list so the next subscription starts over.
Namespace Excel
    '''<summary>
    ''' Implementation class for _Chart Events
    '''</summary>
    Partial Friend NotInheritable Class ChartEvents_EventProvider
        Implements ChartEvents_Event
        Implements IDisposable

        '''***************************************************************************
        ''' Connection Point Container
        '''***************************************************************************
        Private m_ConnectionPointContainer As System.Runtime.InteropServices.ComTypes.IConnectionPointContainer

        '''***************************************************************************
        ''' Internal variables
        '''***************************************************************************
        Private m_aEventSinkHelpers As ArrayList
        ''' <summary>
        ''' Nothing until the first subscription and again after the last one is removed. AddHandler
        ''' tests only this field to decide whether Init must run, while RemoveHandler tests only
        ''' the sink list, so the two must be set together and cleared together, as Init and the
        ''' last-removal branches do. The list holds one sink per subscription of any event, in
        ''' subscription order.
        ''' </summary>
        Private m_ConnectionPoint As System.Runtime.InteropServices.ComTypes.IConnectionPoint

        '''***************************************************************************
        ''' Init Helper
        '''***************************************************************************
        '''<summary>
        ''' Helper function for initialization at first event subscription
        '''</summary>
        Private Sub Init()
            ' FindConnectionPoint hands the connection point back through its ByRef second
            ' argument, so CP starts as Nothing and is copied into the field only after the call
            ' returns.
            Dim CP As System.Runtime.InteropServices.ComTypes.IConnectionPoint = Nothing
            ' The Guid(Byte()) constructor turns the 16 bytes into the interface ID that
            ' FindConnectionPoint matches, so changing any byte points the lookup at a different
            ' interface; the CType to Byte() leaves the array as it is.
            Dim IID As New Guid(CType(New Byte() {15, 68, 2, 0, 0, 0, 0, 0, 192, 0, 0, 0, 0, 0, 0, 70}, Byte()))
            ' Interop turns a failing HRESULT from FindConnectionPoint into an exception, which
            ' leaves AddHandler with the lock released; on a first subscription both fields are
            ' then still Nothing. A container left Nothing by the constructor makes this call
            ' throw NullReferenceException.
            m_ConnectionPointContainer.FindConnectionPoint(IID, CP)
            m_ConnectionPoint = CP
            ' A new list is made on every Init. The previous list was cleared only after its last
            ' sink was removed, so no sink carries over to a new connection point.
            m_aEventSinkHelpers = New ArrayList
        End Sub 'Init

        ''' <summary>
        ''' param0 is the event source, which must implement IConnectionPointContainer. The
        ''' constructor opens no connection, so no COM traffic happens until a handler is added.
        ''' </summary>
        Public Sub New(ByVal param0 As Object)
            MyBase.New()
            ' CType to the interface throws InvalidCastException when the object does not
            ' implement it, and it passes Nothing through unchanged. Only Init reads the
            ' container: on the first subscription, and again on the first subscription after all
            ' handlers were removed.
            m_ConnectionPointContainer = CType(param0, System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)
        End Sub 'New

        '''***************************************************************************
        ''' Event: Activate
        '''***************************************************************************
        Public Custom Event Activate As ChartEvents_ActivateEventHandler Implements ChartEvents_Event.Activate
            AddHandler(ByVal param0 As ChartEvents_ActivateEventHandler)
                ' Locking on the instance makes every AddHandler and RemoveHandler of every event
                ' here run one at a time, because they all share the sink list and the connection
                ' point. The lazy Init runs inside the same lock, so two first subscriptions
                ' cannot both create a list.
                SyncLock Me
                    ' Nothing here means that no handler of any event was ever added, or that the
                    ' last one was removed; both cases reconnect through Init.
                    If m_ConnectionPoint Is Nothing Then
                        Init()
                    End If

                    '''*******************************************************************
                    ''' Helper
                    '''*******************************************************************
                    Dim res As Integer = 0
                    ' Every subscription gets its own sink and its own Advise, even for a handler
                    ' that is already attached. Adding the same delegate twice gives two sinks and
                    ' two cookies, and each RemoveHandler call removes only one of them.
                    Dim EventSink As New ChartEvents_SinkHelper
                    ' Advise registers the sink with the COM source and returns the cookie through
                    ' its ByRef second argument. If Advise throws, the sink is never added to the
                    ' list, so the list holds only sinks that were advised.
                    m_ConnectionPoint.Advise(EventSink, res)
                    ' Unadvise identifies a registration only by this cookie, so it is kept on the
                    ' sink for RemoveHandler to use.
                    EventSink.m_dwCookie = res
                    ' Only the Activate field is assigned in this path. Activate removal finds the
                    ' sink through this field, and removal of another event looks only at that
                    ' event's own field.
                    EventSink.m_ActivateDelegate = param0
                    ' The list keeps subscription order, and RemoveHandler scans from index 0, so
                    ' among equal handlers the earliest-added sink is removed first.
                    m_aEventSinkHelpers.Add(EventSink)
                    '''*******************************************************************
                End SyncLock
            End AddHandler

            RemoveHandler(ByVal param0 As ChartEvents_ActivateEventHandler)
                ' Same instance lock as AddHandler, so a removal never sees a list that an Init or
                ' Add is still building.
                SyncLock Me
                    ' Nothing means no subscription is active, so removing a handler that was
                    ' never added, or removing one after everything was released, does nothing.
                    If Not m_aEventSinkHelpers Is Nothing Then
                        ' Count is read before any removal. The single-sink test below depends on
                        ' this pre-removal value: Count = 1 means the matched sink was the only
                        ' one.
                        Dim Count As Integer = m_aEventSinkHelpers.Count
                        Dim Index As Integer = 0
                        If 0 < Count Then
                            Do
                                '''*******************************************************************
                                ''' Helper
                                '''*******************************************************************
                                Dim EventSink As ChartEvents_SinkHelper = CType(m_aEventSinkHelpers(Index), ChartEvents_SinkHelper)
                                ' A sink whose Activate field is Nothing cannot match, and
                                ' skipping it also keeps Equals from being called on Nothing.
                                If Not EventSink.m_ActivateDelegate Is Nothing Then
                                    ' Delegate.Equals compares the target object and the method,
                                    ' so a new delegate built from the same method on the same
                                    ' instance matches the stored one. The same method on a
                                    ' different instance does not match.
                                    If EventSink.m_ActivateDelegate.Equals(param0) Then
                                        ' The entry leaves the list first; the local EventSink
                                        ' still holds the cookie for the Unadvise that follows.
                                        m_aEventSinkHelpers.RemoveAt(Index)
                                        ' Unadvise stops the COM source from calling this sink. A
                                        ' failing HRESULT throws here, after the entry is already
                                        ' gone from the list.
                                        m_ConnectionPoint.Unadvise(EventSink.m_dwCookie)
                                        ' Example: sinks Activate A, Resize R and Activate B give
                                        ' Count = 3. Removing B fails Equals at index 0, skips
                                        ' index 1 because its Activate field is empty, and matches
                                        ' at index 2. Since 1 < 3, the loop exits and the
                                        ' connection stays open for A and R.
                                        If 1 < Count Then
                                            Exit Do
                                        Else
                                            ' This branch runs only when the matched sink was the
                                            ' sole entry. It releases the connection point's
                                            ' runtime callable wrapper and resets both fields, so
                                            ' the next AddHandler runs Init and looks the
                                            ' connection point up again.
                                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint)
                                            m_ConnectionPoint = Nothing
                                            m_aEventSinkHelpers = Nothing
                                            Exit Do
                                        End If
                                    End If
                                End If

                                ' No match at this index, so the scan moves on. If nothing
                                ' matches, the loop stops when Index reaches Count and no state
                                ' changes.
                                Index = (Index + 1)
                            Loop While Index < Count
                        End If
                    End If
                End SyncLock
            End RemoveHandler

            RaiseEvent()
            End RaiseEvent
        End Event

        '''***************************************************************************
        ''' Event: Deactivate
        '''***************************************************************************
        Public Custom Event Deactivate As ChartEvents_DeactivateEventHandler Implements ChartEvents_Event.Deactivate
            AddHandler(ByVal param0 As ChartEvents_DeactivateEventHandler)
                ' A Deactivate subscription shares the connection point and sink list opened by
                ' whichever event subscribed first; the same instance lock guards them.
                SyncLock Me
                    If m_ConnectionPoint Is Nothing Then
                        ' Init runs only if no handler of any event is attached; otherwise the
                        ' connection point already found is reused.
                        Init()
                    End If

                    '''*******************************************************************
                    ''' Helper
                    '''*******************************************************************
                    Dim res As Integer = 0
                    Dim EventSink As New ChartEvents_SinkHelper
                    ' Every sink, whatever its event, is advised on the one connection point that
                    ' Init found.
                    m_ConnectionPoint.Advise(EventSink, res)
                    EventSink.m_dwCookie = res
                    ' Only the Deactivate field is set, and Deactivate's RemoveHandler matches on
                    ' that field.
                    EventSink.m_DeactivateDelegate = param0
                    m_aEventSinkHelpers.Add(EventSink)
                    '''*******************************************************************
                End SyncLock
            End AddHandler

            RemoveHandler(ByVal param0 As ChartEvents_DeactivateEventHandler)
                SyncLock Me
                    ' No active subscription of any event means there is nothing to unadvise.
                    If Not m_aEventSinkHelpers Is Nothing Then
                        Dim Count As Integer = m_aEventSinkHelpers.Count
                        Dim Index As Integer = 0
                        If 0 < Count Then
                            Do
                                '''*******************************************************************
                                ''' Helper
                                '''*******************************************************************
                                Dim EventSink As ChartEvents_SinkHelper = CType(m_aEventSinkHelpers(Index), ChartEvents_SinkHelper)
                                If Not EventSink.m_DeactivateDelegate Is Nothing Then
                                    ' Equals is called on the stored delegate rather than on
                                    ' param0, so passing Nothing to RemoveHandler simply finds no
                                    ' match and changes nothing.
                                    If EventSink.m_DeactivateDelegate.Equals(param0) Then
                                        m_aEventSinkHelpers.RemoveAt(Index)
                                        m_ConnectionPoint.Unadvise(EventSink.m_dwCookie)
                                        ' Count covers sinks of all events, so the connection
                                        ' stays open while any other event still has a handler,
                                        ' even after the last Deactivate handler is gone.
                                        If 1 < Count Then
                                            Exit Do
                                        Else
                                            ' Example: a single Deactivate handler and no other
                                            ' subscriptions gives Count = 1, so removing it
                                            ' releases the connection point and sets the list to
                                            ' Nothing.
                                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint)
                                            m_ConnectionPoint = Nothing
                                            m_aEventSinkHelpers = Nothing
                                            Exit Do
                                        End If
                                    End If
                                End If

                                Index = (Index + 1)
                            Loop While Index < Count
                        End If
                    End If
                End SyncLock
            End RemoveHandler

            RaiseEvent()
            End RaiseEvent
        End Event

        '''***************************************************************************
        ''' Event: Resize
        '''***************************************************************************
        Public Custom Event Resize As ChartEvents_ResizeEventHandler Implements ChartEvents_Event.Resize
            AddHandler(ByVal param0 As ChartEvents_ResizeEventHandler)
                SyncLock Me
                    ' Shared lazy connection: a Resize handler added after every other handler was
                    ' removed triggers a fresh Init and a fresh FindConnectionPoint.
                    If m_ConnectionPoint Is Nothing Then
                        Init()
                    End If

                    '''*******************************************************************
                    ''' Helper
                    '''*******************************************************************
                    Dim res As Integer = 0
                    Dim EventSink As New ChartEvents_SinkHelper
                    ' The sink is advised before the Resize delegate is stored in it, and both
                    ' steps happen inside the lock.
                    m_ConnectionPoint.Advise(EventSink, res)
                    EventSink.m_dwCookie = res
                    ' One delegate per sink. A sink made here carries a Resize handler only, and
                    ' it is matched only by Resize removal.
                    EventSink.m_ResizeDelegate = param0
                    m_aEventSinkHelpers.Add(EventSink)
                    '''*******************************************************************
                End SyncLock
            End AddHandler

            RemoveHandler(ByVal param0 As ChartEvents_ResizeEventHandler)
                SyncLock Me
                    If Not m_aEventSinkHelpers Is Nothing Then
                        ' The pre-removal count decides, after a match, whether the connection is
                        ' kept (more than one sink) or released (this was the only sink).
                        Dim Count As Integer = m_aEventSinkHelpers.Count
                        Dim Index As Integer = 0
                        If 0 < Count Then
                            Do
                                '''*******************************************************************
                                ''' Helper
                                '''*******************************************************************
                                Dim EventSink As ChartEvents_SinkHelper = CType(m_aEventSinkHelpers(Index), ChartEvents_SinkHelper)
                                If Not EventSink.m_ResizeDelegate Is Nothing Then
                                    ' Example: Resize handlers H and H added in that order occupy
                                    ' indices 0 and 1. One RemoveHandler of H matches index 0 and
                                    ' exits, leaving the second H advised and still listed.
                                    If EventSink.m_ResizeDelegate.Equals(param0) Then
                                        m_aEventSinkHelpers.RemoveAt(Index)
                                        m_ConnectionPoint.Unadvise(EventSink.m_dwCookie)
                                        If 1 < Count Then
                                            Exit Do
                                        Else
                                            ' Releasing happens only when the list had one entry.
                                            ' The list is dropped rather than emptied, which makes
                                            ' later removals see Nothing and return immediately.
                                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint)
                                            m_ConnectionPoint = Nothing
                                            m_aEventSinkHelpers = Nothing
                                            Exit Do
                                        End If
                                    End If
                                End If

                                Index = (Index + 1)
                            Loop While Index < Count
                        End If
                    End If
                End SyncLock
            End RemoveHandler

            RaiseEvent()
            End RaiseEvent
        End Event

        '''***************************************************************************
        ''' Event: MouseDown
        '''***************************************************************************
        Public Custom Event MouseDown As ChartEvents_MouseDownEventHandler Implements ChartEvents_Event.MouseDown
            AddHandler(ByVal param0 As ChartEvents_MouseDownEventHandler)
                SyncLock Me
                    ' MouseDown handlers reuse the connection point if any handler of any event is
                    ' already attached.
                    If m_ConnectionPoint Is Nothing Then
                        Init()
                    End If

                    '''*******************************************************************
                    ''' Helper
                    '''*******************************************************************
                    Dim res As Integer = 0
                    Dim EventSink As New ChartEvents_SinkHelper
                    ' Each Advise returns its own cookie; the sink keeps it until its
                    ' RemoveHandler unadvises it.
                    m_ConnectionPoint.Advise(EventSink, res)
                    EventSink.m_dwCookie = res
                    ' The MouseDown field is the only one filled, so this sink answers MouseDown
                    ' removal only.
                    EventSink.m_MouseDownDelegate = param0
                    m_aEventSinkHelpers.Add(EventSink)
                    '''*******************************************************************
                End SyncLock
            End AddHandler

            RemoveHandler(ByVal param0 As ChartEvents_MouseDownEventHandler)
                SyncLock Me
                    If Not m_aEventSinkHelpers Is Nothing Then
                        ' Sinks of other events are counted too, because the release decision is
                        ' about the whole connection, not about this event.
                        Dim Count As Integer = m_aEventSinkHelpers.Count
                        Dim Index As Integer = 0
                        If 0 < Count Then
                            Do
                                '''*******************************************************************
                                ''' Helper
                                '''*******************************************************************
                                Dim EventSink As ChartEvents_SinkHelper = CType(m_aEventSinkHelpers(Index), ChartEvents_SinkHelper)
                                If Not EventSink.m_MouseDownDelegate Is Nothing Then
                                    ' A handler that was never added to MouseDown fails Equals on
                                    ' every sink, and the loop ends without removing anything.
                                    If EventSink.m_MouseDownDelegate.Equals(param0) Then
                                        m_aEventSinkHelpers.RemoveAt(Index)
                                        m_ConnectionPoint.Unadvise(EventSink.m_dwCookie)
                                        ' More than one sink before removal means at least one
                                        ' other subscription still needs the connection point.
                                        If 1 < Count Then
                                            Exit Do
                                        Else
                                            ' With the last sink gone, releasing the wrapper and
                                            ' clearing the fields returns the instance to its
                                            ' freshly constructed state.
                                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint)
                                            m_ConnectionPoint = Nothing
                                            m_aEventSinkHelpers = Nothing
                                            Exit Do
                                        End If
                                    End If
                                End If

                                Index = (Index + 1)
                            Loop While Index < Count
                        End If
                    End If
                End SyncLock
            End RemoveHandler

            RaiseEvent(ByVal Button As Integer, ByVal Shift As Integer, ByVal x As Integer, ByVal y As Integer)
            End RaiseEvent
        End Event

        '''***************************************************************************
        ''' Event: MouseUp
        '''***************************************************************************
        Public Custom Event MouseUp As ChartEvents_MouseUpEventHandler Implements ChartEvents_Event.MouseUp
            AddHandler(ByVal param0 As ChartEvents_MouseUpEventHandler)
                SyncLock Me
                    ' Same lazy Init check as the other events; MouseUp does not get a connection
                    ' point of its own.
                    If m_ConnectionPoint Is Nothing Then
                        Init()
                    End If

                    '''*******************************************************************
                    ''' Helper
                    '''*******************************************************************
                    Dim res As Integer = 0
                    Dim EventSink As New ChartEvents_SinkHelper
                    m_ConnectionPoint.Advise(EventSink, res)
                    ' Storing the cookie on the sink ties this particular Advise to this
                    ' particular handler for the later Unadvise.
                    EventSink.m_dwCookie = res
                    ' Only the MouseUp field is assigned, and MouseUp's RemoveHandler tests that
                    ' field before comparing.
                    EventSink.m_MouseUpDelegate = param0
                    m_aEventSinkHelpers.Add(EventSink)
                    '''*******************************************************************
                End SyncLock
            End AddHandler

            RemoveHandler(ByVal param0 As ChartEvents_MouseUpEventHandler)
                SyncLock Me
                    If Not m_aEventSinkHelpers Is Nothing Then
                        Dim Count As Integer = m_aEventSinkHelpers.Count
                        Dim Index As Integer = 0
                        If 0 < Count Then
                            Do
                                '''*******************************************************************
                                ''' Helper
                                '''*******************************************************************
                                Dim EventSink As ChartEvents_SinkHelper = CType(m_aEventSinkHelpers(Index), ChartEvents_SinkHelper)
                                If Not EventSink.m_MouseUpDelegate Is Nothing Then
                                    ' Comparison uses the delegate's target and method, so the
                                    ' caller must pass an equal delegate, not merely one of the
                                    ' same type.
                                    If EventSink.m_MouseUpDelegate.Equals(param0) Then
                                        m_aEventSinkHelpers.RemoveAt(Index)
                                        m_ConnectionPoint.Unadvise(EventSink.m_dwCookie)
                                        ' Example: MouseUp M plus Select S give Count = 2.
                                        ' Removing M matches at index 0, and since 1 < 2 the
                                        ' connection stays open for S.
                                        If 1 < Count Then
                                            Exit Do
                                        Else
                                            ' Example: once S is removed as well, Count = 1 at
                                            ' that call, and this branch releases the connection
                                            ' point.
                                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint)
                                            m_ConnectionPoint = Nothing
                                            m_aEventSinkHelpers = Nothing
                                            Exit Do
                                        End If
                                    End If
                                End If

                                Index = (Index + 1)
                            Loop While Index < Count
                        End If
                    End If
                End SyncLock
            End RemoveHandler

            RaiseEvent(ByVal Button As Integer, ByVal Shift As Integer, ByVal x As Integer, ByVal y As Integer)
            End RaiseEvent
        End Event

        '''***************************************************************************
        ''' Event: MouseMove
        '''***************************************************************************
        Public Custom Event MouseMove As ChartEvents_MouseMoveEventHandler Implements ChartEvents_Event.MouseMove
            AddHandler(ByVal param0 As ChartEvents_MouseMoveEventHandler)
                SyncLock Me
                    ' MouseMove subscriptions share the one connection point, so each MouseMove
                    ' handler adds its own advised sink alongside those of the other events.
                    If m_ConnectionPoint Is Nothing Then
                        Init()
                    End If

                    '''*******************************************************************
                    ''' Helper
                    '''*******************************************************************
                    Dim res As Integer = 0
                    Dim EventSink As New ChartEvents_SinkHelper
                    m_ConnectionPoint.Advise(EventSink, res)
                    EventSink.m_dwCookie = res
                    ' Sink and handler are bound here, one MouseMove delegate per sink.
                    EventSink.m_MouseMoveDelegate = param0
                    m_aEventSinkHelpers.Add(EventSink)
                    '''*******************************************************************
                End SyncLock
            End AddHandler

            RemoveHandler(ByVal param0 As ChartEvents_MouseMoveEventHandler)
                SyncLock Me
                    If Not m_aEventSinkHelpers Is Nothing Then
                        ' Each RemoveHandler call scans at most Count entries and removes at most
                        ' one sink.
                        Dim Count As Integer = m_aEventSinkHelpers.Count
                        Dim Index As Integer = 0
                        If 0 < Count Then
                            Do
                                '''*******************************************************************
                                ''' Helper
                                '''*******************************************************************
                                Dim EventSink As ChartEvents_SinkHelper = CType(m_aEventSinkHelpers(Index), ChartEvents_SinkHelper)
                                If Not EventSink.m_MouseMoveDelegate Is Nothing Then
                                    If EventSink.m_MouseMoveDelegate.Equals(param0) Then
                                        ' Removal shifts later entries down one place. The loop
                                        ' exits right after, so the shifted indices are never read
                                        ' in this call.
                                        m_aEventSinkHelpers.RemoveAt(Index)
                                        m_ConnectionPoint.Unadvise(EventSink.m_dwCookie)
                                        If 1 < Count Then
                                            Exit Do
                                        Else
                                            ' The final release happens under the lock, so no
                                            ' AddHandler can use the connection point while it is
                                            ' being released.
                                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint)
                                            m_ConnectionPoint = Nothing
                                            m_aEventSinkHelpers = Nothing
                                            Exit Do
                                        End If
                                    End If
                                End If

                                Index = (Index + 1)
                            Loop While Index < Count
                        End If
                    End If
                End SyncLock
            End RemoveHandler

            RaiseEvent(ByVal Button As Integer, ByVal Shift As Integer, ByVal x As Integer, ByVal y As Integer)
            End RaiseEvent
        End Event

        '''***************************************************************************
        ''' Event: BeforeRightClick
        '''***************************************************************************
        Public Custom Event BeforeRightClick As ChartEvents_BeforeRightClickEventHandler Implements ChartEvents_Event.BeforeRightClick
            AddHandler(ByVal param0 As ChartEvents_BeforeRightClickEventHandler)
                SyncLock Me
                    ' BeforeRightClick shares the lazy connection; only the first subscription
                    ' overall pays for FindConnectionPoint.
                    If m_ConnectionPoint Is Nothing Then
                        Init()
                    End If

                    '''*******************************************************************
                    ''' Helper
                    '''*******************************************************************
                    Dim res As Integer = 0
                    Dim EventSink As New ChartEvents_SinkHelper
                    m_ConnectionPoint.Advise(EventSink, res)
                    EventSink.m_dwCookie = res
                    ' The BeforeRightClick field is set here and nowhere else in this file.
                    EventSink.m_BeforeRightClickDelegate = param0
                    m_aEventSinkHelpers.Add(EventSink)
                    '''*******************************************************************
                End SyncLock
            End AddHandler

            RemoveHandler(ByVal param0 As ChartEvents_BeforeRightClickEventHandler)
                SyncLock Me
                    If Not m_aEventSinkHelpers Is Nothing Then
                        ' The total number of sinks, over every event, decides whether a match
                        ' here ends the whole connection.
                        Dim Count As Integer = m_aEventSinkHelpers.Count
                        Dim Index As Integer = 0
                        If 0 < Count Then
                            Do
                                '''*******************************************************************
                                ''' Helper
                                '''*******************************************************************
                                Dim EventSink As ChartEvents_SinkHelper = CType(m_aEventSinkHelpers(Index), ChartEvents_SinkHelper)
                                If Not EventSink.m_BeforeRightClickDelegate Is Nothing Then
                                    ' Only an equal delegate stored in the BeforeRightClick field
                                    ' can match; the same delegate stored under another event's
                                    ' field is not considered.
                                    If EventSink.m_BeforeRightClickDelegate.Equals(param0) Then
                                        m_aEventSinkHelpers.RemoveAt(Index)
                                        m_ConnectionPoint.Unadvise(EventSink.m_dwCookie)
                                        If 1 < Count Then
                                            Exit Do
                                        Else
                                            ' The last sink overall, not the last BeforeRightClick
                                            ' sink, triggers this release.
                                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint)
                                            m_ConnectionPoint = Nothing
                                            m_aEventSinkHelpers = Nothing
                                            Exit Do
                                        End If
                                    End If
                                End If

                                Index = (Index + 1)
                            Loop While Index < Count
                        End If
                    End If
                End SyncLock
            End RemoveHandler

            RaiseEvent(ByRef Cancel As Boolean)
            End RaiseEvent
        End Event

        '''***************************************************************************
        ''' Event: DragPlot
        '''***************************************************************************
        Public Custom Event DragPlot As ChartEvents_DragPlotEventHandler Implements ChartEvents_Event.DragPlot
            AddHandler(ByVal param0 As ChartEvents_DragPlotEventHandler)
                SyncLock Me
                    ' DragPlot follows the same first-subscription rule: Init runs only if the
                    ' connection point is Nothing.
                    If m_ConnectionPoint Is Nothing Then
                        Init()
                    End If

                    '''*******************************************************************
                    ''' Helper
                    '''*******************************************************************
                    Dim res As Integer = 0
                    Dim EventSink As New ChartEvents_SinkHelper
                    m_ConnectionPoint.Advise(EventSink, res)
                    ' Without this stored cookie, RemoveHandler could not unadvise this sink.
                    EventSink.m_dwCookie = res
                    ' Only the DragPlot field is assigned, which keeps DragPlot removals from
                    ' matching sinks added for other events.
                    EventSink.m_DragPlotDelegate = param0
                    m_aEventSinkHelpers.Add(EventSink)
                    '''*******************************************************************
                End SyncLock
            End AddHandler

            RemoveHandler(ByVal param0 As ChartEvents_DragPlotEventHandler)
                SyncLock Me
                    If Not m_aEventSinkHelpers Is Nothing Then
                        ' Nothing to scan if the list was dropped by a previous last removal.
                        Dim Count As Integer = m_aEventSinkHelpers.Count
                        Dim Index As Integer = 0
                        If 0 < Count Then
                            Do
                                '''*******************************************************************
                                ''' Helper
                                '''*******************************************************************
                                Dim EventSink As ChartEvents_SinkHelper = CType(m_aEventSinkHelpers(Index), ChartEvents_SinkHelper)
                                If Not EventSink.m_DragPlotDelegate Is Nothing Then
                                    If EventSink.m_DragPlotDelegate.Equals(param0) Then
                                        m_aEventSinkHelpers.RemoveAt(Index)
                                        m_ConnectionPoint.Unadvise(EventSink.m_dwCookie)
                                        ' Keeping the connection when other sinks remain means
                                        ' later subscriptions do not run Init again.
                                        If 1 < Count Then
                                            Exit Do
                                        Else
                                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint)
                                            m_ConnectionPoint = Nothing
                                            m_aEventSinkHelpers = Nothing
                                            Exit Do
                                        End If
                                    End If
                                End If

                                Index = (Index + 1)
                            Loop While Index < Count
                        End If
                    End If
                End SyncLock
            End RemoveHandler

            RaiseEvent()
            End RaiseEvent
        End Event

        '''***************************************************************************
        ''' Event: DragOver
        '''***************************************************************************
        Public Custom Event DragOver As ChartEvents_DragOverEventHandler Implements ChartEvents_Event.DragOver
            AddHandler(ByVal param0 As ChartEvents_DragOverEventHandler)
                SyncLock Me
                    ' DragOver subscription reuses the existing connection point unless no handler
                    ' is attached at all.
                    If m_ConnectionPoint Is Nothing Then
                        Init()
                    End If

                    '''*******************************************************************
                    ''' Helper
                    '''*******************************************************************
                    Dim res As Integer = 0
                    Dim EventSink As New ChartEvents_SinkHelper
                    m_ConnectionPoint.Advise(EventSink, res)
                    EventSink.m_dwCookie = res
                    ' The DragOver field is the one set here, so this sink is found only by
                    ' DragOver's RemoveHandler.
                    EventSink.m_DragOverDelegate = param0
                    m_aEventSinkHelpers.Add(EventSink)
                    '''*******************************************************************
                End SyncLock
            End AddHandler

            RemoveHandler(ByVal param0 As ChartEvents_DragOverEventHandler)
                SyncLock Me
                    If Not m_aEventSinkHelpers Is Nothing Then
                        Dim Count As Integer = m_aEventSinkHelpers.Count
                        Dim Index As Integer = 0
                        If 0 < Count Then
                            Do
                                '''*******************************************************************
                                ''' Helper
                                '''*******************************************************************
                                Dim EventSink As ChartEvents_SinkHelper = CType(m_aEventSinkHelpers(Index), ChartEvents_SinkHelper)
                                If Not EventSink.m_DragOverDelegate Is Nothing Then
                                    ' The first sink, in subscription order, with an equal
                                    ' DragOver delegate is the one removed.
                                    If EventSink.m_DragOverDelegate.Equals(param0) Then
                                        m_aEventSinkHelpers.RemoveAt(Index)
                                        m_ConnectionPoint.Unadvise(EventSink.m_dwCookie)
                                        If 1 < Count Then
                                            Exit Do
                                        Else
                                            ' Both fields become Nothing together, keeping the
                                            ' rule that AddHandler and RemoveHandler test
                                            ' different fields but see the same state.
                                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint)
                                            m_ConnectionPoint = Nothing
                                            m_aEventSinkHelpers = Nothing
                                            Exit Do
                                        End If
                                    End If
                                End If

                                Index = (Index + 1)
                            Loop While Index < Count
                        End If
                    End If
                End SyncLock
            End RemoveHandler

            RaiseEvent()
            End RaiseEvent
        End Event

        '''***************************************************************************
        ''' Event: BeforeDoubleClick
        '''***************************************************************************
        Public Custom Event BeforeDoubleClick As ChartEvents_BeforeDoubleClickEventHandler Implements ChartEvents_Event.BeforeDoubleClick
            AddHandler(ByVal param0 As ChartEvents_BeforeDoubleClickEventHandler)
                SyncLock Me
                    ' BeforeDoubleClick uses the same connection point as every other event on
                    ' this provider.
                    If m_ConnectionPoint Is Nothing Then
                        Init()
                    End If

                    '''*******************************************************************
                    ''' Helper
                    '''*******************************************************************
                    Dim res As Integer = 0
                    Dim EventSink As New ChartEvents_SinkHelper
                    m_ConnectionPoint.Advise(EventSink, res)
                    EventSink.m_dwCookie = res
                    ' The BeforeDoubleClick field alone is filled for this sink.
                    EventSink.m_BeforeDoubleClickDelegate = param0
                    m_aEventSinkHelpers.Add(EventSink)
                    '''*******************************************************************
                End SyncLock
            End AddHandler

            RemoveHandler(ByVal param0 As ChartEvents_BeforeDoubleClickEventHandler)
                SyncLock Me
                    If Not m_aEventSinkHelpers Is Nothing Then
                        ' The list length is fixed for this scan because at most one entry is
                        ' removed and the loop exits right after.
                        Dim Count As Integer = m_aEventSinkHelpers.Count
                        Dim Index As Integer = 0
                        If 0 < Count Then
                            Do
                                '''*******************************************************************
                                ''' Helper
                                '''*******************************************************************
                                Dim EventSink As ChartEvents_SinkHelper = CType(m_aEventSinkHelpers(Index), ChartEvents_SinkHelper)
                                If Not EventSink.m_BeforeDoubleClickDelegate Is Nothing Then
                                    ' A sink stored for another event leaves this field empty and
                                    ' is passed over by the Nothing check above.
                                    If EventSink.m_BeforeDoubleClickDelegate.Equals(param0) Then
                                        m_aEventSinkHelpers.RemoveAt(Index)
                                        m_ConnectionPoint.Unadvise(EventSink.m_dwCookie)
                                        If 1 < Count Then
                                            Exit Do
                                        Else
                                            ' Example: if this sink is the only entry, Count = 1,
                                            ' so the match releases the wrapper and the next
                                            ' subscription of any event runs Init again.
                                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint)
                                            m_ConnectionPoint = Nothing
                                            m_aEventSinkHelpers = Nothing
                                            Exit Do
                                        End If
                                    End If
                                End If

                                Index = (Index + 1)
                            Loop While Index < Count
                        End If
                    End If
                End SyncLock
            End RemoveHandler

            RaiseEvent(ByVal ElementID As Integer, ByVal Arg1 As Integer, ByVal Arg2 As Integer, ByRef Cancel As Boolean)
            End RaiseEvent
        End Event

        '''***************************************************************************
        ''' Event: Select
        '''***************************************************************************
        Public Custom Event [Select] As ChartEvents_SelectEventHandler Implements ChartEvents_Event.[Select]
            AddHandler(ByVal param0 As ChartEvents_SelectEventHandler)
                SyncLock Me
                    If m_ConnectionPoint Is Nothing Then
                        ' The Select event, written [Select] because Select is a keyword,
                        ' subscribes exactly like the others, with lazy Init under the instance
                        ' lock.
                        Init()
                    End If

                    '''*******************************************************************
                    ''' Helper
                    '''*******************************************************************
                    Dim res As Integer = 0
                    Dim EventSink As New ChartEvents_SinkHelper
                    m_ConnectionPoint.Advise(EventSink, res)
                    EventSink.m_dwCookie = res
                    ' Only the Select field is set, so Select removal matches this sink and others
                    ' do not.
                    EventSink.m_SelectDelegate = param0
                    m_aEventSinkHelpers.Add(EventSink)
                    '''*******************************************************************
                End SyncLock
            End AddHandler

            RemoveHandler(ByVal param0 As ChartEvents_SelectEventHandler)
                SyncLock Me
                    If Not m_aEventSinkHelpers Is Nothing Then
                        Dim Count As Integer = m_aEventSinkHelpers.Count
                        ' Example: with no handlers left, the list is Nothing, so this line is not
                        ' reached and the call returns at once.
                        Dim Index As Integer = 0
                        If 0 < Count Then
                            Do
                                '''*******************************************************************
                                ''' Helper
                                '''*******************************************************************
                                Dim EventSink As ChartEvents_SinkHelper = CType(m_aEventSinkHelpers(Index), ChartEvents_SinkHelper)
                                If Not EventSink.m_SelectDelegate Is Nothing Then
                                    ' An equal Select delegate is removed once per call, so a
                                    ' handler added twice needs two removals.
                                    If EventSink.m_SelectDelegate.Equals(param0) Then
                                        m_aEventSinkHelpers.RemoveAt(Index)
                                        m_ConnectionPoint.Unadvise(EventSink.m_dwCookie)
                                        If 1 < Count Then
                                            Exit Do
                                        Else
                                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint)
                                            ' After this, m_ConnectionPoint is Nothing and the
                                            ' next AddHandler of any event runs Init.
                                            m_ConnectionPoint = Nothing
                                            m_aEventSinkHelpers = Nothing
                                            Exit Do
                                        End If
                                    End If
                                End If

                                Index = (Index + 1)
                            Loop While Index < Count
                        End If
                    End If
                End SyncLock
            End RemoveHandler

            RaiseEvent(ByVal ElementID As Integer, ByVal Arg1 As Integer, ByVal Arg2 As Integer)
            End RaiseEvent
        End Event

        '''***************************************************************************
        ''' Event: SeriesChange
        '''***************************************************************************
        Public Custom Event SeriesChange As ChartEvents_SeriesChangeEventHandler Implements ChartEvents_Event.SeriesChange
            AddHandler(ByVal param0 As ChartEvents_SeriesChangeEventHandler)
                SyncLock Me
                    ' SeriesChange handlers share the same lazy connection and lock as every other
                    ' event.
                    If m_ConnectionPoint Is Nothing Then
                        Init()
                    End If

                    '''*******************************************************************
                    ''' Helper
                    '''*******************************************************************
                    Dim res As Integer = 0
                    Dim EventSink As New ChartEvents_SinkHelper
                    m_ConnectionPoint.Advise(EventSink, res)
                    ' The cookie from this Advise stays with this sink for its whole time in the
                    ' list.
                    EventSink.m_dwCookie = res
                    ' Only SeriesChange removals look at this field.
                    EventSink.m_SeriesChangeDelegate = param0
                    m_aEventSinkHelpers.Add(EventSink)
                    '''*******************************************************************
                End SyncLock
            End AddHandler

            RemoveHandler(ByVal param0 As ChartEvents_SeriesChangeEventHandler)
                SyncLock Me
                    If Not m_aEventSinkHelpers Is Nothing Then
                        Dim Count As Integer = m_aEventSinkHelpers.Count
                        Dim Index As Integer = 0
                        If 0 < Count Then
                            Do
                                '''*******************************************************************
                                ''' Helper
                                '''*******************************************************************
                                Dim EventSink As ChartEvents_SinkHelper = CType(m_aEventSinkHelpers(Index), ChartEvents_SinkHelper)
                                If Not EventSink.m_SeriesChangeDelegate Is Nothing Then
                                    ' Matching needs a delegate with the same target and method as
                                    ' one passed to AddHandler for SeriesChange.
                                    If EventSink.m_SeriesChangeDelegate.Equals(param0) Then
                                        m_aEventSinkHelpers.RemoveAt(Index)
                                        m_ConnectionPoint.Unadvise(EventSink.m_dwCookie)
                                        ' Other subscriptions remaining keep the connection point
                                        ' alive and the list in place.
                                        If 1 < Count Then
                                            Exit Do
                                        Else
                                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint)
                                            m_ConnectionPoint = Nothing
                                            m_aEventSinkHelpers = Nothing
                                            Exit Do
                                        End If
                                    End If
                                End If

                                Index = (Index + 1)
                            Loop While Index < Count
                        End If
                    End If
                End SyncLock
            End RemoveHandler

            RaiseEvent(ByVal SeriesIndex As Integer, ByVal PointIndex As Integer)
            End RaiseEvent
        End Event

        '''***************************************************************************
        ''' Event: Calculate
        '''***************************************************************************
        Public Custom Event Calculate As ChartEvents_CalculateEventHandler Implements ChartEvents_Event.Calculate
            AddHandler(ByVal param0 As ChartEvents_CalculateEventHandler)
                SyncLock Me
                    ' Calculate uses the same first-subscription rule as the other events.
                    If m_ConnectionPoint Is Nothing Then
                        Init()
                    End If

                    '''*******************************************************************
                    ''' Helper
                    '''*******************************************************************
                    Dim res As Integer = 0
                    Dim EventSink As New ChartEvents_SinkHelper
                    m_ConnectionPoint.Advise(EventSink, res)
                    EventSink.m_dwCookie = res
                    ' The Calculate field is the only one set on this sink.
                    EventSink.m_CalculateDelegate = param0
                    m_aEventSinkHelpers.Add(EventSink)
                    '''*******************************************************************
                End SyncLock
            End AddHandler

            RemoveHandler(ByVal param0 As ChartEvents_CalculateEventHandler)
                SyncLock Me
                    If Not m_aEventSinkHelpers Is Nothing Then
                        ' The pre-removal count includes sinks from every event on this provider.
                        Dim Count As Integer = m_aEventSinkHelpers.Count
                        Dim Index As Integer = 0
                        If 0 < Count Then
                            Do
                                '''*******************************************************************
                                ''' Helper
                                '''*******************************************************************
                                Dim EventSink As ChartEvents_SinkHelper = CType(m_aEventSinkHelpers(Index), ChartEvents_SinkHelper)
                                If Not EventSink.m_CalculateDelegate Is Nothing Then
                                    ' A Calculate handler not present in the list leaves the scan
                                    ' with no change.
                                    If EventSink.m_CalculateDelegate.Equals(param0) Then
                                        m_aEventSinkHelpers.RemoveAt(Index)
                                        m_ConnectionPoint.Unadvise(EventSink.m_dwCookie)
                                        If 1 < Count Then
                                            Exit Do
                                        Else
                                            ' Releasing on the last removal means no connection
                                            ' point is held while no handler of any event is
                                            ' attached.
                                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint)
                                            m_ConnectionPoint = Nothing
                                            m_aEventSinkHelpers = Nothing
                                            Exit Do
                                        End If
                                    End If
                                End If

                                Index = (Index + 1)
                            Loop While Index < Count
                        End If
                    End If
                End SyncLock
            End RemoveHandler

            RaiseEvent()
            End RaiseEvent
        End Event

        ''' <summary>
        ''' Dispose runs Finalize on this instance and then asks the runtime not to finalize it
        ''' later. Apart from that call, nothing here unadvises sinks or releases the connection
        ''' point.
        ''' </summary>
        Public Sub Dispose() Implements System.IDisposable.Dispose
            ' Finalize is called directly, so its work runs on the calling thread during Dispose
            ' rather than on the finalizer thread.
            Finalize()
            ' GC.SuppressFinalize comes after Finalize, so the runtime does not call the finalizer
            ' again when it collects the instance.
            GC.SuppressFinalize(Me)
        End Sub

    End Class 'ChartEvents_EventProvider
End Namespace
