''' <summary>
''' The channel that a group event is about.
''' </summary>
Public Class PscChannelEventArgs
    Inherits EventArgs

    Public Sub New(ByVal channelId As Integer)
        Me.ChannelId = channelId
    End Sub

    Public ReadOnly Property ChannelId() As Integer
End Class

''' <summary>
''' Subscribers must take a PscChannelEventArgs second parameter, not plain EventArgs.
''' </summary>
Public Delegate Sub GroupEventHandler(ByVal sender As Object, ByVal e As PscChannelEventArgs)
