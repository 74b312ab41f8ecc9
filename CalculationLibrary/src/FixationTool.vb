<Serializable>
Public Class FixationTool
    Implements IFixationTool

    Public Sub New(Name As String, BasicSettingsTimeInMinutesPerTool As Double, FixationTimeInMinutesPerTool As Double)
        Me.Name = Name
        Me.BasicSettingsTimeInMinutesPerTool = BasicSettingsTimeInMinutesPerTool
        Me.FixationTimeInMinutesPerTool = FixationTimeInMinutesPerTool
    End Sub

    Public Property Name As String Implements IFixationTool.Name
    Public Property BasicSettingsTimeInMinutesPerTool As Double Implements IFixationTool.BasicSettingsTimeInMinutesPerTool
    Public Property FixationTimeInMinutesPerTool As Double Implements IFixationTool.FixationTimeInMinutesPerTool
End Class
