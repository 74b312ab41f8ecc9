' Holds the main form's shared state: material and fixation tool lists, list file names and an
' offer printer. The constructor builds the designer components before rebinding the detail
' binding sources, and CurrentContainer reads the container selected in BsContainer.
Imports CalculationLibrary

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.

    Private ReadOnly OfferPrinter As OfferPrinter = New OfferPrinter()

#Region "Members"

    Private ReadOnly Materials As List(Of IMaterial) = New List(Of IMaterial)
    Private ReadOnly FixationTools As List(Of IFixationTool) = New List(Of IFixationTool)
    Private ReadOnly WebsiteLink As String = "https://www.company.example/index.htm"
    Private ReadOnly MaterialFile As String = "Material.lst"
    Private ReadOnly FixationToolFile As String = "Spannmittel.lst"
    Private ReadOnly ConfigurationFile As String = "Konfigurationen.lst"
#End Region

#Region "Constructor"

    ''' <summary>
    ''' InitializeComponent must run first because it creates the binding sources that the following
    ''' lines reconfigure.
    ''' </summary>
    Sub New()
        InitializeComponent()
        ' Mono drops a DataMember that is set before its DataSource is initialized, as the designer
        ' does; setting the members again binds the detail lists as on Windows.
        BsFixationToolsInCurrentConfiguration.DataMember = "FixationToolList"
        BsProcessingTimeFactors.DataMember = "ProcessingTimeFactorList"
        BsOffers.DataMember = "OffersList"
        BsContainer.NotifyAsOnWindows()
        BsConfigurations.NotifyAsOnWindows()
        BsFixationToolsInCurrentConfiguration.NotifyAsOnWindows()
        BsProxyMaterial.NotifyAsOnWindows()
    End Sub

#End Region

#Region "Properties"

    Private ReadOnly Property CurrentContainer As CalculationLibrary.Container
        Get
            ' Returns the current item of BsContainer typed as a Container.
            Return Ex.Current(Of CalculationLibrary.Container)(BsContainer)
        End Get
    End Property

#End Region

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
