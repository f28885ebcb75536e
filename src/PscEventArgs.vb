''' <summary>
''' A position command: move channel ChannelId to Position.
''' </summary>
Public Class PscEventArgs
    Inherits EventArgs

    Public Sub New(ByVal channelId As Integer, ByVal position As Integer)
        Me.ChannelId = channelId
        Me.Position = position
    End Sub

    Public ReadOnly Property ChannelId() As Integer
    Public ReadOnly Property Position() As Integer
End Class

''' <summary>
''' Handlers receive a typed PscEventArgs, so no cast from EventArgs is needed.
''' </summary>
Public Delegate Sub PositionCommandEventHandler(ByVal sender As Object, ByVal e As PscEventArgs)
