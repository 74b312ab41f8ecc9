''' <summary>
''' Interface for representing different kind of processable materials
''' </summary>
Public Interface IMaterial
    Property Name As String
    ''' <summary>
    ''' Density carries no unit in the contract, and no range is enforced.
    ''' </summary>
    Property Density As Double

End Interface
