''' <summary>
''' Raises one position command and prints what its handler gets.
''' </summary>
Module Program
    Event PositionCommand As PositionCommandEventHandler

    Sub Main()
        AddHandler PositionCommand, Sub(sender, e) Console.WriteLine("Channel {0} to position {1}", e.ChannelId, e.Position)
        RaiseEvent PositionCommand(Nothing, New PscEventArgs(4, 1250))
    End Sub
End Module
