Imports CalculationLibrary

''' <summary>
''' An entry of the material combo box: Name is shown, Material is the value handed to the
''' configuration.
''' </summary>
Public Class MaterialProxy

    Public Sub New(Material As IMaterial)
        Me.Material = Material
    End Sub

    Public ReadOnly Property Material As IMaterial

    Public ReadOnly Property Name As String
        Get
            Return Material.Name
        End Get
    End Property
End Class
