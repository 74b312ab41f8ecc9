''' <summary>
''' The figures of a configuration at the moment the offer was taken; later edits of the
''' configuration leave it as it is.
''' </summary>
<Serializable>
Public Class ActualOfferCalculation

    Public Sub New(Configuration As IConfiguration)
        ItemCount = Configuration.ItemCount
        MaterialPrice = Configuration.GetActualMaterialPrice()
        SurfacePrice = Configuration.GetActualSurfacePrice()
        PricePerItem = Configuration.TotalPricePerItem
        TotalPrice = Configuration.PriceForAllItems
        WorkingTimePerItemInMinutes = Configuration.EstimatedTimeInMinutesPerItem
        TotalWorkingTimeInHours = Configuration.EstimatedTotalProcessTimeInHours
    End Sub

    Public ReadOnly Property ItemCount As Integer
    Public ReadOnly Property MaterialPrice As Double
    Public ReadOnly Property SurfacePrice As Double
    Public ReadOnly Property PricePerItem As Double
    Public ReadOnly Property TotalPrice As Double
    Public ReadOnly Property WorkingTimePerItemInMinutes As Double
    Public ReadOnly Property TotalWorkingTimeInHours As Double
End Class
