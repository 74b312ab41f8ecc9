<Serializable>
Public Class ProcessingTime
    Implements IProcessingTime

    Public Sub New(PieceID As Integer, TimeFactor As Double)
        Me.PieceID = PieceID
        Me.TimeFactor = TimeFactor
    End Sub

    ''' <summary>
    ''' Members are private, so values are readable only through IProcessingTime.
    ''' </summary>
    Private Property PieceID As Integer Implements IProcessingTime.PieceID
    Private Property TimeFactor As Double Implements IProcessingTime.TimeFactor
End Class
