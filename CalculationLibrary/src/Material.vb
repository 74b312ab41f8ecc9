<Serializable>
Public Class Material
    Implements IMaterial

    Public Sub New(Name As String, Density As Double)
        Me.Name = Name
        Me.Density = Density
    End Sub

    Public Property Name As String Implements IMaterial.Name
    Public Property Density As Double Implements IMaterial.Density
End Class
