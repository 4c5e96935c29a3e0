' Collects AxMMControl instances into one control array, so a form can reach them by a Short index
' and handle their events in one place. The class is built on the VB6 compatibility BaseOcxArray,
' which keeps the map from controls to indices; the methods here narrow its untyped calls to
' AxMMControl. As an extender provider it gives each AxMMControl an Index property in the
' designer, backed by GetIndex, SetIndex, ShouldSerializeIndex and ResetIndex. When a control is
' hooked up, HookUpControlEvents attaches private Handle methods to that control's events, and
' each Handle method raises the same event from the array with the original sender and arguments.
' A control is only wired for the events that already have a subscriber on the array at the moment
' it is hooked up.
Option Strict Off
Option Explicit On

Imports AxMCI



''' <summary>
''' ProvideProperty makes the designer show an Index property on each AxMMControl that CanExtend
''' accepts. The designer finds the accessors by name, so GetIndex, SetIndex, ShouldSerializeIndex
''' and ResetIndex must keep those names and take the control as their first argument.
''' </summary>
<System.ComponentModel.ProvideProperty("Index", GetType(AxMMControl))> _
Public Class AxMMControlArray
    Inherits Microsoft.VisualBasic.Compatibility.VB6.BaseOcxArray
    Implements System.ComponentModel.IExtenderProvider


    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Designer-generated code normally uses this overload, passing the form's components container
    ''' on to the base class; the parameterless one above is for code that builds the array itself.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyBase.New(Container)
    End Sub

    ''' <summary>
    ''' Hidden from IntelliSense because the designer is its caller. Only AxMMControl targets reach
    ''' the base check; for any other object the function ends without a Return, so Visual Basic
    ''' returns the default False and the Index property is not offered on it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function CanExtend(ByVal target As Object) As Boolean Implements System.ComponentModel.IExtenderProvider.CanExtend
        If (TypeOf target Is AxMMControl) Then
            Return Me.BaseCanExtend(target)
        End If
    End Function

    ''' <summary>
    ''' Returns the Short index the base class holds for this control. An event subscriber can pass
    ''' the sender it receives here to learn which element of the array raised the event.
    ''' </summary>
    Public Function GetIndex(ByVal o As AxMMControl) As Short
        GetIndex = BaseGetIndex(o)
    End Function

    ''' <summary>
    ''' Designer-generated code calls this to place a control in the array under the given index;
    ''' the base class keeps the mapping, and Item and GetIndex read it back.
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub SetIndex(ByVal o As AxMMControl, ByVal Index As Short)
        BaseSetIndex(o, Index)
    End Sub

    ''' <summary>
    ''' Designer naming convention: when this returns True the designer writes the Index value into
    ''' the form's code. The decision is left to the base class.
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function ShouldSerializeIndex(ByVal o As AxMMControl) As Boolean
        ShouldSerializeIndex = BaseShouldSerializeIndex(o)
    End Function

    ''' <summary>
    ''' Designer naming convention for the Reset command on the Index property in the property grid;
    ''' the base class decides what the reset value is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub ResetIndex(ByVal o As AxMMControl)
        BaseResetIndex(o)
    End Sub

    ''' <summary>
    ''' Declared Default so that code can write arr(2) as with a VB6 control array. BaseGetItem
    ''' returns Object, and CType casts it to AxMMControl, so an element of another type would raise
    ''' InvalidCastException here.
    ''' </summary>
    Public Overloads Default ReadOnly Property Item(ByVal Index As Short) As AxMMControl
        Get
            Item = CType(BaseGetItem(Index), AxMMControl)
        End Get
    End Property

    ''' <summary>
    ''' Tells the base class which control type this array holds.
    ''' </summary>
    Protected Overrides Function GetControlInstanceType() As System.Type
        Return GetType(AxMMControl)
    End Function

    ''' <summary>
    ''' The base class calls this with a control it is taking into the array. Each If tests the
    ''' hidden field that Visual Basic generates for a Public Event, named after the event with
    ''' Event appended, and that field is Nothing until a handler is added to the array's event. A
    ''' control is therefore subscribed only for events that already have array subscribers, and a
    ''' handler added to the array later does not reach controls that were hooked up earlier.
    ''' Subscribe to the array's events before controls are placed in it.
    ''' </summary>
    Protected Overrides Sub HookUpControlEvents(ByVal o As Object)
        ' The cast comes before the base call, so an object that is not an AxMMControl raises
        ' InvalidCastException before any hook-up is done.
        Dim ctl As AxMMControl = CType(o, AxMMControl)
        MyBase.HookUpControlEvents(o)
        ' Done is the first of the forwarded events; HandleDone raises the array's own Done event
        ' with the same sender and arguments.
        If Not (DoneEvent Is Nothing) Then
            AddHandler ctl.Done, New AxMCI.DmciEvents_DoneEventHandler(AddressOf Me.HandleDone)
        End If
        If Not (BackClickEvent Is Nothing) Then
            AddHandler ctl.BackClick, New AxMCI.DmciEvents_BackClickEventHandler(AddressOf Me.HandleBackClick)
        End If
        If Not (PrevClickEvent Is Nothing) Then
            AddHandler ctl.PrevClick, New AxMCI.DmciEvents_PrevClickEventHandler(AddressOf Me.HandlePrevClick)
        End If
        If Not (NextClickEvent Is Nothing) Then
            AddHandler ctl.NextClick, New AxMCI.DmciEvents_NextClickEventHandler(AddressOf Me.HandleNextClick)
        End If
        If Not (PlayClickEvent Is Nothing) Then
            AddHandler ctl.PlayClick, New AxMCI.DmciEvents_PlayClickEventHandler(AddressOf Me.HandlePlayClick)
        End If
        If Not (PauseClickEvent Is Nothing) Then
            AddHandler ctl.PauseClick, New AxMCI.DmciEvents_PauseClickEventHandler(AddressOf Me.HandlePauseClick)
        End If
        If Not (StepClickEvent Is Nothing) Then
            AddHandler ctl.StepClick, New AxMCI.DmciEvents_StepClickEventHandler(AddressOf Me.HandleStepClick)
        End If
        If Not (StopClickEvent Is Nothing) Then
            AddHandler ctl.StopClick, New AxMCI.DmciEvents_StopClickEventHandler(AddressOf Me.HandleStopClick)
        End If
        If Not (RecordClickEvent Is Nothing) Then
            AddHandler ctl.RecordClick, New AxMCI.DmciEvents_RecordClickEventHandler(AddressOf Me.HandleRecordClick)
        End If
        If Not (EjectClickEvent Is Nothing) Then
            AddHandler ctl.EjectClick, New AxMCI.DmciEvents_EjectClickEventHandler(AddressOf Me.HandleEjectClick)
        End If
        ' The focus events of the single buttons carry no data, so they use the plain
        ' System.EventHandler instead of an AxMCI handler type.
        If Not (PrevGotFocusEvent Is Nothing) Then
            AddHandler ctl.PrevGotFocus, New System.EventHandler(AddressOf Me.HandlePrevGotFocus)
        End If
        If Not (PrevLostFocusEvent Is Nothing) Then
            AddHandler ctl.PrevLostFocus, New System.EventHandler(AddressOf Me.HandlePrevLostFocus)
        End If
        If Not (NextGotFocusEvent Is Nothing) Then
            AddHandler ctl.NextGotFocus, New System.EventHandler(AddressOf Me.HandleNextGotFocus)
        End If
        If Not (NextLostFocusEvent Is Nothing) Then
            AddHandler ctl.NextLostFocus, New System.EventHandler(AddressOf Me.HandleNextLostFocus)
        End If
        If Not (PlayGotFocusEvent Is Nothing) Then
            AddHandler ctl.PlayGotFocus, New System.EventHandler(AddressOf Me.HandlePlayGotFocus)
        End If
        If Not (PlayLostFocusEvent Is Nothing) Then
            AddHandler ctl.PlayLostFocus, New System.EventHandler(AddressOf Me.HandlePlayLostFocus)
        End If
        If Not (PauseGotFocusEvent Is Nothing) Then
            AddHandler ctl.PauseGotFocus, New System.EventHandler(AddressOf Me.HandlePauseGotFocus)
        End If
        If Not (PauseLostFocusEvent Is Nothing) Then
            AddHandler ctl.PauseLostFocus, New System.EventHandler(AddressOf Me.HandlePauseLostFocus)
        End If
        If Not (BackGotFocusEvent Is Nothing) Then
            AddHandler ctl.BackGotFocus, New System.EventHandler(AddressOf Me.HandleBackGotFocus)
        End If
        If Not (BackLostFocusEvent Is Nothing) Then
            AddHandler ctl.BackLostFocus, New System.EventHandler(AddressOf Me.HandleBackLostFocus)
        End If
        If Not (StepGotFocusEvent Is Nothing) Then
            AddHandler ctl.StepGotFocus, New System.EventHandler(AddressOf Me.HandleStepGotFocus)
        End If
        If Not (StepLostFocusEvent Is Nothing) Then
            AddHandler ctl.StepLostFocus, New System.EventHandler(AddressOf Me.HandleStepLostFocus)
        End If
        ' StopLostFocus is checked before StopGotFocus, the reverse of the other pairs; each If
        ' stands alone, so the order of the blocks has no effect.
        If Not (StopLostFocusEvent Is Nothing) Then
            AddHandler ctl.StopLostFocus, New System.EventHandler(AddressOf Me.HandleStopLostFocus)
        End If
        If Not (StopGotFocusEvent Is Nothing) Then
            AddHandler ctl.StopGotFocus, New System.EventHandler(AddressOf Me.HandleStopGotFocus)
        End If
        If Not (RecordGotFocusEvent Is Nothing) Then
            AddHandler ctl.RecordGotFocus, New System.EventHandler(AddressOf Me.HandleRecordGotFocus)
        End If
        If Not (RecordLostFocusEvent Is Nothing) Then
            AddHandler ctl.RecordLostFocus, New System.EventHandler(AddressOf Me.HandleRecordLostFocus)
        End If
        If Not (EjectGotFocusEvent Is Nothing) Then
            AddHandler ctl.EjectGotFocus, New System.EventHandler(AddressOf Me.HandleEjectGotFocus)
        End If
        If Not (EjectLostFocusEvent Is Nothing) Then
            AddHandler ctl.EjectLostFocus, New System.EventHandler(AddressOf Me.HandleEjectLostFocus)
        End If
        ' StatusUpdate also carries only EventArgs and uses System.EventHandler.
        If Not (StatusUpdateEvent Is Nothing) Then
            AddHandler ctl.StatusUpdate, New System.EventHandler(AddressOf Me.HandleStatusUpdate)
        End If
        ' Each Completed event has its own handler and argument types from AxMCI, so each needs
        ' its own Handle method; one shared method would not match every delegate.
        If Not (NextCompletedEvent Is Nothing) Then
            AddHandler ctl.NextCompleted, New AxMCI.DmciEvents_NextCompletedEventHandler(AddressOf Me.HandleNextCompleted)
        End If
        If Not (PlayCompletedEvent Is Nothing) Then
            AddHandler ctl.PlayCompleted, New AxMCI.DmciEvents_PlayCompletedEventHandler(AddressOf Me.HandlePlayCompleted)
        End If
        If Not (PauseCompletedEvent Is Nothing) Then
            AddHandler ctl.PauseCompleted, New AxMCI.DmciEvents_PauseCompletedEventHandler(AddressOf Me.HandlePauseCompleted)
        End If
        If Not (BackCompletedEvent Is Nothing) Then
            AddHandler ctl.BackCompleted, New AxMCI.DmciEvents_BackCompletedEventHandler(AddressOf Me.HandleBackCompleted)
        End If
        If Not (StepCompletedEvent Is Nothing) Then
            AddHandler ctl.StepCompleted, New AxMCI.DmciEvents_StepCompletedEventHandler(AddressOf Me.HandleStepCompleted)
        End If
        If Not (StopCompletedEvent Is Nothing) Then
            AddHandler ctl.StopCompleted, New AxMCI.DmciEvents_StopCompletedEventHandler(AddressOf Me.HandleStopCompleted)
        End If
        If Not (RecordCompletedEvent Is Nothing) Then
            AddHandler ctl.RecordCompleted, New AxMCI.DmciEvents_RecordCompletedEventHandler(AddressOf Me.HandleRecordCompleted)
        End If
        If Not (EjectCompletedEvent Is Nothing) Then
            AddHandler ctl.EjectCompleted, New AxMCI.DmciEvents_EjectCompletedEventHandler(AddressOf Me.HandleEjectCompleted)
        End If
        If Not (PrevCompletedEvent Is Nothing) Then
            AddHandler ctl.PrevCompleted, New AxMCI.DmciEvents_PrevCompletedEventHandler(AddressOf Me.HandlePrevCompleted)
        End If
        ' The OLE drag-and-drop events are wired the same way as the rest, with a handler type of
        ' their own from AxMCI for each event.
        If Not (OLEStartDragEvent Is Nothing) Then
            AddHandler ctl.OLEStartDrag, New AxMCI.DmciEvents_OLEStartDragEventHandler(AddressOf Me.HandleOLEStartDrag)
        End If
        If Not (OLEGiveFeedbackEvent Is Nothing) Then
            AddHandler ctl.OLEGiveFeedback, New AxMCI.DmciEvents_OLEGiveFeedbackEventHandler(AddressOf Me.HandleOLEGiveFeedback)
        End If
        If Not (OLESetDataEvent Is Nothing) Then
            AddHandler ctl.OLESetData, New AxMCI.DmciEvents_OLESetDataEventHandler(AddressOf Me.HandleOLESetData)
        End If
        If Not (OLECompleteDragEvent Is Nothing) Then
            AddHandler ctl.OLECompleteDrag, New AxMCI.DmciEvents_OLECompleteDragEventHandler(AddressOf Me.HandleOLECompleteDrag)
        End If
        If Not (OLEDragOverEvent Is Nothing) Then
            AddHandler ctl.OLEDragOver, New AxMCI.DmciEvents_OLEDragOverEventHandler(AddressOf Me.HandleOLEDragOver)
        End If
        If Not (OLEDragDropEvent Is Nothing) Then
            AddHandler ctl.OLEDragDrop, New AxMCI.DmciEvents_OLEDragDropEventHandler(AddressOf Me.HandleOLEDragDrop)
        End If
    End Sub

    ''' <summary>
    ''' These are the events that users of the array subscribe to. Each signature matches the event
    ''' of the same name on AxMMControl, so its Handle method can raise it with the values it
    ''' receives, and each declaration creates the hidden field that HookUpControlEvents tests.
    ''' </summary>
    Public Event Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent)
    Public Event BackClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_BackClickEvent)
    Public Event PrevClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_PrevClickEvent)
    Public Event NextClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_NextClickEvent)
    Public Event PlayClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_PlayClickEvent)
    Public Event PauseClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_PauseClickEvent)
    Public Event StepClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_StepClickEvent)
    Public Event StopClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_StopClickEvent)
    Public Event RecordClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_RecordClickEvent)
    Public Event EjectClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_EjectClickEvent)
    ''' <summary>
    ''' The focus event declarations use System.EventArgs, matching the System.EventHandler
    ''' delegates used for them in HookUpControlEvents.
    ''' </summary>
    Public Event PrevGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event PrevLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event NextGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event NextLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event PlayGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event PlayLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event PauseGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event PauseLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event BackGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event BackLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event StepGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event StepLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event StopLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event StopGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event RecordGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event RecordLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event EjectGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event EjectLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event StatusUpdate(ByVal sender As System.Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' The Completed event declarations use the matching AxMCI argument types, so subscribers see
    ''' the same type the control raised.
    ''' </summary>
    Public Event NextCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_NextCompletedEvent)
    Public Event PlayCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_PlayCompletedEvent)
    Public Event PauseCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_PauseCompletedEvent)
    Public Event BackCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_BackCompletedEvent)
    Public Event StepCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_StepCompletedEvent)
    Public Event StopCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_StopCompletedEvent)
    Public Event RecordCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_RecordCompletedEvent)
    Public Event EjectCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_EjectCompletedEvent)
    Public Event PrevCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_PrevCompletedEvent)
    ''' <summary>
    ''' The OLE drag-and-drop event declarations also keep the control's own argument types.
    ''' </summary>
    Public Event OLEStartDrag(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_OLEStartDragEvent)
    Public Event OLEGiveFeedback(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_OLEGiveFeedbackEvent)
    Public Event OLESetData(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_OLESetDataEvent)
    Public Event OLECompleteDrag(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_OLECompleteDragEvent)
    Public Event OLEDragOver(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_OLEDragOverEvent)
    Public Event OLEDragDrop(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_OLEDragDropEvent)

    ''' <summary>
    ''' Each Handle method passes sender and e on as received, so the sender is the single control
    ''' that raised the event and not the array; subscribers call GetIndex on it to find the
    ''' element. RaiseEvent does nothing when the array event has no subscribers.
    ''' </summary>
    Private Sub HandleDone(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent)
        RaiseEvent Done(sender, e)
    End Sub
    Private Sub HandleBackClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_BackClickEvent)
        RaiseEvent BackClick(sender, e)
    End Sub
    Private Sub HandlePrevClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_PrevClickEvent)
        RaiseEvent PrevClick(sender, e)
    End Sub
    Private Sub HandleNextClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_NextClickEvent)
        RaiseEvent NextClick(sender, e)
    End Sub
    Private Sub HandlePlayClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_PlayClickEvent)
        RaiseEvent PlayClick(sender, e)
    End Sub
    Private Sub HandlePauseClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_PauseClickEvent)
        RaiseEvent PauseClick(sender, e)
    End Sub
    Private Sub HandleStepClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_StepClickEvent)
        RaiseEvent StepClick(sender, e)
    End Sub
    Private Sub HandleStopClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_StopClickEvent)
        RaiseEvent StopClick(sender, e)
    End Sub
    Private Sub HandleRecordClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_RecordClickEvent)
        RaiseEvent RecordClick(sender, e)
    End Sub
    Private Sub HandleEjectClick(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_EjectClickEvent)
        RaiseEvent EjectClick(sender, e)
    End Sub
    ''' <summary>
    ''' The focus forwarders follow the same pattern, passing the System.EventArgs object on as it
    ''' came from the control.
    ''' </summary>
    Private Sub HandlePrevGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent PrevGotFocus(sender, e)
    End Sub
    Private Sub HandlePrevLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent PrevLostFocus(sender, e)
    End Sub
    Private Sub HandleNextGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent NextGotFocus(sender, e)
    End Sub
    Private Sub HandleNextLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent NextLostFocus(sender, e)
    End Sub
    Private Sub HandlePlayGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent PlayGotFocus(sender, e)
    End Sub
    Private Sub HandlePlayLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent PlayLostFocus(sender, e)
    End Sub
    Private Sub HandlePauseGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent PauseGotFocus(sender, e)
    End Sub
    Private Sub HandlePauseLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent PauseLostFocus(sender, e)
    End Sub
    Private Sub HandleBackGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent BackGotFocus(sender, e)
    End Sub
    Private Sub HandleBackLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent BackLostFocus(sender, e)
    End Sub
    Private Sub HandleStepGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent StepGotFocus(sender, e)
    End Sub
    Private Sub HandleStepLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent StepLostFocus(sender, e)
    End Sub
    Private Sub HandleStopLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent StopLostFocus(sender, e)
    End Sub
    Private Sub HandleStopGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent StopGotFocus(sender, e)
    End Sub
    Private Sub HandleRecordGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent RecordGotFocus(sender, e)
    End Sub
    Private Sub HandleRecordLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent RecordLostFocus(sender, e)
    End Sub
    Private Sub HandleEjectGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent EjectGotFocus(sender, e)
    End Sub
    Private Sub HandleEjectLostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent EjectLostFocus(sender, e)
    End Sub
    ''' <summary>
    ''' StatusUpdate is forwarded the same way; the array adds nothing of its own, so every
    ''' subscriber sees exactly what the control sent.
    ''' </summary>
    Private Sub HandleStatusUpdate(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent StatusUpdate(sender, e)
    End Sub
    ''' <summary>
    ''' The Completed forwarders raise the array event with the AxMCI argument object as received
    ''' from the control.
    ''' </summary>
    Private Sub HandleNextCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_NextCompletedEvent)
        RaiseEvent NextCompleted(sender, e)
    End Sub
    Private Sub HandlePlayCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_PlayCompletedEvent)
        RaiseEvent PlayCompleted(sender, e)
    End Sub
    Private Sub HandlePauseCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_PauseCompletedEvent)
        RaiseEvent PauseCompleted(sender, e)
    End Sub
    Private Sub HandleBackCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_BackCompletedEvent)
        RaiseEvent BackCompleted(sender, e)
    End Sub
    Private Sub HandleStepCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_StepCompletedEvent)
        RaiseEvent StepCompleted(sender, e)
    End Sub
    Private Sub HandleStopCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_StopCompletedEvent)
        RaiseEvent StopCompleted(sender, e)
    End Sub
    Private Sub HandleRecordCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_RecordCompletedEvent)
        RaiseEvent RecordCompleted(sender, e)
    End Sub
    Private Sub HandleEjectCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_EjectCompletedEvent)
        RaiseEvent EjectCompleted(sender, e)
    End Sub
    Private Sub HandlePrevCompleted(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_PrevCompletedEvent)
        RaiseEvent PrevCompleted(sender, e)
    End Sub
    ''' <summary>
    ''' The OLE forwarders raise the array events with the control's argument objects as received,
    ''' so subscribers read the same fields the control filled in.
    ''' </summary>
    Private Sub HandleOLEStartDrag(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_OLEStartDragEvent)
        RaiseEvent OLEStartDrag(sender, e)
    End Sub
    Private Sub HandleOLEGiveFeedback(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_OLEGiveFeedbackEvent)
        RaiseEvent OLEGiveFeedback(sender, e)
    End Sub
    Private Sub HandleOLESetData(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_OLESetDataEvent)
        RaiseEvent OLESetData(sender, e)
    End Sub
    Private Sub HandleOLECompleteDrag(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_OLECompleteDragEvent)
        RaiseEvent OLECompleteDrag(sender, e)
    End Sub
    Private Sub HandleOLEDragOver(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_OLEDragOverEvent)
        RaiseEvent OLEDragOver(sender, e)
    End Sub
    ''' <summary>
    ''' OLEDragDrop is the last of the forwarded events. Forwarding another control event takes
    ''' three matching parts: a Public Event declaration above, a Handle method like this one, and
    ''' an If block in HookUpControlEvents that attaches it.
    ''' </summary>
    Private Sub HandleOLEDragDrop(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_OLEDragDropEvent)
        RaiseEvent OLEDragDrop(sender, e)
    End Sub
End Class
