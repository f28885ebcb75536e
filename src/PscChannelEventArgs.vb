''' <summary>
''' Subscribers must take a PscChannelEventArgs second parameter, not plain EventArgs.
''' </summary>
Public Delegate Sub GroupEventHandler(ByVal sender As Object, ByVal e As PscChannelEventArgs)
