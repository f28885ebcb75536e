''' <summary>
''' The positions of a sequence, in the order they were read back.
''' </summary>
Public Class SequenceEventArgs
    Inherits EventArgs

    Public Sub New(ByVal positions() As Integer)
        Me.Positions = positions
    End Sub

    Public ReadOnly Property Positions() As Integer()
End Class

''' <summary>
''' Sequence readback arrives as SequenceEventArgs, typed rather than plain EventArgs.
''' </summary>
Public Delegate Sub RecordSetEventHandler(ByVal sender As Object, ByVal e As SequenceEventArgs)
