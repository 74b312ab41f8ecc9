''' <summary>
''' A fixation tool as used by one configuration: the tool's own values, plus how often it is set
''' up and how often each item is fixed in it.
''' </summary>
<Serializable>
Public Class FixationToolInConfiguration
    Implements IFixationTool

    Private ReadOnly Tool As IFixationTool

    Public Sub New(Tool As IFixationTool, BasicSettingsCount As Integer, FixationCountPerItem As Integer)
        Me.Tool = Tool
        Me.BasicSettingsCount = BasicSettingsCount
        Me.FixationCountPerItem = FixationCountPerItem
    End Sub

    Public Property BasicSettingsCount As Integer
    Public Property FixationCountPerItem As Integer

    Public Property Name As String Implements IFixationTool.Name
        Get
            Return Tool.Name
        End Get
        Set(value As String)
            Tool.Name = value
        End Set
    End Property

    Public Property BasicSettingsTimeInMinutesPerTool As Double Implements IFixationTool.BasicSettingsTimeInMinutesPerTool
        Get
            Return Tool.BasicSettingsTimeInMinutesPerTool
        End Get
        Set(value As Double)
            Tool.BasicSettingsTimeInMinutesPerTool = value
        End Set
    End Property

    Public Property FixationTimeInMinutesPerTool As Double Implements IFixationTool.FixationTimeInMinutesPerTool
        Get
            Return Tool.FixationTimeInMinutesPerTool
        End Get
        Set(value As Double)
            Tool.FixationTimeInMinutesPerTool = value
        End Set
    End Property
End Class
