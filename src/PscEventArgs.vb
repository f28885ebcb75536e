''' <summary>
''' Handlers receive a typed PscEventArgs, so no cast from EventArgs is needed.
''' </summary>
Public Delegate Sub PositionCommandEventHandler(ByVal sender As Object, ByVal e As PscEventArgs)
