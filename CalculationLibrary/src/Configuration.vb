''' <summary>
''' A complete calculation. Calculate() works out the ReadOnly figures and keeps them until the
''' next call; the Get functions always work from the current values.
''' </summary>
<Serializable>
Public Class Configuration
    Implements IConfiguration

    Public Sub New(Name As String, Material As IMaterial)
        Me.Name = Name
        Me.Material = Material
        Reset()
    End Sub

    Public Property Name As String Implements IConfiguration.Name
    Public Property ItemCount As Integer Implements IConfiguration.ItemCount
    Public Property PricePerHour As Double Implements IConfiguration.PricePerHour
    Public Property UseForeignDeliveryService As Boolean Implements IConfiguration.UseForeignDeliveryService
    Public Property FixPriceForForeignDelivery As Double Implements IConfiguration.FixPriceForForeignDelivery
    Public Property UseOwnDeliveryService As Boolean Implements IConfiguration.UseOwnDeliveryService
    Public Property DeliveryDistanceInKM As Integer Implements IConfiguration.DeliveryDistanceInKM
    Public Property PricePerDeliveryKM As Double Implements IConfiguration.PricePerDeliveryKM
    Public Property StandardToolsCount As Integer Implements IConfiguration.StandardToolsCount
    Public Property SpecialToolsCount As Integer Implements IConfiguration.SpecialToolsCount
    Public Property StandardToolsTime As Double Implements IConfiguration.StandardToolsTime
    Public Property SpecialToolsTime As Double Implements IConfiguration.SpecialToolsTime
    Public Property AdditionalToolsPrice As Double Implements IConfiguration.AdditionalToolsPrice
    Public Property ProgrammingTimeInMinutes As Double Implements IConfiguration.ProgrammingTimeInMinutes
    Public Property ProcessingTimePerItemInMinutes As Double Implements IConfiguration.ProcessingTimePerItemInMinutes
    Public Property FinalProcessingTimePerItemInMinutes As Double Implements IConfiguration.FinalProcessingTimePerItemInMinutes
    Public ReadOnly Property TotalSettingTimeInMinutes As Double Implements IConfiguration.TotalSettingTimeInMinutes
    Public ReadOnly Property TotalSettingPrice As Double Implements IConfiguration.TotalSettingPrice
    Public ReadOnly Property FixationPricePerItem As Double Implements IConfiguration.FixationPricePerItem
    Public ReadOnly Property AverageProcessingPricePerItem As Double Implements IConfiguration.AverageProcessingPricePerItem
    Public ReadOnly Property TheoreticalPricePerItem As Double Implements IConfiguration.TheoreticalPricePerItem
    Public ReadOnly Property PriceForAllItems As Double Implements IConfiguration.PriceForAllItems
    Public ReadOnly Property EstimatedTimeInMinutesPerItem As Double Implements IConfiguration.EstimatedTimeInMinutesPerItem
    Public ReadOnly Property EstimatedTotalProcessTimeInHours As Double Implements IConfiguration.EstimatedTotalProcessTimeInHours
    Public ReadOnly Property TotalPricePerItem As Double Implements IConfiguration.TotalPricePerItem
    Public Property MinimumMaterialDelivererPrice As Double Implements IConfiguration.MinimumMaterialDelivererPrice
    Public Property CalculateMaterialPrice As Boolean Implements IConfiguration.CalculateMaterialPrice
    Public Property ItemLength As Double Implements IConfiguration.ItemLength
    Public Property ItemWidth As Double Implements IConfiguration.ItemWidth
    Public Property ItemHeight As Double Implements IConfiguration.ItemHeight
    Public Property Material As IMaterial Implements IConfiguration.Material
    Public Property MaterialPricePerKG As Double Implements IConfiguration.MaterialPricePerKG
    Public Property AdditionalMaterialFactor As Double Implements IConfiguration.AdditionalMaterialFactor
    Public Property MinimumSurfaceDelivererPrice As Double Implements IConfiguration.MinimumSurfaceDelivererPrice
    Public Property CalculateSurfacePrice As Boolean Implements IConfiguration.CalculateSurfacePrice
    Public Property SurfaceWeightPerItemInKG As Double Implements IConfiguration.SurfaceWeightPerItemInKG
    Public Property SurfacePricePerKG As Double Implements IConfiguration.SurfacePricePerKG
    Public Property FixationToolList As New List(Of FixationToolInConfiguration) Implements IConfiguration.FixationToolList
    Public Property TimeInMinutesForFirstPreparations As Double Implements IConfiguration.TimeInMinutesForFirstPreparations
    Public Property ProcessingTimeFactorList As New List(Of IProcessingTime) Implements IConfiguration.ProcessingTimeFactorList

    ''' <summary>
    ''' Gives every setting its standard value; Name and Material stay. The lists are emptied in
    ''' place, so bindings to them stay valid.
    ''' </summary>
    Public Sub Reset() Implements IConfiguration.Reset
        ItemCount = 1
        PricePerHour = 72
        UseForeignDeliveryService = False
        FixPriceForForeignDelivery = 0
        UseOwnDeliveryService = True
        DeliveryDistanceInKM = 40
        PricePerDeliveryKM = 0.5
        StandardToolsCount = 0
        SpecialToolsCount = 0
        StandardToolsTime = 0
        SpecialToolsTime = 0
        AdditionalToolsPrice = 0
        ProgrammingTimeInMinutes = 0
        ProcessingTimePerItemInMinutes = 0
        FinalProcessingTimePerItemInMinutes = 0
        MinimumMaterialDelivererPrice = 0
        CalculateMaterialPrice = False
        ItemLength = 0
        ItemWidth = 0
        ItemHeight = 0
        MaterialPricePerKG = 0
        AdditionalMaterialFactor = 1
        MinimumSurfaceDelivererPrice = 0
        CalculateSurfacePrice = False
        SurfaceWeightPerItemInKG = 0
        SurfacePricePerKG = 0
        TimeInMinutesForFirstPreparations = 0
        FixationToolList.Clear()
        ProcessingTimeFactorList.Clear()
    End Sub

    Public Sub Calculate() Implements IConfiguration.Calculate
        Dim FixationTimePerItem = GetFixationTimeInMinutesPerItem()
        Dim AverageProcessingTimePerItem = GetAverageProcessingTimeInMinutesPerItem()

        _TotalSettingTimeInMinutes = GetBasicSettingTimeInMinutes() + TimeInMinutesForFirstPreparations +
            StandardToolsCount * StandardToolsTime + SpecialToolsCount * SpecialToolsTime + ProgrammingTimeInMinutes
        _TotalSettingPrice = GetPriceOf(TotalSettingTimeInMinutes) + AdditionalToolsPrice
        _FixationPricePerItem = GetPriceOf(FixationTimePerItem)
        _AverageProcessingPricePerItem = GetPriceOf(AverageProcessingTimePerItem)

        _EstimatedTimeInMinutesPerItem = TotalSettingTimeInMinutes / ItemCount + FixationTimePerItem + AverageProcessingTimePerItem
        _EstimatedTotalProcessTimeInHours = EstimatedTimeInMinutesPerItem * ItemCount / 60

        _TheoreticalPricePerItem = TotalSettingPrice / ItemCount + FixationPricePerItem + AverageProcessingPricePerItem +
            If(CalculateMaterialPrice, GetMaterialPricePerItem(), 0) +
            If(CalculateSurfacePrice, GetSurfacePricePerItem(), 0)
        _PriceForAllItems = TotalSettingPrice + (FixationPricePerItem + AverageProcessingPricePerItem) * ItemCount +
            GetActualMaterialPrice() + GetActualSurfacePrice() + GetActualDeliveryPrice()
        _TotalPricePerItem = PriceForAllItems / ItemCount
    End Sub

    Public Function GetItemWeightInKG() As Double Implements IConfiguration.GetItemWeightInKG
        If Material Is Nothing Then Return 0
        ' mm³ × g/cm³ gives mg; 1,000,000 mg make a kg.
        Return ItemLength * ItemWidth * ItemHeight * Material.Density / 1000000
    End Function

    Public Function GetBasicSettingTimeInMinutes() As Double Implements IConfiguration.GetBasicSettingTimeInMinutes
        Return FixationToolList.Sum(Function(x) x.BasicSettingsTimeInMinutesPerTool * x.BasicSettingsCount)
    End Function

    Public Function GetFixationTimeInMinutesPerItem() As Double Implements IConfiguration.GetFixationTimeInMinutesPerItem
        Return FixationToolList.Sum(Function(x) x.FixationTimeInMinutesPerTool * x.FixationCountPerItem)
    End Function

    Public Function GetSurfacePricePerItem() As Double Implements IConfiguration.GetSurfacePricePerItem
        Return SurfaceWeightPerItemInKG * SurfacePricePerKG
    End Function

    Public Function GetOwnDeliveryPrice() As Double Implements IConfiguration.GetOwnDeliveryPrice
        Return DeliveryDistanceInKM * PricePerDeliveryKM
    End Function

    Public Function GetActualDeliveryPrice() As Double Implements IConfiguration.GetActualDeliveryPrice
        If UseOwnDeliveryService Then Return GetOwnDeliveryPrice()
        If UseForeignDeliveryService Then Return FixPriceForForeignDelivery
        Return 0
    End Function

    Public Function GetMaterialPricePerItem() As Double Implements IConfiguration.GetMaterialPricePerItem
        Return GetItemWeightInKG() * MaterialPricePerKG * AdditionalMaterialFactor
    End Function

    Public Function GetActualMaterialPrice() As Double Implements IConfiguration.GetActualMaterialPrice
        If Not CalculateMaterialPrice Then Return 0
        Return Math.Max(GetMaterialPricePerItem() * ItemCount, MinimumMaterialDelivererPrice)
    End Function

    Public Function GetActualSurfacePrice() As Double Implements IConfiguration.GetActualSurfacePrice
        If Not CalculateSurfacePrice Then Return 0
        Return Math.Max(GetSurfacePricePerItem() * ItemCount, MinimumSurfaceDelivererPrice)
    End Function

    Public Function GetShares() As (Double, Double, Double, Double, Double) Implements IConfiguration.GetShares
        If PriceForAllItems = 0 Then Return (0, 0, 0, 0, 0)
        Return (AverageProcessingPricePerItem * ItemCount / PriceForAllItems,
                GetActualDeliveryPrice() / PriceForAllItems,
                (TotalSettingPrice + FixationPricePerItem * ItemCount) / PriceForAllItems,
                GetActualMaterialPrice() / PriceForAllItems,
                GetActualSurfacePrice() / PriceForAllItems)
    End Function

    ''' <summary>
    ''' The smallest piece number from 1 up that has no processing time factor yet.
    ''' </summary>
    Public Function GetNextFreeProcessingTimePieceID() As Integer
        Dim PieceID = 1
        While ProcessingTimeFactorList.Any(Function(x) x.PieceID = PieceID)
            PieceID += 1
        End While
        Return PieceID
    End Function

    ''' <summary>
    ''' Piece i takes the processing time times the factor listed for it, or times 1 without one;
    ''' the final processing time is added to the mean over all pieces.
    ''' </summary>
    Private Function GetAverageProcessingTimeInMinutesPerItem() As Double
        Dim AverageFactor = Enumerable.Range(1, ItemCount).Average(Function(PieceID) GetTimeFactorOf(PieceID))
        Return ProcessingTimePerItemInMinutes * AverageFactor + FinalProcessingTimePerItemInMinutes
    End Function

    Private Function GetTimeFactorOf(PieceID As Integer) As Double
        Dim Entry = ProcessingTimeFactorList.FirstOrDefault(Function(x) x.PieceID = PieceID)
        Return If(Entry Is Nothing, 1, Entry.TimeFactor)
    End Function

    Private Function GetPriceOf(Minutes As Double) As Double
        Return Minutes / 60 * PricePerHour
    End Function
End Class
