<Serializable>
Public Class ProcessingTime
    Implements IProcessingTime

    Public Sub New(PieceID As Integer, TimeFactor As Double)
        Me.PieceID = PieceID
        Me.TimeFactor = TimeFactor
    End Sub

    ''' <summary>
    ''' Public, so that a grid bound to a list of these finds the columns under Mono too, which
    ''' reads the properties of the items rather than of the list's interface type.
    ''' </summary>
    Public Property PieceID As Integer Implements IProcessingTime.PieceID
    Public Property TimeFactor As Double Implements IProcessingTime.TimeFactor
End Class
