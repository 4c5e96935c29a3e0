Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices.ComTypes

' The interop libraries: their controls can't be hosted here, so the tests drive the
' event paths that connect a control to its listeners.
<TestFixture, Order(2)>
Public Class InteropLibrariesTests

    <Test>
    Public Sub AxGaugeMulticasterRaisesTheGaugeEventsWithTheirArguments()
        ' The control is created but never hosted; the multicaster turns calls on the GaugeLib
        ' event interface into the control's .NET events.
        Dim gauge As New AxGaugeLib.AxGauge()
        Dim changes As Integer = 0
        Dim down As AxGaugeLib._DGaugeEvents_MouseDownEvent = Nothing
        AddHandler gauge.Change, Sub(s, e) changes += 1
        AddHandler gauge.MouseDownEvent, Sub(s, e) down = e
        ' Cast to _DGaugeEvents, the interface on which the control's events arrive, so the test
        ' calls the multicaster as the control would.
        Dim sink As GaugeLib._DGaugeEvents = New AxGaugeLib.AxGaugeEventMulticaster(gauge)

        sink.Change()
        ' The arguments are button, shift, x and y, and each must arrive in its own field of the
        ' event arguments.
        sink.MouseDown(1, 2, 30, 40)
        sink.Click() ' no listener: nothing happens

        Assert.AreEqual(1, changes)
        Assert.AreEqual({1S, 2S, 30, 40}, {down.button, down.shift, down.x, down.y})
    End Sub

    <Test>
    Public Sub AxGaugeMulticasterHandsAChangedKeyBackToTheControl()
        Dim gauge As New AxGaugeLib.AxGauge()
        ' The listener overwrites keyAscii, so 97 goes in and 65 must come out.
        AddHandler gauge.KeyPressEvent, Sub(s, e) e.keyAscii = 65
        Dim key As Short = 97
        ' KeyPress takes its key ByRef, so the multicaster copies the listener's changed keyAscii
        ' back into the caller's variable.
        CType(New AxGaugeLib.AxGaugeEventMulticaster(gauge), GaugeLib._DGaugeEvents).KeyPress(key)
        Assert.AreEqual(65S, key)
    End Sub

    <Test>
    Public Sub SpinEventProviderDeliversSpinDownAndSpinUpToItsListeners()
        Dim control As New SpinControl()
        ' The provider wraps the test's connection point container; adding listeners makes it find
        ' the connection point and call Advise.
        Dim provider As Spin.ISpinCtrlEvents_Event = CreateSpinProvider(control)
        Dim got As New List(Of String)
        provider.add_SpinDown(Sub() got.Add("down"))
        provider.add_SpinUp(Sub() got.Add("up"))

        ' FindConnectionPoint records the interface ID it is asked for, and the provider must ask
        ' for ISpinCtrlEvents.
        Assert.AreEqual(GetType(Spin.ISpinCtrlEvents).GUID, control.AskedFor)
        ' Sinks holds what the provider passed to Advise, so calling their methods acts as the
        ' control firing its events.
        For Each sink As Spin.ISpinCtrlEvents In control.Sinks.Values
            sink.SpinDown()
            sink.SpinUp()
        Next

        ' Each listener ran exactly once, even though both methods were called on every sink, and
        ' in the order fired.
        Assert.AreEqual({"down", "up"}, got.ToArray())
    End Sub

    <Test>
    Public Sub SpinEventProviderUnadvisesTheListenerItRemoves()
        Dim control As New SpinControl()
        Dim provider As Spin.ISpinCtrlEvents_Event = CreateSpinProvider(control)
        ' This listener fails the test if it is ever called, so the final SpinDown proves that it
        ' was removed.
        Dim down As Spin.ISpinCtrlEvents_SpinDownEventHandler = Sub() Assert.Fail("removed")
        provider.add_SpinDown(down)
        ' The SpinUp listener keeps one sink advised, so removing SpinDown must leave exactly that
        ' one.
        provider.add_SpinUp(Sub() Return)
        provider.remove_SpinDown(down)

        Assert.AreEqual(1, control.Sinks.Count)
        ' The remaining sink gets SpinDown, which must not reach the removed handler.
        CType(control.Sinks.Values(0), Spin.ISpinCtrlEvents).SpinDown()
    End Sub

    ' The provider is the runtime's link between the control and its listeners, so it is internal.
    Private Shared Function CreateSpinProvider(ByVal control As Object) As Spin.ISpinCtrlEvents_Event
        ' The provider type is not public, so it is looked up by its name in the interop assembly.
        Dim t As Type = GetType(Spin.ISpinCtrlEvents).Assembly.GetType("Spin.ISpinCtrlEvents_EventProvider")
        ' NonPublic and Public together let CreateInstance reach the provider's non-public
        ' constructor, which takes the object offering the connection point.
        Return Activator.CreateInstance(t, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public, Nothing, {control}, Nothing)
    End Function

    ' The test's spin button: the connection point that the control offers its listeners.
    Private Class SpinControl
        Implements IConnectionPointContainer, IConnectionPoint

        Public AskedFor As Guid
        ''' <summary>
        ''' SortedList keyed by cookie keeps the sinks in the order they were advised, so Values(0)
        ''' is the earliest one still advised.
        ''' </summary>
        Public Sinks As New SortedList(Of Integer, Object)
        ''' <summary>
        ''' Cookies start at 1 and only grow, so a cookie is never handed out twice.
        ''' </summary>
        Private nextCookie As Integer = 1

        Public Sub FindConnectionPoint(ByRef riid As Guid, ByRef ppCP As IConnectionPoint) Implements IConnectionPointContainer.FindConnectionPoint
            AskedFor = riid
            ' The same object serves as both the container and its connection point, whatever
            ' interface ID is asked for.
            ppCP = Me
        End Sub

        Public Sub Advise(pUnkSink As Object, ByRef pdwCookie As Integer) Implements IConnectionPoint.Advise
            pdwCookie = nextCookie
            Sinks.Add(nextCookie, pUnkSink)
            nextCookie += 1
        End Sub

        ''' <summary>
        ''' Removes the sink by its cookie; SortedList.Remove does nothing for a cookie that is
        ''' absent.
        ''' </summary>
        Public Sub Unadvise(dwCookie As Integer) Implements IConnectionPoint.Unadvise
            Sinks.Remove(dwCookie)
        End Sub

        Public Sub EnumConnectionPoints(ByRef ppEnum As IEnumConnectionPoints) Implements IConnectionPointContainer.EnumConnectionPoints
            Throw New NotImplementedException()
        End Sub

        Public Sub GetConnectionInterface(ByRef pIID As Guid) Implements IConnectionPoint.GetConnectionInterface
            Throw New NotImplementedException()
        End Sub

        Public Sub GetConnectionPointContainer(ByRef ppCPC As IConnectionPointContainer) Implements IConnectionPoint.GetConnectionPointContainer
            Throw New NotImplementedException()
        End Sub

        Public Sub EnumConnections(ByRef ppEnum As IEnumConnections) Implements IConnectionPoint.EnumConnections
            Throw New NotImplementedException()
        End Sub
    End Class
End Class
