''' <summary>
''' Interface for presenting the average processing time for specfic piece 
''' </summary>
Public Interface IProcessingTime
    ''' <summary>
    ''' Nothing here keeps PieceID unique across a list of entries.
    ''' </summary>
    Property PieceID As Integer

    ''' <summary>
    ''' Factor in % for the average processing time for a specific piece 
    ''' </summary>
    Property TimeFactor As Double
End Interface
