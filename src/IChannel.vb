''' <summary>
''' Each setting pairs with a Changed event of plain EventHandler type, so handlers get no new value
''' and must read it from the sender.
''' </summary>
Interface IChannel
    ''' <summary>
    ''' Read-only, unlike PscId, so callers cannot reassign a channel's identity through this
    ''' interface.
    ''' </summary>
    ReadOnly Property ChannelId() As Integer
    Property PscId() As Integer
    Property Position() As Integer
    Property Delay() As Integer
    Property Ramp() As Integer
    Property Max() As Integer
    Property Min() As Integer
    Property Inverse() As Boolean

    ''' <summary>
    ''' Occures when the Crust cralwer report that it's position
    ''' had been changed.
    ''' </summary>
    Event PositionChanged As EventHandler

    ''' <summary>
    ''' Occures when the deley value for a specific channel is changed
    ''' </summary>
    Event DelayChanged As EventHandler

    ''' <summary>
    ''' Occures when the Ramp value for this channel has changed.
    ''' </summary>
    Event RampChanged As EventHandler

    ''' <summary>
    ''' Occures when the Max value for a specific channel is changed
    ''' </summary>
    Event MaxChanged As EventHandler

    ''' <summary>
    ''' Occures when  the Min  value is changed for this channel is changed.
    ''' </summary>
    Event MinChanged As EventHandler

    ''' <summary>
    ''' Occures when the inverse value for this channel is changed.
    ''' </summary>
    Event InverseChanged As EventHandler

    Event ChannelChanged As EventHandler

    ''' <summary>
    ''' Makes the channel begine moving
    ''' </summary>
    Sub move()


End Interface
