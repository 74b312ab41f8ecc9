''' <summary>
''' Interface for representing a fixation tool used to support the processing material
''' </summary>
Public Interface IFixationTool
    ''' <summary>
    ''' Name of the fixation tool
    ''' </summary>
    Property Name As String


    ''' <summary>
    ''' Base time needed to setup the fixation tool for processing
    ''' </summary>
    Property BasicSettingsTimeInMinutesPerTool As Double

    ''' <summary>
    ''' Time needed to setup the material item into the fixation tool
    ''' </summary>
    Property FixationTimeInMinutesPerTool As Double

End Interface
