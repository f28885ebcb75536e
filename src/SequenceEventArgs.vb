''' <summary>
''' Sequence readback arrives as SequenceEventArgs, typed rather than plain EventArgs.
''' </summary>
Public Delegate Sub RecordSetEventHandler(ByVal sender As Object, ByVal e As SequenceEventArgs)
