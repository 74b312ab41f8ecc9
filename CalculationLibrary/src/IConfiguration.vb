''' <summary>
''' Interface for representing a complete calculation
''' </summary>
Public Interface IConfiguration

    ''' <summary>
    ''' Name of  the configuration
    ''' </summary>
    Property Name As String

    ''' <summary>
    ''' Amount of items to be produced
    ''' </summary>
    Property ItemCount As Integer


    ''' <summary>
    ''' Hourly salary
    ''' </summary>
    Property PricePerHour As Double
    ''' <summary>
    ''' Both delivery flags are independent booleans; the contract does not stop both, or neither,
    ''' from being set.
    ''' </summary>
    Property UseForeignDeliveryService As Boolean
    Property FixPriceForForeignDelivery As Double
    Property UseOwnDeliveryService As Boolean
    ''' <summary>
    ''' Declared as Integer, so the distance holds whole kilometres only; fractions must be rounded
    ''' before assignment.
    ''' </summary>
    Property DeliveryDistanceInKM As Integer
    Property PricePerDeliveryKM As Double

    ''' <summary>
    ''' Amount of standard tools tobe used during processing
    ''' </summary>
    Property StandardToolsCount As Integer

    ''' <summary>
    ''' Amount of special tools tobe used during processing
    ''' </summary>
    Property SpecialToolsCount As Integer

    ''' <summary>
    ''' Time in minutes one standard tool needs in average to be used during processing
    ''' </summary>
    Property StandardToolsTime As Double

    ''' <summary>
    ''' Time in minutes one special tool needs in average to be used during processing
    ''' </summary>
    Property SpecialToolsTime As Double

    ''' <summary>
    ''' One time price for additional tools
    ''' </summary>
    Property AdditionalToolsPrice As Double
    Property ProgrammingTimeInMinutes As Double
    Property ProcessingTimePerItemInMinutes As Double
    Property FinalProcessingTimePerItemInMinutes As Double
    ''' <summary>
    ''' These have no setter in the contract, so callers can read them but never assign them; an
    ''' implementation supplies the values.
    ''' </summary>
    ReadOnly Property TotalSettingTimeInMinutes As Double
    ReadOnly Property TotalSettingPrice As Double
    ReadOnly Property FixationPricePerItem As Double
    ReadOnly Property AverageProcessingPricePerItem As Double
    ReadOnly Property TheoreticalPricePerItem As Double
    ReadOnly Property PriceForAllItems As Double
    ReadOnly Property EstimatedTimeInMinutesPerItem As Double
    ReadOnly Property EstimatedTotalProcessTimeInHours As Double
    ReadOnly Property TotalPricePerItem As Double
    Property MinimumMaterialDelivererPrice As Double
    ''' <summary>
    ''' Each Calculate flag is a separate member from its prices; the contract does not link or
    ''' clear them.
    ''' </summary>
    Property CalculateMaterialPrice As Boolean
    Property ItemLength As Double
    Property ItemWidth As Double
    Property ItemHeight As Double
    ''' <summary>
    ''' Reference-typed, so it can be Nothing; the contract does not require a material to be set.
    ''' </summary>
    Property Material As IMaterial
    Property MaterialPricePerKG As Double
    Property AdditionalMaterialFactor As Double

    ''' <summary>
    ''' Minimum prico of the surface deliverer
    ''' </summary>
    Property MinimumSurfaceDelivererPrice As Double
    Property CalculateSurfacePrice As Boolean
    Property SurfaceWeightPerItemInKG As Double

    ''' <summary>
    ''' Price per KG of the surface 
    ''' </summary>
    Property SurfacePricePerKG As Double
    ''' <summary>
    ''' Elements are the concrete FixationToolInConfiguration type, not IFixationTool, so unrelated
    ''' IFixationTool implementations cannot be added directly.
    ''' </summary>
    Property FixationToolList As List(Of FixationToolInConfiguration)
    Property TimeInMinutesForFirstPreparations As Double
    ''' <summary>
    ''' Elements are typed by interface, so ProcessingTime instances still expose PieceID and
    ''' TimeFactor through this list.
    ''' </summary>
    Property ProcessingTimeFactorList As List(Of IProcessingTime)

    Sub Reset()
    Sub Calculate()
    Function GetItemWeightInKG() As Double
    Function GetBasicSettingTimeInMinutes() As Double

    ''' <summary>
    ''' Returns the time in minutes needed per item for setting up all fixation tools
    ''' </summary>
    Function GetFixationTimeInMinutesPerItem() As Double
    Function GetSurfacePricePerItem() As Double

    ''' <summary>
    ''' Returns the price the the designer has to pay if this calculation is done "In-House"
    ''' </summary>
    Function GetOwnDeliveryPrice() As Double

    ''' <summary>
    ''' Returns the price the the designer has to pay if either this calculation is done "In-House" (GetOwnDeliveryPrice()) or if the customer 
    ''' extra costs of if the a foreign deliverer is used
    ''' </summary>
    Function GetActualDeliveryPrice() As Double
    Function GetMaterialPricePerItem() As Double
    Function GetActualMaterialPrice() As Double
    Function GetActualSurfacePrice() As Double

    ''' <summary>
    ''' Returns the shares of the different costs in % for the theoretical inital costs
    ''' </summary>
    ''' <returns>
    ''' Item1 Processing share
    ''' Item2 Delivery share
    ''' Item3 Setup share (basic setting and fixation)
    ''' Item4 Material share
    ''' Item5 Surface share
    ''' </returns>
    Function GetShares() As (Double, Double, Double, Double, Double)
End Interface
