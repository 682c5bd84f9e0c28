Imports AxACTIVEX3DX3Lib

''' <summary>Job 18: the ActiveX 3D host control, as a caller uses it (there is no COM here, so no control stands behind it).</summary>
<TestFixture>
Public Class ActiveXTests

    <Test>
    Public Sub CommandsNeedTheControlAndItsEventsReachTheHostsHandlers()
        Dim view As New AxActiveX3DX3()
        Assert.Throws(Of AxHost.InvalidActiveXStateException)(Sub() view.Do("load scene.x3d"))
        Assert.Throws(Of AxHost.InvalidActiveXStateException)(Sub() view.Timer = True)

        ' The control's events come in through the sink, and go out from the host to its handlers.
        Dim heard As New List(Of String)
        Dim handler As AxACTIVEX3DX3Lib._DActiveX3DX3Events_Event3DXEventHandler = Sub(sender, e) heard.Add(If(sender Is view, "host: ", "other: ") & e.eventString)
        AddHandler view.Event3DX, handler
        Dim sink As New AxActiveX3DX3EventMulticaster(view)
        sink.Event3DX("loaded")
        RemoveHandler view.Event3DX, handler
        sink.Event3DX("after")
        Assert.That(heard, [Is].EqualTo({"host: loaded"}))
    End Sub
End Class
