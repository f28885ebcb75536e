''' <summary>
''' Each delegate's event, raised with its args, reaches its handler with the values given.
''' </summary>
Public Class EventTests
    ''' <summary>
    ''' Declared on the test class so each test can attach and raise them itself; xUnit makes a
    ''' fresh instance per test, so handlers never carry over.
    ''' </summary>
    Event PositionCommand As PositionCommandEventHandler
    Event Group As GroupEventHandler
    Event RecordSet As RecordSetEventHandler

    <Fact>
    Public Sub PositionCommandCarriesChannelAndPosition()
        ' Stays Nothing if the handler never runs, and the asserts then fail on a null reference.
        Dim got As PscEventArgs = Nothing
        AddHandler PositionCommand, Sub(sender, e) got = e
        RaiseEvent PositionCommand(Me, New PscEventArgs(4, 1250))
        Assert.Equal(4, got.ChannelId)
        Assert.Equal(1250, got.Position)
    End Sub

    <Fact>
    Public Sub GroupCarriesChannel()
        Dim got As PscChannelEventArgs = Nothing
        AddHandler Group, Sub(sender, e) got = e
        RaiseEvent Group(Me, New PscChannelEventArgs(17))
        Assert.Equal(17, got.ChannelId)
    End Sub

    <Fact>
    Public Sub RecordSetCarriesPositionsInOrder()
        Dim got As SequenceEventArgs = Nothing
        AddHandler RecordSet, Sub(sender, e) got = e
        ' The repeated 750 checks that order and duplicates are kept, since Assert.Equal compares
        ' the sequences element by element.
        RaiseEvent RecordSet(Me, New SequenceEventArgs({500, 750, 1000, 750}))
        Assert.Equal({500, 750, 1000, 750}, got.Positions)
    End Sub
End Class
