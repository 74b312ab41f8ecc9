Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.SpcLayout = New System.Windows.Forms.SplitContainer()
        Me.TabLayout = New System.Windows.Forms.TabControl()
        Me.TpgContainerDetails = New System.Windows.Forms.TabPage()
        Me.TxtDescMaterial = New System.Windows.Forms.TextBox()
        Me.BsProxyMaterial = New System.Windows.Forms.BindingSource(Me.components)
        Me.LblDescMaterial = New System.Windows.Forms.Label()
        Me.LblDescription = New System.Windows.Forms.Label()
        Me.TxtDescription = New System.Windows.Forms.TextBox()
        Me.BsContainer = New System.Windows.Forms.BindingSource(Me.components)
        Me.TxtOfferID = New System.Windows.Forms.TextBox()
        Me.LblOfferID = New System.Windows.Forms.Label()
        Me.TxtClientName = New System.Windows.Forms.TextBox()
        Me.LblClientName = New System.Windows.Forms.Label()
        Me.TpgConfigurationList = New System.Windows.Forms.TabPage()
        Me.SpcConfiguration = New System.Windows.Forms.SplitContainer()
        Me.DgvConfigurations = New System.Windows.Forms.DataGridView()
        Me.ColConfigurationName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsConfigurations = New System.Windows.Forms.BindingSource(Me.components)
        Me.BtnDeleteConfiguration = New System.Windows.Forms.Button()
        Me.BtnResetConfiguration = New System.Windows.Forms.Button()
        Me.BtnAddConfiguration = New System.Windows.Forms.Button()
        Me.TpgConfiguration = New System.Windows.Forms.TabPage()
        Me.TabConfiguration = New System.Windows.Forms.TabControl()
        Me.TpgConfigurationGeneral = New System.Windows.Forms.TabPage()
        Me.NudPricePerHour = New System.Windows.Forms.NumericUpDown()
        Me.LblPricePerHour = New System.Windows.Forms.Label()
        Me.LblDeliveryPricePerKm = New System.Windows.Forms.Label()
        Me.NudDeliveryPricePerKm = New System.Windows.Forms.NumericUpDown()
        Me.RbtnUseOwnDeliveryService = New System.Windows.Forms.RadioButton()
        Me.RbtnUseForeignDeliveryService = New System.Windows.Forms.RadioButton()
        Me.TxtOwnDeliveryPrice = New System.Windows.Forms.TextBox()
        Me.NudDistanceInKm = New System.Windows.Forms.NumericUpDown()
        Me.NudFixPriceForDelivery = New System.Windows.Forms.NumericUpDown()
        Me.LblOwnDeliveryPrice = New System.Windows.Forms.Label()
        Me.LblDistanceInKm = New System.Windows.Forms.Label()
        Me.LblFixPriceForDelivery = New System.Windows.Forms.Label()
        Me.TxtEstimatedTotalProcessTimeInHours = New System.Windows.Forms.TextBox()
        Me.TxtEstimatedProcessTimePerItemInMinutes = New System.Windows.Forms.TextBox()
        Me.LblEstimatedTotalProcessTimeInHours = New System.Windows.Forms.Label()
        Me.LblEstimatedProcessTimePerItemInMinutes = New System.Windows.Forms.Label()
        Me.NudItemCount = New System.Windows.Forms.NumericUpDown()
        Me.LblItemCount = New System.Windows.Forms.Label()
        Me.TpgTools = New System.Windows.Forms.TabPage()
        Me.NudAdditionalToolsPrice = New System.Windows.Forms.NumericUpDown()
        Me.LblAdditionalToolsPrice = New System.Windows.Forms.Label()
        Me.TxtProcessingPrice = New System.Windows.Forms.TextBox()
        Me.NudProcessingTimePerItemInMinutes = New System.Windows.Forms.NumericUpDown()
        Me.LblProcessingPrice = New System.Windows.Forms.Label()
        Me.LblProcessingTimePerItemInMinutes = New System.Windows.Forms.Label()
        Me.LblFinalProcessingTimeInMinutes = New System.Windows.Forms.Label()
        Me.NudFinalProcessingTimeInMinutes = New System.Windows.Forms.NumericUpDown()
        Me.LblProgrammingTimeInMinutes = New System.Windows.Forms.Label()
        Me.NudProgrammingTimeInMinutes = New System.Windows.Forms.NumericUpDown()
        Me.NudSpecialToolCount = New System.Windows.Forms.NumericUpDown()
        Me.NudStandardToolCount = New System.Windows.Forms.NumericUpDown()
        Me.LblSpecialToolCount = New System.Windows.Forms.Label()
        Me.LblStandardToolCount = New System.Windows.Forms.Label()
        Me.TpgMaterialAndSurface = New System.Windows.Forms.TabPage()
        Me.CbxMaterial = New System.Windows.Forms.ComboBox()
        Me.NudMinimumSurfacePrice = New System.Windows.Forms.NumericUpDown()
        Me.LblMinimumSurfacePrice = New System.Windows.Forms.Label()
        Me.NudMinimumMaterialPrice = New System.Windows.Forms.NumericUpDown()
        Me.LblMinimumMaterialPrice = New System.Windows.Forms.Label()
        Me.ChbIncludingSurface = New System.Windows.Forms.CheckBox()
        Me.LblMaterial = New System.Windows.Forms.Label()
        Me.ChbIncludingMaterial = New System.Windows.Forms.CheckBox()
        Me.PnlSurface = New System.Windows.Forms.Panel()
        Me.LblTotalWeightPerItemInKg = New System.Windows.Forms.Label()
        Me.LblSurfacePricePerKg = New System.Windows.Forms.Label()
        Me.TxtSurfacePricePerItem = New System.Windows.Forms.TextBox()
        Me.NudSurfacePricePerKg = New System.Windows.Forms.NumericUpDown()
        Me.LblSurfacePricePerItem = New System.Windows.Forms.Label()
        Me.NudTotalWeightPerItemInKg = New System.Windows.Forms.NumericUpDown()
        Me.PnlMaterial = New System.Windows.Forms.Panel()
        Me.LblLength = New System.Windows.Forms.Label()
        Me.LblWidth = New System.Windows.Forms.Label()
        Me.TxtMaterialPricePerItem = New System.Windows.Forms.TextBox()
        Me.LblHeight = New System.Windows.Forms.Label()
        Me.TxtWeightInKg = New System.Windows.Forms.TextBox()
        Me.NudMaterialPriceFactor = New System.Windows.Forms.NumericUpDown()
        Me.NudLength = New System.Windows.Forms.NumericUpDown()
        Me.LblMaterialPriceFactor = New System.Windows.Forms.Label()
        Me.NudWidth = New System.Windows.Forms.NumericUpDown()
        Me.LblMaterialPricePerItem = New System.Windows.Forms.Label()
        Me.NudHeight = New System.Windows.Forms.NumericUpDown()
        Me.LblPricePerKg = New System.Windows.Forms.Label()
        Me.NudPricePerKg = New System.Windows.Forms.NumericUpDown()
        Me.LblWeightInKg = New System.Windows.Forms.Label()
        Me.TpgSettingsAndFixations = New System.Windows.Forms.TabPage()
        Me.SpcFixationsAndSettings = New System.Windows.Forms.SplitContainer()
        Me.DgvSettings = New System.Windows.Forms.DataGridView()
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColBasicSettingsCount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColFixationCountPerItem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsFixationToolsInCurrentConfiguration = New System.Windows.Forms.BindingSource(Me.components)
        Me.TxtBasicSettingTimeInMinutes = New System.Windows.Forms.TextBox()
        Me.LblBasicSettingTimeInMinutes = New System.Windows.Forms.Label()
        Me.LblFixationTimePerItemInMinutes = New System.Windows.Forms.Label()
        Me.TxtSettingTimeInMinutes = New System.Windows.Forms.TextBox()
        Me.TxtFixationTimePerItemInMinutes = New System.Windows.Forms.TextBox()
        Me.TxtFixationPricePerItem = New System.Windows.Forms.TextBox()
        Me.TxtSettingPrice = New System.Windows.Forms.TextBox()
        Me.LblFixationPricePerItem = New System.Windows.Forms.Label()
        Me.LblSettingPrice = New System.Windows.Forms.Label()
        Me.LblSettingTimeInMinutes = New System.Windows.Forms.Label()
        Me.BtnDeleteCurrentTool = New System.Windows.Forms.Button()
        Me.BtnAddTool = New System.Windows.Forms.Button()
        Me.NudTimeInMinutesForFirstPreparations = New System.Windows.Forms.NumericUpDown()
        Me.LblTimeInMinutesForFirstPreparations = New System.Windows.Forms.Label()
        Me.TpgToolTimes = New System.Windows.Forms.TabPage()
        Me.NudSettingTimePerStandardTool = New System.Windows.Forms.NumericUpDown()
        Me.LblSettingTimePerStandardTool = New System.Windows.Forms.Label()
        Me.NudSettingTimePerSpecialTool = New System.Windows.Forms.NumericUpDown()
        Me.LblSettingTimePerSpecialTool = New System.Windows.Forms.Label()
        Me.TpgProcessingTimeFactors = New System.Windows.Forms.TabPage()
        Me.SpcProcessingTimeFactorContainer = New System.Windows.Forms.SplitContainer()
        Me.LblProcessingTimeFactorDescription = New System.Windows.Forms.Label()
        Me.SpcProcessingTimeFactors = New System.Windows.Forms.SplitContainer()
        Me.DgvProcessingTimeFactors = New System.Windows.Forms.DataGridView()
        Me.ColPieceID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColProcessingTimeFactor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsProcessingTimeFactors = New System.Windows.Forms.BindingSource(Me.components)
        Me.BtnDeleteProcessingTimeFactor = New System.Windows.Forms.Button()
        Me.BtnAddProcessingTimeFactor = New System.Windows.Forms.Button()
        Me.TpgOffers = New System.Windows.Forms.TabPage()
        Me.SpcOffers = New System.Windows.Forms.SplitContainer()
        Me.DgvOffers = New System.Windows.Forms.DataGridView()
        Me.ItemCountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaterialPriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SurfacePriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricePerItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalPriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WorkingTimePerItemInMinutesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalWorkingTimeInHoursDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsOffers = New System.Windows.Forms.BindingSource(Me.components)
        Me.BtnCreateOutputFile = New System.Windows.Forms.Button()
        Me.BtnDeleteCurrentOffer = New System.Windows.Forms.Button()
        Me.TpgDiagram = New System.Windows.Forms.TabPage()
        Me.DiaPrice = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ImgLstTabIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.SpcBottom = New System.Windows.Forms.SplitContainer()
        Me.LblPricePerItem = New System.Windows.Forms.Label()
        Me.LblTotalPrice = New System.Windows.Forms.Label()
        Me.BtnAddCalculationToFinalOffer = New System.Windows.Forms.Button()
        Me.TxtPricePerItem = New System.Windows.Forms.TextBox()
        Me.TxtSurfacePrice = New System.Windows.Forms.TextBox()
        Me.TxtTotalPrice = New System.Windows.Forms.TextBox()
        Me.TxtMaterialPrice = New System.Windows.Forms.TextBox()
        Me.LblMaterialPrice = New System.Windows.Forms.Label()
        Me.LblSurfacePrice = New System.Windows.Forms.Label()
        Me.PnlAdvertisement = New System.Windows.Forms.Panel()
        Me.PicLogo = New System.Windows.Forms.PictureBox()
        Me.LblInfoAboutNORSALIX = New System.Windows.Forms.Label()
        Me.MsActions = New System.Windows.Forms.MenuStrip()
        Me.MsiActions = New System.Windows.Forms.ToolStripMenuItem()
        Me.MsiShowOfferFileAfterFileCreation = New System.Windows.Forms.ToolStripMenuItem()
        Me.MsiLoadContainerData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MsiSaveContainerDataAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.MsiSaveContainerData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MsiEnd = New System.Windows.Forms.ToolStripMenuItem()
        Me.MsiRootData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MsiEditMaterials = New System.Windows.Forms.ToolStripMenuItem()
        Me.MsiEditFixationTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.TipInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.OfdContainerFile = New System.Windows.Forms.OpenFileDialog()
        Me.SfdContainerFile = New System.Windows.Forms.SaveFileDialog()
        CType(Me.SpcLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpcLayout.Panel1.SuspendLayout()
        Me.SpcLayout.Panel2.SuspendLayout()
        Me.SpcLayout.SuspendLayout()
        Me.TabLayout.SuspendLayout()
        Me.TpgContainerDetails.SuspendLayout()
        CType(Me.BsProxyMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpgConfigurationList.SuspendLayout()
        CType(Me.SpcConfiguration, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpcConfiguration.Panel1.SuspendLayout()
        Me.SpcConfiguration.Panel2.SuspendLayout()
        Me.SpcConfiguration.SuspendLayout()
        CType(Me.DgvConfigurations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsConfigurations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpgConfiguration.SuspendLayout()
        Me.TabConfiguration.SuspendLayout()
        Me.TpgConfigurationGeneral.SuspendLayout()
        CType(Me.NudPricePerHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudDeliveryPricePerKm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudDistanceInKm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudFixPriceForDelivery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudItemCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpgTools.SuspendLayout()
        CType(Me.NudAdditionalToolsPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudProcessingTimePerItemInMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudFinalProcessingTimeInMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudProgrammingTimeInMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudSpecialToolCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudStandardToolCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpgMaterialAndSurface.SuspendLayout()
        CType(Me.NudMinimumSurfacePrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudMinimumMaterialPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSurface.SuspendLayout()
        CType(Me.NudSurfacePricePerKg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudTotalWeightPerItemInKg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlMaterial.SuspendLayout()
        CType(Me.NudMaterialPriceFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudPricePerKg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpgSettingsAndFixations.SuspendLayout()
        CType(Me.SpcFixationsAndSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpcFixationsAndSettings.Panel1.SuspendLayout()
        Me.SpcFixationsAndSettings.Panel2.SuspendLayout()
        Me.SpcFixationsAndSettings.SuspendLayout()
        CType(Me.DgvSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsFixationToolsInCurrentConfiguration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudTimeInMinutesForFirstPreparations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpgToolTimes.SuspendLayout()
        CType(Me.NudSettingTimePerStandardTool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudSettingTimePerSpecialTool, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpgProcessingTimeFactors.SuspendLayout()
        CType(Me.SpcProcessingTimeFactorContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpcProcessingTimeFactorContainer.Panel1.SuspendLayout()
        Me.SpcProcessingTimeFactorContainer.Panel2.SuspendLayout()
        Me.SpcProcessingTimeFactorContainer.SuspendLayout()
        CType(Me.SpcProcessingTimeFactors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpcProcessingTimeFactors.Panel1.SuspendLayout()
        Me.SpcProcessingTimeFactors.Panel2.SuspendLayout()
        Me.SpcProcessingTimeFactors.SuspendLayout()
        CType(Me.DgvProcessingTimeFactors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsProcessingTimeFactors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpgOffers.SuspendLayout()
        CType(Me.SpcOffers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpcOffers.Panel1.SuspendLayout()
        Me.SpcOffers.Panel2.SuspendLayout()
        Me.SpcOffers.SuspendLayout()
        CType(Me.DgvOffers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsOffers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TpgDiagram.SuspendLayout()
        CType(Me.DiaPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpcBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpcBottom.Panel1.SuspendLayout()
        Me.SpcBottom.Panel2.SuspendLayout()
        Me.SpcBottom.SuspendLayout()
        Me.PnlAdvertisement.SuspendLayout()
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MsActions.SuspendLayout()
        Me.SuspendLayout()
        '
        'SpcLayout
        '
        Me.SpcLayout.BackColor = System.Drawing.Color.LightGray
        Me.SpcLayout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpcLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpcLayout.Location = New System.Drawing.Point(0, 24)
        Me.SpcLayout.Name = "SpcLayout"
        Me.SpcLayout.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SpcLayout.Panel1
        '
        Me.SpcLayout.Panel1.BackColor = System.Drawing.Color.White
        Me.SpcLayout.Panel1.Controls.Add(Me.TabLayout)
        '
        'SpcLayout.Panel2
        '
        Me.SpcLayout.Panel2.AutoScroll = True
        Me.SpcLayout.Panel2.BackColor = System.Drawing.Color.White
        Me.SpcLayout.Panel2.Controls.Add(Me.SpcBottom)
        Me.SpcLayout.Size = New System.Drawing.Size(767, 677)
        Me.SpcLayout.SplitterDistance = 411
        Me.SpcLayout.SplitterWidth = 10
        Me.SpcLayout.TabIndex = 0
        '
        'TabLayout
        '
        Me.TabLayout.Controls.Add(Me.TpgContainerDetails)
        Me.TabLayout.Controls.Add(Me.TpgConfigurationList)
        Me.TabLayout.Controls.Add(Me.TpgConfiguration)
        Me.TabLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabLayout.ImageList = Me.ImgLstTabIcons
        Me.TabLayout.ItemSize = New System.Drawing.Size(50, 35)
        Me.TabLayout.Location = New System.Drawing.Point(0, 0)
        Me.TabLayout.Name = "TabLayout"
        Me.TabLayout.SelectedIndex = 0
        Me.TabLayout.ShowToolTips = True
        Me.TabLayout.Size = New System.Drawing.Size(765, 409)
        Me.TabLayout.TabIndex = 2
        '
        'TpgContainerDetails
        '
        Me.TpgContainerDetails.Controls.Add(Me.TxtDescMaterial)
        Me.TpgContainerDetails.Controls.Add(Me.LblDescMaterial)
        Me.TpgContainerDetails.Controls.Add(Me.LblDescription)
        Me.TpgContainerDetails.Controls.Add(Me.TxtDescription)
        Me.TpgContainerDetails.Controls.Add(Me.TxtOfferID)
        Me.TpgContainerDetails.Controls.Add(Me.LblOfferID)
        Me.TpgContainerDetails.Controls.Add(Me.TxtClientName)
        Me.TpgContainerDetails.Controls.Add(Me.LblClientName)
        Me.TpgContainerDetails.ImageIndex = 0
        Me.TpgContainerDetails.Location = New System.Drawing.Point(4, 39)
        Me.TpgContainerDetails.Name = "TpgContainerDetails"
        Me.TpgContainerDetails.Padding = New System.Windows.Forms.Padding(3)
        Me.TpgContainerDetails.Size = New System.Drawing.Size(757, 366)
        Me.TpgContainerDetails.TabIndex = 0
        Me.TpgContainerDetails.ToolTipText = "Produktionsstammdaten"
        Me.TpgContainerDetails.UseVisualStyleBackColor = True
        '
        'TxtDescMaterial
        '
        Me.TxtDescMaterial.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsProxyMaterial, "Name", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TxtDescMaterial.Location = New System.Drawing.Point(110, 98)
        Me.TxtDescMaterial.Name = "TxtDescMaterial"
        Me.TxtDescMaterial.ReadOnly = True
        Me.TxtDescMaterial.Size = New System.Drawing.Size(127, 20)
        Me.TxtDescMaterial.TabIndex = 85
        '
        'BsProxyMaterial
        '
        Me.BsProxyMaterial.DataSource = GetType(MaterialProxy)
        '
        'LblDescMaterial
        '
        Me.LblDescMaterial.AutoSize = True
        Me.LblDescMaterial.Location = New System.Drawing.Point(11, 101)
        Me.LblDescMaterial.Name = "LblDescMaterial"
        Me.LblDescMaterial.Size = New System.Drawing.Size(44, 13)
        Me.LblDescMaterial.TabIndex = 83
        Me.LblDescMaterial.Text = "Material"
        '
        'LblDescription
        '
        Me.LblDescription.AutoSize = True
        Me.LblDescription.Location = New System.Drawing.Point(11, 74)
        Me.LblDescription.Name = "LblDescription"
        Me.LblDescription.Size = New System.Drawing.Size(72, 13)
        Me.LblDescription.TabIndex = 82
        Me.LblDescription.Text = "Beschreibung"
        '
        'TxtDescription
        '
        Me.TxtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsContainer, "Description", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtDescription.Location = New System.Drawing.Point(110, 71)
        Me.TxtDescription.Name = "TxtDescription"
        Me.TxtDescription.Size = New System.Drawing.Size(127, 20)
        Me.TxtDescription.TabIndex = 81
        '
        'BsContainer
        '
        Me.BsContainer.DataSource = GetType(CalculationLibrary.Container)
        '
        'TxtOfferID
        '
        Me.TxtOfferID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsContainer, "OfferID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtOfferID.Location = New System.Drawing.Point(110, 45)
        Me.TxtOfferID.Name = "TxtOfferID"
        Me.TxtOfferID.Size = New System.Drawing.Size(127, 20)
        Me.TxtOfferID.TabIndex = 80
        '
        'LblOfferID
        '
        Me.LblOfferID.AutoSize = True
        Me.LblOfferID.Location = New System.Drawing.Point(11, 47)
        Me.LblOfferID.Name = "LblOfferID"
        Me.LblOfferID.Size = New System.Drawing.Size(75, 13)
        Me.LblOfferID.TabIndex = 79
        Me.LblOfferID.Text = "Zeichnungsnr."
        '
        'TxtClientName
        '
        Me.TxtClientName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsContainer, "ClientName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtClientName.Location = New System.Drawing.Point(110, 19)
        Me.TxtClientName.Name = "TxtClientName"
        Me.TxtClientName.Size = New System.Drawing.Size(127, 20)
        Me.TxtClientName.TabIndex = 78
        '
        'LblClientName
        '
        Me.LblClientName.AutoSize = True
        Me.LblClientName.Location = New System.Drawing.Point(11, 22)
        Me.LblClientName.Name = "LblClientName"
        Me.LblClientName.Size = New System.Drawing.Size(38, 13)
        Me.LblClientName.TabIndex = 77
        Me.LblClientName.Text = "Kunde"
        '
        'TpgConfigurationList
        '
        Me.TpgConfigurationList.Controls.Add(Me.SpcConfiguration)
        Me.TpgConfigurationList.ImageIndex = 1
        Me.TpgConfigurationList.Location = New System.Drawing.Point(4, 39)
        Me.TpgConfigurationList.Name = "TpgConfigurationList"
        Me.TpgConfigurationList.Padding = New System.Windows.Forms.Padding(3)
        Me.TpgConfigurationList.Size = New System.Drawing.Size(757, 366)
        Me.TpgConfigurationList.TabIndex = 1
        Me.TpgConfigurationList.ToolTipText = "Liste der Konfigurationen"
        Me.TpgConfigurationList.UseVisualStyleBackColor = True
        '
        'SpcConfiguration
        '
        Me.SpcConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpcConfiguration.IsSplitterFixed = True
        Me.SpcConfiguration.Location = New System.Drawing.Point(3, 3)
        Me.SpcConfiguration.Name = "SpcConfiguration"
        '
        'SpcConfiguration.Panel1
        '
        Me.SpcConfiguration.Panel1.Controls.Add(Me.DgvConfigurations)
        '
        'SpcConfiguration.Panel2
        '
        Me.SpcConfiguration.Panel2.Controls.Add(Me.BtnDeleteConfiguration)
        Me.SpcConfiguration.Panel2.Controls.Add(Me.BtnResetConfiguration)
        Me.SpcConfiguration.Panel2.Controls.Add(Me.BtnAddConfiguration)
        Me.SpcConfiguration.Size = New System.Drawing.Size(751, 360)
        Me.SpcConfiguration.SplitterDistance = 696
        Me.SpcConfiguration.TabIndex = 2
        '
        'DgvConfigurations
        '
        Me.DgvConfigurations.AllowUserToAddRows = False
        Me.DgvConfigurations.AllowUserToDeleteRows = False
        Me.DgvConfigurations.AllowUserToResizeColumns = False
        Me.DgvConfigurations.AllowUserToResizeRows = False
        Me.DgvConfigurations.AutoGenerateColumns = False
        Me.DgvConfigurations.BackgroundColor = System.Drawing.Color.White
        Me.DgvConfigurations.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvConfigurations.ColumnHeadersVisible = False
        Me.DgvConfigurations.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColConfigurationName, Me.NameDataGridViewTextBoxColumn})
        Me.DgvConfigurations.DataSource = Me.BsConfigurations
        Me.DgvConfigurations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DgvConfigurations.Location = New System.Drawing.Point(0, 0)
        Me.DgvConfigurations.Name = "DgvConfigurations"
        Me.DgvConfigurations.RowHeadersVisible = False
        Me.DgvConfigurations.Size = New System.Drawing.Size(696, 360)
        Me.DgvConfigurations.TabIndex = 0
        '
        'ColConfigurationName
        '
        Me.ColConfigurationName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColConfigurationName.DataPropertyName = "Name"
        Me.ColConfigurationName.HeaderText = "Name"
        Me.ColConfigurationName.Name = "ColConfigurationName"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.Visible = False
        '
        'BsConfigurations
        '
        Me.BsConfigurations.DataSource = GetType(CalculationLibrary.IConfiguration)
        '
        'BtnDeleteConfiguration
        '
        Me.BtnDeleteConfiguration.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnDeleteConfiguration.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDeleteConfiguration.ForeColor = System.Drawing.Color.Red
        Me.BtnDeleteConfiguration.Location = New System.Drawing.Point(0, 100)
        Me.BtnDeleteConfiguration.Name = "BtnDeleteConfiguration"
        Me.BtnDeleteConfiguration.Size = New System.Drawing.Size(51, 50)
        Me.BtnDeleteConfiguration.TabIndex = 4
        Me.BtnDeleteConfiguration.Text = "X"
        Me.BtnDeleteConfiguration.UseVisualStyleBackColor = True
        '
        'BtnResetConfiguration
        '
        Me.BtnResetConfiguration.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnResetConfiguration.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetConfiguration.ForeColor = System.Drawing.Color.Blue
        Me.BtnResetConfiguration.Location = New System.Drawing.Point(0, 50)
        Me.BtnResetConfiguration.Name = "BtnResetConfiguration"
        Me.BtnResetConfiguration.Size = New System.Drawing.Size(51, 50)
        Me.BtnResetConfiguration.TabIndex = 5
        Me.BtnResetConfiguration.Text = "Ø"
        Me.BtnResetConfiguration.UseVisualStyleBackColor = True
        '
        'BtnAddConfiguration
        '
        Me.BtnAddConfiguration.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnAddConfiguration.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddConfiguration.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnAddConfiguration.Location = New System.Drawing.Point(0, 0)
        Me.BtnAddConfiguration.Name = "BtnAddConfiguration"
        Me.BtnAddConfiguration.Size = New System.Drawing.Size(51, 50)
        Me.BtnAddConfiguration.TabIndex = 3
        Me.BtnAddConfiguration.Text = "+"
        Me.BtnAddConfiguration.UseVisualStyleBackColor = True
        '
        'TpgConfiguration
        '
        Me.TpgConfiguration.Controls.Add(Me.TabConfiguration)
        Me.TpgConfiguration.ImageIndex = 2
        Me.TpgConfiguration.Location = New System.Drawing.Point(4, 39)
        Me.TpgConfiguration.Name = "TpgConfiguration"
        Me.TpgConfiguration.Padding = New System.Windows.Forms.Padding(3)
        Me.TpgConfiguration.Size = New System.Drawing.Size(757, 366)
        Me.TpgConfiguration.TabIndex = 2
        Me.TpgConfiguration.ToolTipText = "Konfigurationsdetails"
        Me.TpgConfiguration.UseVisualStyleBackColor = True
        '
        'TabConfiguration
        '
        Me.TabConfiguration.Controls.Add(Me.TpgConfigurationGeneral)
        Me.TabConfiguration.Controls.Add(Me.TpgTools)
        Me.TabConfiguration.Controls.Add(Me.TpgMaterialAndSurface)
        Me.TabConfiguration.Controls.Add(Me.TpgSettingsAndFixations)
        Me.TabConfiguration.Controls.Add(Me.TpgToolTimes)
        Me.TabConfiguration.Controls.Add(Me.TpgProcessingTimeFactors)
        Me.TabConfiguration.Controls.Add(Me.TpgOffers)
        Me.TabConfiguration.Controls.Add(Me.TpgDiagram)
        Me.TabConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabConfiguration.ImageList = Me.ImgLstTabIcons
        Me.TabConfiguration.ItemSize = New System.Drawing.Size(41, 35)
        Me.TabConfiguration.Location = New System.Drawing.Point(3, 3)
        Me.TabConfiguration.Name = "TabConfiguration"
        Me.TabConfiguration.Padding = New System.Drawing.Point(3, 3)
        Me.TabConfiguration.SelectedIndex = 0
        Me.TabConfiguration.ShowToolTips = True
        Me.TabConfiguration.Size = New System.Drawing.Size(751, 360)
        Me.TabConfiguration.TabIndex = 1
        '
        'TpgConfigurationGeneral
        '
        Me.TpgConfigurationGeneral.AutoScroll = True
        Me.TpgConfigurationGeneral.Controls.Add(Me.NudPricePerHour)
        Me.TpgConfigurationGeneral.Controls.Add(Me.LblPricePerHour)
        Me.TpgConfigurationGeneral.Controls.Add(Me.LblDeliveryPricePerKm)
        Me.TpgConfigurationGeneral.Controls.Add(Me.NudDeliveryPricePerKm)
        Me.TpgConfigurationGeneral.Controls.Add(Me.RbtnUseOwnDeliveryService)
        Me.TpgConfigurationGeneral.Controls.Add(Me.RbtnUseForeignDeliveryService)
        Me.TpgConfigurationGeneral.Controls.Add(Me.TxtOwnDeliveryPrice)
        Me.TpgConfigurationGeneral.Controls.Add(Me.NudDistanceInKm)
        Me.TpgConfigurationGeneral.Controls.Add(Me.NudFixPriceForDelivery)
        Me.TpgConfigurationGeneral.Controls.Add(Me.LblOwnDeliveryPrice)
        Me.TpgConfigurationGeneral.Controls.Add(Me.LblDistanceInKm)
        Me.TpgConfigurationGeneral.Controls.Add(Me.LblFixPriceForDelivery)
        Me.TpgConfigurationGeneral.Controls.Add(Me.TxtEstimatedTotalProcessTimeInHours)
        Me.TpgConfigurationGeneral.Controls.Add(Me.TxtEstimatedProcessTimePerItemInMinutes)
        Me.TpgConfigurationGeneral.Controls.Add(Me.LblEstimatedTotalProcessTimeInHours)
        Me.TpgConfigurationGeneral.Controls.Add(Me.LblEstimatedProcessTimePerItemInMinutes)
        Me.TpgConfigurationGeneral.Controls.Add(Me.NudItemCount)
        Me.TpgConfigurationGeneral.Controls.Add(Me.LblItemCount)
        Me.TpgConfigurationGeneral.ImageIndex = 0
        Me.TpgConfigurationGeneral.Location = New System.Drawing.Point(4, 39)
        Me.TpgConfigurationGeneral.Name = "TpgConfigurationGeneral"
        Me.TpgConfigurationGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.TpgConfigurationGeneral.Size = New System.Drawing.Size(743, 317)
        Me.TpgConfigurationGeneral.TabIndex = 4
        Me.TpgConfigurationGeneral.ToolTipText = "allgemein"
        Me.TpgConfigurationGeneral.UseVisualStyleBackColor = True
        '
        'NudPricePerHour
        '
        Me.NudPricePerHour.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "PricePerHour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudPricePerHour.DecimalPlaces = 2
        Me.NudPricePerHour.Location = New System.Drawing.Point(181, 67)
        Me.NudPricePerHour.Name = "NudPricePerHour"
        Me.NudPricePerHour.Size = New System.Drawing.Size(54, 20)
        Me.NudPricePerHour.TabIndex = 67
        Me.NudPricePerHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudPricePerHour.Value = New Decimal(New Integer() {72, 0, 0, 0})
        '
        'LblPricePerHour
        '
        Me.LblPricePerHour.AutoSize = True
        Me.LblPricePerHour.Location = New System.Drawing.Point(11, 68)
        Me.LblPricePerHour.Name = "LblPricePerHour"
        Me.LblPricePerHour.Size = New System.Drawing.Size(66, 13)
        Me.LblPricePerHour.TabIndex = 66
        Me.LblPricePerHour.Text = "Stundensatz"
        '
        'LblDeliveryPricePerKm
        '
        Me.LblDeliveryPricePerKm.AutoSize = True
        Me.LblDeliveryPricePerKm.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.BsConfigurations, "UseOwnDeliveryService", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.LblDeliveryPricePerKm.Location = New System.Drawing.Point(278, 149)
        Me.LblDeliveryPricePerKm.Name = "LblDeliveryPricePerKm"
        Me.LblDeliveryPricePerKm.Size = New System.Drawing.Size(75, 13)
        Me.LblDeliveryPricePerKm.TabIndex = 65
        Me.LblDeliveryPricePerKm.Text = "Kosten pro km"
        '
        'NudDeliveryPricePerKm
        '
        Me.NudDeliveryPricePerKm.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "PricePerDeliveryKM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudDeliveryPricePerKm.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.BsConfigurations, "UseOwnDeliveryService", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NudDeliveryPricePerKm.DecimalPlaces = 2
        Me.NudDeliveryPricePerKm.Location = New System.Drawing.Point(384, 144)
        Me.NudDeliveryPricePerKm.Name = "NudDeliveryPricePerKm"
        Me.NudDeliveryPricePerKm.Size = New System.Drawing.Size(67, 20)
        Me.NudDeliveryPricePerKm.TabIndex = 64
        Me.NudDeliveryPricePerKm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudDeliveryPricePerKm.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'RbtnUseOwnDeliveryService
        '
        Me.RbtnUseOwnDeliveryService.AutoSize = True
        Me.RbtnUseOwnDeliveryService.Checked = True
        Me.RbtnUseOwnDeliveryService.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BsConfigurations, "UseOwnDeliveryService", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RbtnUseOwnDeliveryService.Location = New System.Drawing.Point(263, 92)
        Me.RbtnUseOwnDeliveryService.Name = "RbtnUseOwnDeliveryService"
        Me.RbtnUseOwnDeliveryService.Size = New System.Drawing.Size(104, 17)
        Me.RbtnUseOwnDeliveryService.TabIndex = 63
        Me.RbtnUseOwnDeliveryService.TabStop = True
        Me.RbtnUseOwnDeliveryService.Text = "eigene Lieferung"
        Me.RbtnUseOwnDeliveryService.UseVisualStyleBackColor = True
        '
        'RbtnUseForeignDeliveryService
        '
        Me.RbtnUseForeignDeliveryService.AutoSize = True
        Me.RbtnUseForeignDeliveryService.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BsConfigurations, "UseForeignDeliveryService", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RbtnUseForeignDeliveryService.Location = New System.Drawing.Point(263, 43)
        Me.RbtnUseForeignDeliveryService.Name = "RbtnUseForeignDeliveryService"
        Me.RbtnUseForeignDeliveryService.Size = New System.Drawing.Size(137, 17)
        Me.RbtnUseForeignDeliveryService.TabIndex = 62
        Me.RbtnUseForeignDeliveryService.Text = "Versand per Dienstleiter"
        Me.RbtnUseForeignDeliveryService.UseVisualStyleBackColor = True
        '
        'TxtOwnDeliveryPrice
        '
        Me.TxtOwnDeliveryPrice.Enabled = False
        Me.TxtOwnDeliveryPrice.Location = New System.Drawing.Point(384, 170)
        Me.TxtOwnDeliveryPrice.Name = "TxtOwnDeliveryPrice"
        Me.TxtOwnDeliveryPrice.Size = New System.Drawing.Size(67, 20)
        Me.TxtOwnDeliveryPrice.TabIndex = 61
        Me.TxtOwnDeliveryPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudDistanceInKm
        '
        Me.NudDistanceInKm.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "DeliveryDistanceInKM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudDistanceInKm.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.BsConfigurations, "UseOwnDeliveryService", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NudDistanceInKm.Location = New System.Drawing.Point(384, 119)
        Me.NudDistanceInKm.Name = "NudDistanceInKm"
        Me.NudDistanceInKm.Size = New System.Drawing.Size(67, 20)
        Me.NudDistanceInKm.TabIndex = 60
        Me.NudDistanceInKm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudDistanceInKm.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NudFixPriceForDelivery
        '
        Me.NudFixPriceForDelivery.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "FixPriceForForeignDelivery", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudFixPriceForDelivery.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.BsConfigurations, "UseForeignDeliveryService", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NudFixPriceForDelivery.DecimalPlaces = 2
        Me.NudFixPriceForDelivery.Location = New System.Drawing.Point(384, 66)
        Me.NudFixPriceForDelivery.Name = "NudFixPriceForDelivery"
        Me.NudFixPriceForDelivery.Size = New System.Drawing.Size(67, 20)
        Me.NudFixPriceForDelivery.TabIndex = 59
        Me.NudFixPriceForDelivery.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblOwnDeliveryPrice
        '
        Me.LblOwnDeliveryPrice.AutoSize = True
        Me.LblOwnDeliveryPrice.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.BsConfigurations, "UseOwnDeliveryService", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.LblOwnDeliveryPrice.Location = New System.Drawing.Point(278, 173)
        Me.LblOwnDeliveryPrice.Name = "LblOwnDeliveryPrice"
        Me.LblOwnDeliveryPrice.Size = New System.Drawing.Size(100, 13)
        Me.LblOwnDeliveryPrice.TabIndex = 58
        Me.LblOwnDeliveryPrice.Text = "eigene Lieferkosten"
        '
        'LblDistanceInKm
        '
        Me.LblDistanceInKm.AutoSize = True
        Me.LblDistanceInKm.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.BsConfigurations, "UseOwnDeliveryService", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.LblDistanceInKm.Location = New System.Drawing.Point(278, 122)
        Me.LblDistanceInKm.Name = "LblDistanceInKm"
        Me.LblDistanceInKm.Size = New System.Drawing.Size(82, 13)
        Me.LblDistanceInKm.TabIndex = 57
        Me.LblDistanceInKm.Text = "Entfernung [km]"
        '
        'LblFixPriceForDelivery
        '
        Me.LblFixPriceForDelivery.AutoSize = True
        Me.LblFixPriceForDelivery.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.BsConfigurations, "UseForeignDeliveryService", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.LblFixPriceForDelivery.Location = New System.Drawing.Point(278, 69)
        Me.LblFixPriceForDelivery.Name = "LblFixPriceForDelivery"
        Me.LblFixPriceForDelivery.Size = New System.Drawing.Size(75, 13)
        Me.LblFixPriceForDelivery.TabIndex = 56
        Me.LblFixPriceForDelivery.Text = "Lieferfixkosten"
        '
        'TxtEstimatedTotalProcessTimeInHours
        '
        Me.TxtEstimatedTotalProcessTimeInHours.Enabled = False
        Me.TxtEstimatedTotalProcessTimeInHours.Location = New System.Drawing.Point(181, 119)
        Me.TxtEstimatedTotalProcessTimeInHours.Name = "TxtEstimatedTotalProcessTimeInHours"
        Me.TxtEstimatedTotalProcessTimeInHours.Size = New System.Drawing.Size(54, 20)
        Me.TxtEstimatedTotalProcessTimeInHours.TabIndex = 55
        Me.TxtEstimatedTotalProcessTimeInHours.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtEstimatedProcessTimePerItemInMinutes
        '
        Me.TxtEstimatedProcessTimePerItemInMinutes.Enabled = False
        Me.TxtEstimatedProcessTimePerItemInMinutes.Location = New System.Drawing.Point(181, 93)
        Me.TxtEstimatedProcessTimePerItemInMinutes.Name = "TxtEstimatedProcessTimePerItemInMinutes"
        Me.TxtEstimatedProcessTimePerItemInMinutes.Size = New System.Drawing.Size(54, 20)
        Me.TxtEstimatedProcessTimePerItemInMinutes.TabIndex = 54
        Me.TxtEstimatedProcessTimePerItemInMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblEstimatedTotalProcessTimeInHours
        '
        Me.LblEstimatedTotalProcessTimeInHours.AutoSize = True
        Me.LblEstimatedTotalProcessTimeInHours.Location = New System.Drawing.Point(11, 119)
        Me.LblEstimatedTotalProcessTimeInHours.Name = "LblEstimatedTotalProcessTimeInHours"
        Me.LblEstimatedTotalProcessTimeInHours.Size = New System.Drawing.Size(92, 13)
        Me.LblEstimatedTotalProcessTimeInHours.TabIndex = 53
        Me.LblEstimatedTotalProcessTimeInHours.Text = "Sollzeit gesamt [h]"
        '
        'LblEstimatedProcessTimePerItemInMinutes
        '
        Me.LblEstimatedProcessTimePerItemInMinutes.AutoSize = True
        Me.LblEstimatedProcessTimePerItemInMinutes.Location = New System.Drawing.Point(11, 93)
        Me.LblEstimatedProcessTimePerItemInMinutes.Name = "LblEstimatedProcessTimePerItemInMinutes"
        Me.LblEstimatedProcessTimePerItemInMinutes.Size = New System.Drawing.Size(103, 13)
        Me.LblEstimatedProcessTimePerItemInMinutes.TabIndex = 52
        Me.LblEstimatedProcessTimePerItemInMinutes.Text = "Sollzeit pro Teil [min]"
        '
        'NudItemCount
        '
        Me.NudItemCount.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "ItemCount", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudItemCount.Location = New System.Drawing.Point(181, 41)
        Me.NudItemCount.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NudItemCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NudItemCount.Name = "NudItemCount"
        Me.NudItemCount.Size = New System.Drawing.Size(54, 20)
        Me.NudItemCount.TabIndex = 51
        Me.NudItemCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudItemCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LblItemCount
        '
        Me.LblItemCount.AutoSize = True
        Me.LblItemCount.Location = New System.Drawing.Point(11, 43)
        Me.LblItemCount.Name = "LblItemCount"
        Me.LblItemCount.Size = New System.Drawing.Size(69, 13)
        Me.LblItemCount.TabIndex = 50
        Me.LblItemCount.Text = "Sollstückzahl"
        '
        'TpgTools
        '
        Me.TpgTools.Controls.Add(Me.NudAdditionalToolsPrice)
        Me.TpgTools.Controls.Add(Me.LblAdditionalToolsPrice)
        Me.TpgTools.Controls.Add(Me.TxtProcessingPrice)
        Me.TpgTools.Controls.Add(Me.NudProcessingTimePerItemInMinutes)
        Me.TpgTools.Controls.Add(Me.LblProcessingPrice)
        Me.TpgTools.Controls.Add(Me.LblProcessingTimePerItemInMinutes)
        Me.TpgTools.Controls.Add(Me.LblFinalProcessingTimeInMinutes)
        Me.TpgTools.Controls.Add(Me.NudFinalProcessingTimeInMinutes)
        Me.TpgTools.Controls.Add(Me.LblProgrammingTimeInMinutes)
        Me.TpgTools.Controls.Add(Me.NudProgrammingTimeInMinutes)
        Me.TpgTools.Controls.Add(Me.NudSpecialToolCount)
        Me.TpgTools.Controls.Add(Me.NudStandardToolCount)
        Me.TpgTools.Controls.Add(Me.LblSpecialToolCount)
        Me.TpgTools.Controls.Add(Me.LblStandardToolCount)
        Me.TpgTools.ImageIndex = 3
        Me.TpgTools.Location = New System.Drawing.Point(4, 39)
        Me.TpgTools.Name = "TpgTools"
        Me.TpgTools.Padding = New System.Windows.Forms.Padding(3)
        Me.TpgTools.Size = New System.Drawing.Size(743, 317)
        Me.TpgTools.TabIndex = 0
        Me.TpgTools.ToolTipText = "Werkzeuge und Bearbeitung"
        Me.TpgTools.UseVisualStyleBackColor = True
        '
        'NudAdditionalToolsPrice
        '
        Me.NudAdditionalToolsPrice.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "AdditionalToolsPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudAdditionalToolsPrice.DecimalPlaces = 2
        Me.NudAdditionalToolsPrice.Location = New System.Drawing.Point(183, 93)
        Me.NudAdditionalToolsPrice.Name = "NudAdditionalToolsPrice"
        Me.NudAdditionalToolsPrice.Size = New System.Drawing.Size(54, 20)
        Me.NudAdditionalToolsPrice.TabIndex = 60
        Me.NudAdditionalToolsPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblAdditionalToolsPrice
        '
        Me.LblAdditionalToolsPrice.AutoSize = True
        Me.LblAdditionalToolsPrice.Location = New System.Drawing.Point(11, 95)
        Me.LblAdditionalToolsPrice.Name = "LblAdditionalToolsPrice"
        Me.LblAdditionalToolsPrice.Size = New System.Drawing.Size(125, 13)
        Me.LblAdditionalToolsPrice.TabIndex = 59
        Me.LblAdditionalToolsPrice.Text = "Sonderkosten Werkzeug"
        '
        'TxtProcessingPrice
        '
        Me.TxtProcessingPrice.Enabled = False
        Me.TxtProcessingPrice.Location = New System.Drawing.Point(428, 144)
        Me.TxtProcessingPrice.Name = "TxtProcessingPrice"
        Me.TxtProcessingPrice.Size = New System.Drawing.Size(54, 20)
        Me.TxtProcessingPrice.TabIndex = 50
        Me.TxtProcessingPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudProcessingTimePerItemInMinutes
        '
        Me.NudProcessingTimePerItemInMinutes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "ProcessingTimePerItemInMinutes", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudProcessingTimePerItemInMinutes.DecimalPlaces = 2
        Me.NudProcessingTimePerItemInMinutes.Location = New System.Drawing.Point(428, 67)
        Me.NudProcessingTimePerItemInMinutes.Name = "NudProcessingTimePerItemInMinutes"
        Me.NudProcessingTimePerItemInMinutes.Size = New System.Drawing.Size(54, 20)
        Me.NudProcessingTimePerItemInMinutes.TabIndex = 32
        Me.NudProcessingTimePerItemInMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblProcessingPrice
        '
        Me.LblProcessingPrice.AutoSize = True
        Me.LblProcessingPrice.Location = New System.Drawing.Point(256, 146)
        Me.LblProcessingPrice.Name = "LblProcessingPrice"
        Me.LblProcessingPrice.Size = New System.Drawing.Size(101, 13)
        Me.LblProcessingPrice.TabIndex = 29
        Me.LblProcessingPrice.Text = "Bearbeitungskosten"
        '
        'LblProcessingTimePerItemInMinutes
        '
        Me.LblProcessingTimePerItemInMinutes.AutoSize = True
        Me.LblProcessingTimePerItemInMinutes.Location = New System.Drawing.Point(256, 69)
        Me.LblProcessingTimePerItemInMinutes.Name = "LblProcessingTimePerItemInMinutes"
        Me.LblProcessingTimePerItemInMinutes.Size = New System.Drawing.Size(110, 13)
        Me.LblProcessingTimePerItemInMinutes.TabIndex = 28
        Me.LblProcessingTimePerItemInMinutes.Text = "Bearbeitungszeit [min]"
        '
        'LblFinalProcessingTimeInMinutes
        '
        Me.LblFinalProcessingTimeInMinutes.AutoSize = True
        Me.LblFinalProcessingTimeInMinutes.Location = New System.Drawing.Point(256, 95)
        Me.LblFinalProcessingTimeInMinutes.Name = "LblFinalProcessingTimeInMinutes"
        Me.LblFinalProcessingTimeInMinutes.Size = New System.Drawing.Size(156, 13)
        Me.LblFinalProcessingTimeInMinutes.TabIndex = 13
        Me.LblFinalProcessingTimeInMinutes.Text = "Endbearbeitung pro Stück [min]"
        '
        'NudFinalProcessingTimeInMinutes
        '
        Me.NudFinalProcessingTimeInMinutes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "FinalProcessingTimePerItemInMinutes", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudFinalProcessingTimeInMinutes.DecimalPlaces = 2
        Me.NudFinalProcessingTimeInMinutes.Location = New System.Drawing.Point(428, 93)
        Me.NudFinalProcessingTimeInMinutes.Name = "NudFinalProcessingTimeInMinutes"
        Me.NudFinalProcessingTimeInMinutes.Size = New System.Drawing.Size(54, 20)
        Me.NudFinalProcessingTimeInMinutes.TabIndex = 12
        Me.NudFinalProcessingTimeInMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblProgrammingTimeInMinutes
        '
        Me.LblProgrammingTimeInMinutes.AutoSize = True
        Me.LblProgrammingTimeInMinutes.Location = New System.Drawing.Point(256, 43)
        Me.LblProgrammingTimeInMinutes.Name = "LblProgrammingTimeInMinutes"
        Me.LblProgrammingTimeInMinutes.Size = New System.Drawing.Size(108, 13)
        Me.LblProgrammingTimeInMinutes.TabIndex = 11
        Me.LblProgrammingTimeInMinutes.Text = "Programmierung [min]"
        '
        'NudProgrammingTimeInMinutes
        '
        Me.NudProgrammingTimeInMinutes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "ProgrammingTimeInMinutes", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudProgrammingTimeInMinutes.DecimalPlaces = 2
        Me.NudProgrammingTimeInMinutes.Location = New System.Drawing.Point(428, 41)
        Me.NudProgrammingTimeInMinutes.Name = "NudProgrammingTimeInMinutes"
        Me.NudProgrammingTimeInMinutes.Size = New System.Drawing.Size(54, 20)
        Me.NudProgrammingTimeInMinutes.TabIndex = 10
        Me.NudProgrammingTimeInMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudSpecialToolCount
        '
        Me.NudSpecialToolCount.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "SpecialToolsCount", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudSpecialToolCount.Location = New System.Drawing.Point(183, 67)
        Me.NudSpecialToolCount.Name = "NudSpecialToolCount"
        Me.NudSpecialToolCount.Size = New System.Drawing.Size(54, 20)
        Me.NudSpecialToolCount.TabIndex = 7
        Me.NudSpecialToolCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudStandardToolCount
        '
        Me.NudStandardToolCount.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "StandardToolsCount", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudStandardToolCount.Location = New System.Drawing.Point(183, 41)
        Me.NudStandardToolCount.Name = "NudStandardToolCount"
        Me.NudStandardToolCount.Size = New System.Drawing.Size(54, 20)
        Me.NudStandardToolCount.TabIndex = 6
        Me.NudStandardToolCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblSpecialToolCount
        '
        Me.LblSpecialToolCount.AutoSize = True
        Me.LblSpecialToolCount.Location = New System.Drawing.Point(11, 69)
        Me.LblSpecialToolCount.Name = "LblSpecialToolCount"
        Me.LblSpecialToolCount.Size = New System.Drawing.Size(128, 13)
        Me.LblSpecialToolCount.TabIndex = 3
        Me.LblSpecialToolCount.Text = "Anzahl Sonderwerkzeuge"
        '
        'LblStandardToolCount
        '
        Me.LblStandardToolCount.AutoSize = True
        Me.LblStandardToolCount.Location = New System.Drawing.Point(11, 43)
        Me.LblStandardToolCount.Name = "LblStandardToolCount"
        Me.LblStandardToolCount.Size = New System.Drawing.Size(154, 13)
        Me.LblStandardToolCount.TabIndex = 2
        Me.LblStandardToolCount.Text = "Anzahl Standardrüstwerkzeuge"
        '
        'TpgMaterialAndSurface
        '
        Me.TpgMaterialAndSurface.Controls.Add(Me.CbxMaterial)
        Me.TpgMaterialAndSurface.Controls.Add(Me.NudMinimumSurfacePrice)
        Me.TpgMaterialAndSurface.Controls.Add(Me.LblMinimumSurfacePrice)
        Me.TpgMaterialAndSurface.Controls.Add(Me.NudMinimumMaterialPrice)
        Me.TpgMaterialAndSurface.Controls.Add(Me.LblMinimumMaterialPrice)
        Me.TpgMaterialAndSurface.Controls.Add(Me.ChbIncludingSurface)
        Me.TpgMaterialAndSurface.Controls.Add(Me.LblMaterial)
        Me.TpgMaterialAndSurface.Controls.Add(Me.ChbIncludingMaterial)
        Me.TpgMaterialAndSurface.Controls.Add(Me.PnlSurface)
        Me.TpgMaterialAndSurface.Controls.Add(Me.PnlMaterial)
        Me.TpgMaterialAndSurface.ImageIndex = 4
        Me.TpgMaterialAndSurface.Location = New System.Drawing.Point(4, 39)
        Me.TpgMaterialAndSurface.Name = "TpgMaterialAndSurface"
        Me.TpgMaterialAndSurface.Padding = New System.Windows.Forms.Padding(3)
        Me.TpgMaterialAndSurface.Size = New System.Drawing.Size(743, 317)
        Me.TpgMaterialAndSurface.TabIndex = 2
        Me.TpgMaterialAndSurface.ToolTipText = "Material und Oberfläche"
        Me.TpgMaterialAndSurface.UseVisualStyleBackColor = True
        '
        'CbxMaterial
        '
        Me.CbxMaterial.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BsConfigurations, "Material", True))
        Me.CbxMaterial.DataSource = Me.BsProxyMaterial
        Me.CbxMaterial.DisplayMember = "Name"
        Me.CbxMaterial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbxMaterial.FormattingEnabled = True
        Me.CbxMaterial.Location = New System.Drawing.Point(110, 40)
        Me.CbxMaterial.Name = "CbxMaterial"
        Me.CbxMaterial.Size = New System.Drawing.Size(127, 21)
        Me.CbxMaterial.TabIndex = 77
        Me.CbxMaterial.ValueMember = "Material"
        '
        'NudMinimumSurfacePrice
        '
        Me.NudMinimumSurfacePrice.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "MinimumSurfaceDelivererPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudMinimumSurfacePrice.DecimalPlaces = 2
        Me.NudMinimumSurfacePrice.Location = New System.Drawing.Point(437, 68)
        Me.NudMinimumSurfacePrice.Name = "NudMinimumSurfacePrice"
        Me.NudMinimumSurfacePrice.Size = New System.Drawing.Size(54, 20)
        Me.NudMinimumSurfacePrice.TabIndex = 61
        Me.NudMinimumSurfacePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblMinimumSurfacePrice
        '
        Me.LblMinimumSurfacePrice.AutoSize = True
        Me.LblMinimumSurfacePrice.Location = New System.Drawing.Point(256, 70)
        Me.LblMinimumSurfacePrice.Name = "LblMinimumSurfacePrice"
        Me.LblMinimumSurfacePrice.Size = New System.Drawing.Size(175, 13)
        Me.LblMinimumSurfacePrice.TabIndex = 62
        Me.LblMinimumSurfacePrice.Text = "Lieferanten-Mindestwert Oberfläche"
        '
        'NudMinimumMaterialPrice
        '
        Me.NudMinimumMaterialPrice.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "MinimumMaterialDelivererPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudMinimumMaterialPrice.DecimalPlaces = 2
        Me.NudMinimumMaterialPrice.Location = New System.Drawing.Point(183, 68)
        Me.NudMinimumMaterialPrice.Name = "NudMinimumMaterialPrice"
        Me.NudMinimumMaterialPrice.Size = New System.Drawing.Size(54, 20)
        Me.NudMinimumMaterialPrice.TabIndex = 55
        Me.NudMinimumMaterialPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblMinimumMaterialPrice
        '
        Me.LblMinimumMaterialPrice.AutoSize = True
        Me.LblMinimumMaterialPrice.Location = New System.Drawing.Point(11, 70)
        Me.LblMinimumMaterialPrice.Name = "LblMinimumMaterialPrice"
        Me.LblMinimumMaterialPrice.Size = New System.Drawing.Size(160, 13)
        Me.LblMinimumMaterialPrice.TabIndex = 60
        Me.LblMinimumMaterialPrice.Text = "Lieferanten-Mindestwert Material"
        '
        'ChbIncludingSurface
        '
        Me.ChbIncludingSurface.AutoSize = True
        Me.ChbIncludingSurface.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BsConfigurations, "CalculateSurfacePrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ChbIncludingSurface.Location = New System.Drawing.Point(259, 95)
        Me.ChbIncludingSurface.Name = "ChbIncludingSurface"
        Me.ChbIncludingSurface.Size = New System.Drawing.Size(145, 17)
        Me.ChbIncludingSurface.TabIndex = 59
        Me.ChbIncludingSurface.Text = "Oberfläche mitberechnen"
        Me.ChbIncludingSurface.UseVisualStyleBackColor = True
        '
        'LblMaterial
        '
        Me.LblMaterial.AutoSize = True
        Me.LblMaterial.Location = New System.Drawing.Point(11, 43)
        Me.LblMaterial.Name = "LblMaterial"
        Me.LblMaterial.Size = New System.Drawing.Size(44, 13)
        Me.LblMaterial.TabIndex = 31
        Me.LblMaterial.Text = "Material"
        '
        'ChbIncludingMaterial
        '
        Me.ChbIncludingMaterial.AutoSize = True
        Me.ChbIncludingMaterial.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BsConfigurations, "CalculateMaterialPrice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ChbIncludingMaterial.Location = New System.Drawing.Point(14, 95)
        Me.ChbIncludingMaterial.Name = "ChbIncludingMaterial"
        Me.ChbIncludingMaterial.Size = New System.Drawing.Size(130, 17)
        Me.ChbIncludingMaterial.TabIndex = 58
        Me.ChbIncludingMaterial.Text = "Material mitberechnen"
        Me.ChbIncludingMaterial.UseVisualStyleBackColor = True
        '
        'PnlSurface
        '
        Me.PnlSurface.Controls.Add(Me.LblTotalWeightPerItemInKg)
        Me.PnlSurface.Controls.Add(Me.LblSurfacePricePerKg)
        Me.PnlSurface.Controls.Add(Me.TxtSurfacePricePerItem)
        Me.PnlSurface.Controls.Add(Me.NudSurfacePricePerKg)
        Me.PnlSurface.Controls.Add(Me.LblSurfacePricePerItem)
        Me.PnlSurface.Controls.Add(Me.NudTotalWeightPerItemInKg)
        Me.PnlSurface.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.BsConfigurations, "CalculateSurfacePrice", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PnlSurface.Enabled = False
        Me.PnlSurface.Location = New System.Drawing.Point(253, 118)
        Me.PnlSurface.Name = "PnlSurface"
        Me.PnlSurface.Size = New System.Drawing.Size(246, 189)
        Me.PnlSurface.TabIndex = 57
        '
        'LblTotalWeightPerItemInKg
        '
        Me.LblTotalWeightPerItemInKg.AutoSize = True
        Me.LblTotalWeightPerItemInKg.Location = New System.Drawing.Point(3, 4)
        Me.LblTotalWeightPerItemInKg.Name = "LblTotalWeightPerItemInKg"
        Me.LblTotalWeightPerItemInKg.Size = New System.Drawing.Size(124, 13)
        Me.LblTotalWeightPerItemInKg.TabIndex = 43
        Me.LblTotalWeightPerItemInKg.Text = "Gewicht fertiges Teil [kg]"
        '
        'LblSurfacePricePerKg
        '
        Me.LblSurfacePricePerKg.AutoSize = True
        Me.LblSurfacePricePerKg.Location = New System.Drawing.Point(3, 30)
        Me.LblSurfacePricePerKg.Name = "LblSurfacePricePerKg"
        Me.LblSurfacePricePerKg.Size = New System.Drawing.Size(130, 13)
        Me.LblSurfacePricePerKg.TabIndex = 42
        Me.LblSurfacePricePerKg.Text = "Oberflächenkosten pro kg"
        '
        'TxtSurfacePricePerItem
        '
        Me.TxtSurfacePricePerItem.Enabled = False
        Me.TxtSurfacePricePerItem.Location = New System.Drawing.Point(184, 54)
        Me.TxtSurfacePricePerItem.Name = "TxtSurfacePricePerItem"
        Me.TxtSurfacePricePerItem.Size = New System.Drawing.Size(54, 20)
        Me.TxtSurfacePricePerItem.TabIndex = 55
        Me.TxtSurfacePricePerItem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudSurfacePricePerKg
        '
        Me.NudSurfacePricePerKg.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "SurfacePricePerKG", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudSurfacePricePerKg.DecimalPlaces = 2
        Me.NudSurfacePricePerKg.Location = New System.Drawing.Point(184, 28)
        Me.NudSurfacePricePerKg.Name = "NudSurfacePricePerKg"
        Me.NudSurfacePricePerKg.Size = New System.Drawing.Size(54, 20)
        Me.NudSurfacePricePerKg.TabIndex = 51
        Me.NudSurfacePricePerKg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblSurfacePricePerItem
        '
        Me.LblSurfacePricePerItem.AutoSize = True
        Me.LblSurfacePricePerItem.Location = New System.Drawing.Point(3, 56)
        Me.LblSurfacePricePerItem.Name = "LblSurfacePricePerItem"
        Me.LblSurfacePricePerItem.Size = New System.Drawing.Size(146, 13)
        Me.LblSurfacePricePerItem.TabIndex = 54
        Me.LblSurfacePricePerItem.Text = "Oberflächenkosten pro Stück"
        '
        'NudTotalWeightPerItemInKg
        '
        Me.NudTotalWeightPerItemInKg.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "SurfaceWeightPerItemInKG", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudTotalWeightPerItemInKg.DecimalPlaces = 2
        Me.NudTotalWeightPerItemInKg.Location = New System.Drawing.Point(184, 2)
        Me.NudTotalWeightPerItemInKg.Name = "NudTotalWeightPerItemInKg"
        Me.NudTotalWeightPerItemInKg.Size = New System.Drawing.Size(54, 20)
        Me.NudTotalWeightPerItemInKg.TabIndex = 52
        Me.NudTotalWeightPerItemInKg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PnlMaterial
        '
        Me.PnlMaterial.Controls.Add(Me.LblLength)
        Me.PnlMaterial.Controls.Add(Me.LblWidth)
        Me.PnlMaterial.Controls.Add(Me.TxtMaterialPricePerItem)
        Me.PnlMaterial.Controls.Add(Me.LblHeight)
        Me.PnlMaterial.Controls.Add(Me.TxtWeightInKg)
        Me.PnlMaterial.Controls.Add(Me.NudMaterialPriceFactor)
        Me.PnlMaterial.Controls.Add(Me.NudLength)
        Me.PnlMaterial.Controls.Add(Me.LblMaterialPriceFactor)
        Me.PnlMaterial.Controls.Add(Me.NudWidth)
        Me.PnlMaterial.Controls.Add(Me.LblMaterialPricePerItem)
        Me.PnlMaterial.Controls.Add(Me.NudHeight)
        Me.PnlMaterial.Controls.Add(Me.LblPricePerKg)
        Me.PnlMaterial.Controls.Add(Me.NudPricePerKg)
        Me.PnlMaterial.Controls.Add(Me.LblWeightInKg)
        Me.PnlMaterial.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.BsConfigurations, "CalculateMaterialPrice", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PnlMaterial.Enabled = False
        Me.PnlMaterial.Location = New System.Drawing.Point(8, 118)
        Me.PnlMaterial.Name = "PnlMaterial"
        Me.PnlMaterial.Size = New System.Drawing.Size(239, 189)
        Me.PnlMaterial.TabIndex = 56
        '
        'LblLength
        '
        Me.LblLength.AutoSize = True
        Me.LblLength.Location = New System.Drawing.Point(3, 4)
        Me.LblLength.Name = "LblLength"
        Me.LblLength.Size = New System.Drawing.Size(62, 13)
        Me.LblLength.TabIndex = 28
        Me.LblLength.Text = "Länge [mm]"
        '
        'LblWidth
        '
        Me.LblWidth.AutoSize = True
        Me.LblWidth.Location = New System.Drawing.Point(3, 30)
        Me.LblWidth.Name = "LblWidth"
        Me.LblWidth.Size = New System.Drawing.Size(59, 13)
        Me.LblWidth.TabIndex = 29
        Me.LblWidth.Text = "Breite [mm]"
        '
        'TxtMaterialPricePerItem
        '
        Me.TxtMaterialPricePerItem.Enabled = False
        Me.TxtMaterialPricePerItem.Location = New System.Drawing.Point(175, 158)
        Me.TxtMaterialPricePerItem.Name = "TxtMaterialPricePerItem"
        Me.TxtMaterialPricePerItem.Size = New System.Drawing.Size(54, 20)
        Me.TxtMaterialPricePerItem.TabIndex = 53
        Me.TxtMaterialPricePerItem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblHeight
        '
        Me.LblHeight.AutoSize = True
        Me.LblHeight.Location = New System.Drawing.Point(3, 56)
        Me.LblHeight.Name = "LblHeight"
        Me.LblHeight.Size = New System.Drawing.Size(58, 13)
        Me.LblHeight.TabIndex = 30
        Me.LblHeight.Text = "Höhe [mm]"
        '
        'TxtWeightInKg
        '
        Me.TxtWeightInKg.Enabled = False
        Me.TxtWeightInKg.Location = New System.Drawing.Point(175, 80)
        Me.TxtWeightInKg.Name = "TxtWeightInKg"
        Me.TxtWeightInKg.Size = New System.Drawing.Size(54, 20)
        Me.TxtWeightInKg.TabIndex = 50
        Me.TxtWeightInKg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NudMaterialPriceFactor
        '
        Me.NudMaterialPriceFactor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "AdditionalMaterialFactor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudMaterialPriceFactor.DecimalPlaces = 2
        Me.NudMaterialPriceFactor.Location = New System.Drawing.Point(175, 132)
        Me.NudMaterialPriceFactor.Name = "NudMaterialPriceFactor"
        Me.NudMaterialPriceFactor.Size = New System.Drawing.Size(54, 20)
        Me.NudMaterialPriceFactor.TabIndex = 46
        Me.NudMaterialPriceFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudMaterialPriceFactor.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NudLength
        '
        Me.NudLength.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "ItemLength", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudLength.DecimalPlaces = 2
        Me.NudLength.Location = New System.Drawing.Point(156, 2)
        Me.NudLength.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NudLength.Name = "NudLength"
        Me.NudLength.Size = New System.Drawing.Size(73, 20)
        Me.NudLength.TabIndex = 32
        Me.NudLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblMaterialPriceFactor
        '
        Me.LblMaterialPriceFactor.AutoSize = True
        Me.LblMaterialPriceFactor.Location = New System.Drawing.Point(3, 134)
        Me.LblMaterialPriceFactor.Name = "LblMaterialPriceFactor"
        Me.LblMaterialPriceFactor.Size = New System.Drawing.Size(122, 13)
        Me.LblMaterialPriceFactor.TabIndex = 41
        Me.LblMaterialPriceFactor.Text = "Materialaufschlagsfaktor"
        '
        'NudWidth
        '
        Me.NudWidth.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "ItemWidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudWidth.DecimalPlaces = 2
        Me.NudWidth.Location = New System.Drawing.Point(156, 28)
        Me.NudWidth.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NudWidth.Name = "NudWidth"
        Me.NudWidth.Size = New System.Drawing.Size(73, 20)
        Me.NudWidth.TabIndex = 33
        Me.NudWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblMaterialPricePerItem
        '
        Me.LblMaterialPricePerItem.AutoSize = True
        Me.LblMaterialPricePerItem.Location = New System.Drawing.Point(3, 160)
        Me.LblMaterialPricePerItem.Name = "LblMaterialPricePerItem"
        Me.LblMaterialPricePerItem.Size = New System.Drawing.Size(140, 13)
        Me.LblMaterialPricePerItem.TabIndex = 40
        Me.LblMaterialPricePerItem.Text = "Materialkosten pro Stück [€]"
        '
        'NudHeight
        '
        Me.NudHeight.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "ItemHeight", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudHeight.DecimalPlaces = 2
        Me.NudHeight.Location = New System.Drawing.Point(156, 54)
        Me.NudHeight.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NudHeight.Name = "NudHeight"
        Me.NudHeight.Size = New System.Drawing.Size(73, 20)
        Me.NudHeight.TabIndex = 34
        Me.NudHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblPricePerKg
        '
        Me.LblPricePerKg.AutoSize = True
        Me.LblPricePerKg.Location = New System.Drawing.Point(3, 108)
        Me.LblPricePerKg.Name = "LblPricePerKg"
        Me.LblPricePerKg.Size = New System.Drawing.Size(63, 13)
        Me.LblPricePerKg.TabIndex = 39
        Me.LblPricePerKg.Text = "Preis pro kg"
        '
        'NudPricePerKg
        '
        Me.NudPricePerKg.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "MaterialPricePerKG", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudPricePerKg.DecimalPlaces = 2
        Me.NudPricePerKg.Location = New System.Drawing.Point(175, 106)
        Me.NudPricePerKg.Name = "NudPricePerKg"
        Me.NudPricePerKg.Size = New System.Drawing.Size(54, 20)
        Me.NudPricePerKg.TabIndex = 38
        Me.NudPricePerKg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblWeightInKg
        '
        Me.LblWeightInKg.AutoSize = True
        Me.LblWeightInKg.Location = New System.Drawing.Point(3, 82)
        Me.LblWeightInKg.Name = "LblWeightInKg"
        Me.LblWeightInKg.Size = New System.Drawing.Size(103, 13)
        Me.LblWeightInKg.TabIndex = 37
        Me.LblWeightInKg.Text = "Gewicht Rohteil [kg]"
        '
        'TpgSettingsAndFixations
        '
        Me.TpgSettingsAndFixations.Controls.Add(Me.SpcFixationsAndSettings)
        Me.TpgSettingsAndFixations.ImageIndex = 5
        Me.TpgSettingsAndFixations.Location = New System.Drawing.Point(4, 39)
        Me.TpgSettingsAndFixations.Name = "TpgSettingsAndFixations"
        Me.TpgSettingsAndFixations.Padding = New System.Windows.Forms.Padding(3)
        Me.TpgSettingsAndFixations.Size = New System.Drawing.Size(743, 317)
        Me.TpgSettingsAndFixations.TabIndex = 1
        Me.TpgSettingsAndFixations.ToolTipText = "Spann- und Rüstdaten"
        Me.TpgSettingsAndFixations.UseVisualStyleBackColor = True
        '
        'SpcFixationsAndSettings
        '
        Me.SpcFixationsAndSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpcFixationsAndSettings.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SpcFixationsAndSettings.IsSplitterFixed = True
        Me.SpcFixationsAndSettings.Location = New System.Drawing.Point(3, 3)
        Me.SpcFixationsAndSettings.Name = "SpcFixationsAndSettings"
        Me.SpcFixationsAndSettings.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SpcFixationsAndSettings.Panel1
        '
        Me.SpcFixationsAndSettings.Panel1.Controls.Add(Me.DgvSettings)
        '
        'SpcFixationsAndSettings.Panel2
        '
        Me.SpcFixationsAndSettings.Panel2.Controls.Add(Me.TxtBasicSettingTimeInMinutes)
        Me.SpcFixationsAndSettings.Panel2.Controls.Add(Me.LblBasicSettingTimeInMinutes)
        Me.SpcFixationsAndSettings.Panel2.Controls.Add(Me.LblFixationTimePerItemInMinutes)
        Me.SpcFixationsAndSettings.Panel2.Controls.Add(Me.TxtSettingTimeInMinutes)
        Me.SpcFixationsAndSettings.Panel2.Controls.Add(Me.TxtFixationTimePerItemInMinutes)
        Me.SpcFixationsAndSettings.Panel2.Controls.Add(Me.TxtFixationPricePerItem)
        Me.SpcFixationsAndSettings.Panel2.Controls.Add(Me.TxtSettingPrice)
        Me.SpcFixationsAndSettings.Panel2.Controls.Add(Me.LblFixationPricePerItem)
        Me.SpcFixationsAndSettings.Panel2.Controls.Add(Me.LblSettingPrice)
        Me.SpcFixationsAndSettings.Panel2.Controls.Add(Me.LblSettingTimeInMinutes)
        Me.SpcFixationsAndSettings.Panel2.Controls.Add(Me.BtnDeleteCurrentTool)
        Me.SpcFixationsAndSettings.Panel2.Controls.Add(Me.BtnAddTool)
        Me.SpcFixationsAndSettings.Panel2.Controls.Add(Me.NudTimeInMinutesForFirstPreparations)
        Me.SpcFixationsAndSettings.Panel2.Controls.Add(Me.LblTimeInMinutesForFirstPreparations)
        Me.SpcFixationsAndSettings.Size = New System.Drawing.Size(737, 311)
        Me.SpcFixationsAndSettings.SplitterDistance = 224
        Me.SpcFixationsAndSettings.TabIndex = 0
        '
        'DgvSettings
        '
        Me.DgvSettings.AllowUserToAddRows = False
        Me.DgvSettings.AllowUserToDeleteRows = False
        Me.DgvSettings.AllowUserToResizeColumns = False
        Me.DgvSettings.AllowUserToResizeRows = False
        Me.DgvSettings.AutoGenerateColumns = False
        Me.DgvSettings.BackgroundColor = System.Drawing.Color.White
        Me.DgvSettings.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvSettings.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColName, Me.ColBasicSettingsCount, Me.ColFixationCountPerItem})
        Me.DgvSettings.DataSource = Me.BsFixationToolsInCurrentConfiguration
        Me.DgvSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DgvSettings.Location = New System.Drawing.Point(0, 0)
        Me.DgvSettings.Name = "DgvSettings"
        Me.DgvSettings.RowHeadersVisible = False
        Me.DgvSettings.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DgvSettings.Size = New System.Drawing.Size(737, 224)
        Me.DgvSettings.TabIndex = 2
        '
        'ColName
        '
        Me.ColName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColName.DataPropertyName = "Name"
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.LightGray
        Me.ColName.DefaultCellStyle = DataGridViewCellStyle16
        Me.ColName.HeaderText = "Name"
        Me.ColName.Name = "ColName"
        Me.ColName.ReadOnly = True
        '
        'ColBasicSettingsCount
        '
        Me.ColBasicSettingsCount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColBasicSettingsCount.DataPropertyName = "BasicSettingsCount"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColBasicSettingsCount.DefaultCellStyle = DataGridViewCellStyle15
        Me.ColBasicSettingsCount.HeaderText = "Grundrüstenzahl"
        Me.ColBasicSettingsCount.Name = "ColBasicSettingsCount"
        Me.ColBasicSettingsCount.Width = 109
        '
        'ColFixationCountPerItem
        '
        Me.ColFixationCountPerItem.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColFixationCountPerItem.DataPropertyName = "FixationCountPerItem"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColFixationCountPerItem.DefaultCellStyle = DataGridViewCellStyle13
        Me.ColFixationCountPerItem.HeaderText = "Spannungen pro Stück"
        Me.ColFixationCountPerItem.Name = "ColFixationCountPerItem"
        Me.ColFixationCountPerItem.Width = 105
        '
        'BsFixationToolsInCurrentConfiguration
        '
        Me.BsFixationToolsInCurrentConfiguration.DataMember = "FixationToolList"
        Me.BsFixationToolsInCurrentConfiguration.DataSource = Me.BsConfigurations
        '
        'TxtBasicSettingTimeInMinutes
        '
        Me.TxtBasicSettingTimeInMinutes.Enabled = False
        Me.TxtBasicSettingTimeInMinutes.Location = New System.Drawing.Point(425, 5)
        Me.TxtBasicSettingTimeInMinutes.Name = "TxtBasicSettingTimeInMinutes"
        Me.TxtBasicSettingTimeInMinutes.Size = New System.Drawing.Size(54, 20)
        Me.TxtBasicSettingTimeInMinutes.TabIndex = 69
        Me.TxtBasicSettingTimeInMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblBasicSettingTimeInMinutes
        '
        Me.LblBasicSettingTimeInMinutes.AutoSize = True
        Me.LblBasicSettingTimeInMinutes.Location = New System.Drawing.Point(253, 7)
        Me.LblBasicSettingTimeInMinutes.Name = "LblBasicSettingTimeInMinutes"
        Me.LblBasicSettingTimeInMinutes.Size = New System.Drawing.Size(94, 13)
        Me.LblBasicSettingTimeInMinutes.TabIndex = 68
        Me.LblBasicSettingTimeInMinutes.Text = "Grundrüstzeit [min]"
        '
        'LblFixationTimePerItemInMinutes
        '
        Me.LblFixationTimePerItemInMinutes.AutoSize = True
        Me.LblFixationTimePerItemInMinutes.Location = New System.Drawing.Point(8, 34)
        Me.LblFixationTimePerItemInMinutes.Name = "LblFixationTimePerItemInMinutes"
        Me.LblFixationTimePerItemInMinutes.Size = New System.Drawing.Size(117, 13)
        Me.LblFixationTimePerItemInMinutes.TabIndex = 67
        Me.LblFixationTimePerItemInMinutes.Text = "Spannzeit pro Teil [min]"
        '
        'TxtSettingTimeInMinutes
        '
        Me.TxtSettingTimeInMinutes.Enabled = False
        Me.TxtSettingTimeInMinutes.Location = New System.Drawing.Point(180, 57)
        Me.TxtSettingTimeInMinutes.Name = "TxtSettingTimeInMinutes"
        Me.TxtSettingTimeInMinutes.Size = New System.Drawing.Size(54, 20)
        Me.TxtSettingTimeInMinutes.TabIndex = 66
        Me.TxtSettingTimeInMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtFixationTimePerItemInMinutes
        '
        Me.TxtFixationTimePerItemInMinutes.Enabled = False
        Me.TxtFixationTimePerItemInMinutes.Location = New System.Drawing.Point(180, 31)
        Me.TxtFixationTimePerItemInMinutes.Name = "TxtFixationTimePerItemInMinutes"
        Me.TxtFixationTimePerItemInMinutes.Size = New System.Drawing.Size(54, 20)
        Me.TxtFixationTimePerItemInMinutes.TabIndex = 65
        Me.TxtFixationTimePerItemInMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtFixationPricePerItem
        '
        Me.TxtFixationPricePerItem.Enabled = False
        Me.TxtFixationPricePerItem.Location = New System.Drawing.Point(425, 57)
        Me.TxtFixationPricePerItem.Name = "TxtFixationPricePerItem"
        Me.TxtFixationPricePerItem.Size = New System.Drawing.Size(54, 20)
        Me.TxtFixationPricePerItem.TabIndex = 64
        Me.TxtFixationPricePerItem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtSettingPrice
        '
        Me.TxtSettingPrice.Enabled = False
        Me.TxtSettingPrice.Location = New System.Drawing.Point(425, 31)
        Me.TxtSettingPrice.Name = "TxtSettingPrice"
        Me.TxtSettingPrice.Size = New System.Drawing.Size(54, 20)
        Me.TxtSettingPrice.TabIndex = 63
        Me.TxtSettingPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblFixationPricePerItem
        '
        Me.LblFixationPricePerItem.AutoSize = True
        Me.LblFixationPricePerItem.Location = New System.Drawing.Point(253, 59)
        Me.LblFixationPricePerItem.Name = "LblFixationPricePerItem"
        Me.LblFixationPricePerItem.Size = New System.Drawing.Size(108, 13)
        Me.LblFixationPricePerItem.TabIndex = 62
        Me.LblFixationPricePerItem.Text = "Spannkosten pro Teil"
        '
        'LblSettingPrice
        '
        Me.LblSettingPrice.AutoSize = True
        Me.LblSettingPrice.Location = New System.Drawing.Point(253, 33)
        Me.LblSettingPrice.Name = "LblSettingPrice"
        Me.LblSettingPrice.Size = New System.Drawing.Size(61, 13)
        Me.LblSettingPrice.TabIndex = 61
        Me.LblSettingPrice.Text = "Rüstkosten"
        '
        'LblSettingTimeInMinutes
        '
        Me.LblSettingTimeInMinutes.AutoSize = True
        Me.LblSettingTimeInMinutes.Location = New System.Drawing.Point(8, 60)
        Me.LblSettingTimeInMinutes.Name = "LblSettingTimeInMinutes"
        Me.LblSettingTimeInMinutes.Size = New System.Drawing.Size(70, 13)
        Me.LblSettingTimeInMinutes.TabIndex = 60
        Me.LblSettingTimeInMinutes.Text = "Rüstzeit [min]"
        '
        'BtnDeleteCurrentTool
        '
        Me.BtnDeleteCurrentTool.Location = New System.Drawing.Point(611, 3)
        Me.BtnDeleteCurrentTool.Name = "BtnDeleteCurrentTool"
        Me.BtnDeleteCurrentTool.Size = New System.Drawing.Size(120, 46)
        Me.BtnDeleteCurrentTool.TabIndex = 15
        Me.BtnDeleteCurrentTool.Text = "[X] Spannmittel entfernen"
        Me.BtnDeleteCurrentTool.UseVisualStyleBackColor = True
        '
        'BtnAddTool
        '
        Me.BtnAddTool.Location = New System.Drawing.Point(485, 3)
        Me.BtnAddTool.Name = "BtnAddTool"
        Me.BtnAddTool.Size = New System.Drawing.Size(120, 46)
        Me.BtnAddTool.TabIndex = 14
        Me.BtnAddTool.Text = "[+] Spannmittel hinzufügen"
        Me.BtnAddTool.UseVisualStyleBackColor = True
        '
        'NudTimeInMinutesForFirstPreparations
        '
        Me.NudTimeInMinutesForFirstPreparations.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "TimeInMinutesForFirstPreparations", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudTimeInMinutesForFirstPreparations.Location = New System.Drawing.Point(180, 5)
        Me.NudTimeInMinutesForFirstPreparations.Name = "NudTimeInMinutesForFirstPreparations"
        Me.NudTimeInMinutesForFirstPreparations.Size = New System.Drawing.Size(54, 20)
        Me.NudTimeInMinutesForFirstPreparations.TabIndex = 12
        Me.NudTimeInMinutesForFirstPreparations.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblTimeInMinutesForFirstPreparations
        '
        Me.LblTimeInMinutesForFirstPreparations.AutoSize = True
        Me.LblTimeInMinutesForFirstPreparations.Location = New System.Drawing.Point(8, 7)
        Me.LblTimeInMinutesForFirstPreparations.Name = "LblTimeInMinutesForFirstPreparations"
        Me.LblTimeInMinutesForFirstPreparations.Size = New System.Drawing.Size(143, 13)
        Me.LblTimeInMinutesForFirstPreparations.TabIndex = 11
        Me.LblTimeInMinutesForFirstPreparations.Text = "Antast- und Ausrichtzeit [min]"
        '
        'TpgToolTimes
        '
        Me.TpgToolTimes.Controls.Add(Me.NudSettingTimePerStandardTool)
        Me.TpgToolTimes.Controls.Add(Me.LblSettingTimePerStandardTool)
        Me.TpgToolTimes.Controls.Add(Me.NudSettingTimePerSpecialTool)
        Me.TpgToolTimes.Controls.Add(Me.LblSettingTimePerSpecialTool)
        Me.TpgToolTimes.ImageIndex = 6
        Me.TpgToolTimes.Location = New System.Drawing.Point(4, 39)
        Me.TpgToolTimes.Name = "TpgToolTimes"
        Me.TpgToolTimes.Padding = New System.Windows.Forms.Padding(3)
        Me.TpgToolTimes.Size = New System.Drawing.Size(743, 317)
        Me.TpgToolTimes.TabIndex = 8
        Me.TpgToolTimes.ToolTipText = "Rüstzeiten"
        Me.TpgToolTimes.UseVisualStyleBackColor = True
        '
        'NudSettingTimePerStandardTool
        '
        Me.NudSettingTimePerStandardTool.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "StandardToolsTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudSettingTimePerStandardTool.DecimalPlaces = 2
        Me.NudSettingTimePerStandardTool.Location = New System.Drawing.Point(183, 40)
        Me.NudSettingTimePerStandardTool.Name = "NudSettingTimePerStandardTool"
        Me.NudSettingTimePerStandardTool.Size = New System.Drawing.Size(54, 20)
        Me.NudSettingTimePerStandardTool.TabIndex = 66
        Me.NudSettingTimePerStandardTool.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblSettingTimePerStandardTool
        '
        Me.LblSettingTimePerStandardTool.AutoSize = True
        Me.LblSettingTimePerStandardTool.Location = New System.Drawing.Point(11, 42)
        Me.LblSettingTimePerStandardTool.Name = "LblSettingTimePerStandardTool"
        Me.LblSettingTimePerStandardTool.Size = New System.Drawing.Size(155, 13)
        Me.LblSettingTimePerStandardTool.TabIndex = 65
        Me.LblSettingTimePerStandardTool.Text = "Rüstzeit pro Standardwerkzeug"
        '
        'NudSettingTimePerSpecialTool
        '
        Me.NudSettingTimePerSpecialTool.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BsConfigurations, "SpecialToolsTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NudSettingTimePerSpecialTool.DecimalPlaces = 2
        Me.NudSettingTimePerSpecialTool.Location = New System.Drawing.Point(183, 66)
        Me.NudSettingTimePerSpecialTool.Name = "NudSettingTimePerSpecialTool"
        Me.NudSettingTimePerSpecialTool.Size = New System.Drawing.Size(54, 20)
        Me.NudSettingTimePerSpecialTool.TabIndex = 64
        Me.NudSettingTimePerSpecialTool.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblSettingTimePerSpecialTool
        '
        Me.LblSettingTimePerSpecialTool.AutoSize = True
        Me.LblSettingTimePerSpecialTool.Location = New System.Drawing.Point(11, 68)
        Me.LblSettingTimePerSpecialTool.Name = "LblSettingTimePerSpecialTool"
        Me.LblSettingTimePerSpecialTool.Size = New System.Drawing.Size(146, 13)
        Me.LblSettingTimePerSpecialTool.TabIndex = 63
        Me.LblSettingTimePerSpecialTool.Text = "Rüstzeit pro Spezialwerkzeug"
        '
        'TpgProcessingTimeFactors
        '
        Me.TpgProcessingTimeFactors.Controls.Add(Me.SpcProcessingTimeFactorContainer)
        Me.TpgProcessingTimeFactors.ImageIndex = 7
        Me.TpgProcessingTimeFactors.Location = New System.Drawing.Point(4, 39)
        Me.TpgProcessingTimeFactors.Name = "TpgProcessingTimeFactors"
        Me.TpgProcessingTimeFactors.Padding = New System.Windows.Forms.Padding(3)
        Me.TpgProcessingTimeFactors.Size = New System.Drawing.Size(743, 317)
        Me.TpgProcessingTimeFactors.TabIndex = 7
        Me.TpgProcessingTimeFactors.ToolTipText = "Einzelstückbearbeitungszeiten"
        Me.TpgProcessingTimeFactors.UseVisualStyleBackColor = True
        '
        'SpcProcessingTimeFactorContainer
        '
        Me.SpcProcessingTimeFactorContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpcProcessingTimeFactorContainer.IsSplitterFixed = True
        Me.SpcProcessingTimeFactorContainer.Location = New System.Drawing.Point(3, 3)
        Me.SpcProcessingTimeFactorContainer.Name = "SpcProcessingTimeFactorContainer"
        Me.SpcProcessingTimeFactorContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SpcProcessingTimeFactorContainer.Panel1
        '
        Me.SpcProcessingTimeFactorContainer.Panel1.Controls.Add(Me.LblProcessingTimeFactorDescription)
        '
        'SpcProcessingTimeFactorContainer.Panel2
        '
        Me.SpcProcessingTimeFactorContainer.Panel2.Controls.Add(Me.SpcProcessingTimeFactors)
        Me.SpcProcessingTimeFactorContainer.Size = New System.Drawing.Size(737, 311)
        Me.SpcProcessingTimeFactorContainer.SplitterDistance = 35
        Me.SpcProcessingTimeFactorContainer.TabIndex = 0
        '
        'LblProcessingTimeFactorDescription
        '
        Me.LblProcessingTimeFactorDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblProcessingTimeFactorDescription.Location = New System.Drawing.Point(0, 0)
        Me.LblProcessingTimeFactorDescription.Name = "LblProcessingTimeFactorDescription"
        Me.LblProcessingTimeFactorDescription.Size = New System.Drawing.Size(737, 35)
        Me.LblProcessingTimeFactorDescription.TabIndex = 2
        Me.LblProcessingTimeFactorDescription.Text = resources.GetString("LblProcessingTimeFactorDescription.Text")
        '
        'SpcProcessingTimeFactors
        '
        Me.SpcProcessingTimeFactors.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpcProcessingTimeFactors.IsSplitterFixed = True
        Me.SpcProcessingTimeFactors.Location = New System.Drawing.Point(0, 0)
        Me.SpcProcessingTimeFactors.Name = "SpcProcessingTimeFactors"
        '
        'SpcProcessingTimeFactors.Panel1
        '
        Me.SpcProcessingTimeFactors.Panel1.Controls.Add(Me.DgvProcessingTimeFactors)
        '
        'SpcProcessingTimeFactors.Panel2
        '
        Me.SpcProcessingTimeFactors.Panel2.Controls.Add(Me.BtnDeleteProcessingTimeFactor)
        Me.SpcProcessingTimeFactors.Panel2.Controls.Add(Me.BtnAddProcessingTimeFactor)
        Me.SpcProcessingTimeFactors.Size = New System.Drawing.Size(737, 272)
        Me.SpcProcessingTimeFactors.SplitterDistance = 684
        Me.SpcProcessingTimeFactors.TabIndex = 2
        '
        'DgvProcessingTimeFactors
        '
        Me.DgvProcessingTimeFactors.AllowUserToAddRows = False
        Me.DgvProcessingTimeFactors.AllowUserToDeleteRows = False
        Me.DgvProcessingTimeFactors.AllowUserToResizeColumns = False
        Me.DgvProcessingTimeFactors.AllowUserToResizeRows = False
        Me.DgvProcessingTimeFactors.AutoGenerateColumns = False
        Me.DgvProcessingTimeFactors.BackgroundColor = System.Drawing.Color.White
        Me.DgvProcessingTimeFactors.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvProcessingTimeFactors.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColPieceID, Me.ColProcessingTimeFactor})
        Me.DgvProcessingTimeFactors.DataSource = Me.BsProcessingTimeFactors
        Me.DgvProcessingTimeFactors.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DgvProcessingTimeFactors.Location = New System.Drawing.Point(0, 0)
        Me.DgvProcessingTimeFactors.Name = "DgvProcessingTimeFactors"
        Me.DgvProcessingTimeFactors.RowHeadersVisible = False
        Me.DgvProcessingTimeFactors.Size = New System.Drawing.Size(684, 272)
        Me.DgvProcessingTimeFactors.TabIndex = 0
        '
        'ColPieceID
        '
        Me.ColPieceID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColPieceID.DataPropertyName = "PieceID"
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.LightGray
        Me.ColPieceID.DefaultCellStyle = DataGridViewCellStyle9
        Me.ColPieceID.HeaderText = "Werkstücknummer"
        Me.ColPieceID.Name = "ColPieceID"
        Me.ColPieceID.ReadOnly = True
        '
        'ColProcessingTimeFactor
        '
        Me.ColProcessingTimeFactor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColProcessingTimeFactor.DataPropertyName = "TimeFactor"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColProcessingTimeFactor.DefaultCellStyle = DataGridViewCellStyle10
        Me.ColProcessingTimeFactor.HeaderText = "Zeitfaktor"
        Me.ColProcessingTimeFactor.Name = "ColProcessingTimeFactor"
        Me.ColProcessingTimeFactor.Width = 77
        '
        'BsProcessingTimeFactors
        '
        Me.BsProcessingTimeFactors.DataMember = "ProcessingTimeFactorList"
        Me.BsProcessingTimeFactors.DataSource = Me.BsConfigurations
        '
        'BtnDeleteProcessingTimeFactor
        '
        Me.BtnDeleteProcessingTimeFactor.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnDeleteProcessingTimeFactor.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDeleteProcessingTimeFactor.ForeColor = System.Drawing.Color.Red
        Me.BtnDeleteProcessingTimeFactor.Location = New System.Drawing.Point(0, 50)
        Me.BtnDeleteProcessingTimeFactor.Name = "BtnDeleteProcessingTimeFactor"
        Me.BtnDeleteProcessingTimeFactor.Size = New System.Drawing.Size(49, 50)
        Me.BtnDeleteProcessingTimeFactor.TabIndex = 4
        Me.BtnDeleteProcessingTimeFactor.Text = "X"
        Me.BtnDeleteProcessingTimeFactor.UseVisualStyleBackColor = True
        '
        'BtnAddProcessingTimeFactor
        '
        Me.BtnAddProcessingTimeFactor.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnAddProcessingTimeFactor.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddProcessingTimeFactor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnAddProcessingTimeFactor.Location = New System.Drawing.Point(0, 0)
        Me.BtnAddProcessingTimeFactor.Name = "BtnAddProcessingTimeFactor"
        Me.BtnAddProcessingTimeFactor.Size = New System.Drawing.Size(49, 50)
        Me.BtnAddProcessingTimeFactor.TabIndex = 3
        Me.BtnAddProcessingTimeFactor.Text = "+"
        Me.BtnAddProcessingTimeFactor.UseVisualStyleBackColor = True
        '
        'TpgOffers
        '
        Me.TpgOffers.Controls.Add(Me.SpcOffers)
        Me.TpgOffers.ImageIndex = 8
        Me.TpgOffers.Location = New System.Drawing.Point(4, 39)
        Me.TpgOffers.Name = "TpgOffers"
        Me.TpgOffers.Padding = New System.Windows.Forms.Padding(3)
        Me.TpgOffers.Size = New System.Drawing.Size(743, 317)
        Me.TpgOffers.TabIndex = 5
        Me.TpgOffers.ToolTipText = "Angebote"
        Me.TpgOffers.UseVisualStyleBackColor = True
        '
        'SpcOffers
        '
        Me.SpcOffers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpcOffers.Location = New System.Drawing.Point(3, 3)
        Me.SpcOffers.Name = "SpcOffers"
        Me.SpcOffers.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SpcOffers.Panel1
        '
        Me.SpcOffers.Panel1.Controls.Add(Me.DgvOffers)
        '
        'SpcOffers.Panel2
        '
        Me.SpcOffers.Panel2.Controls.Add(Me.BtnCreateOutputFile)
        Me.SpcOffers.Panel2.Controls.Add(Me.BtnDeleteCurrentOffer)
        Me.SpcOffers.Size = New System.Drawing.Size(737, 311)
        Me.SpcOffers.SplitterDistance = 183
        Me.SpcOffers.TabIndex = 0
        '
        'DgvOffers
        '
        Me.DgvOffers.AllowUserToAddRows = False
        Me.DgvOffers.AllowUserToDeleteRows = False
        Me.DgvOffers.AllowUserToResizeColumns = False
        Me.DgvOffers.AllowUserToResizeRows = False
        Me.DgvOffers.AutoGenerateColumns = False
        Me.DgvOffers.BackgroundColor = System.Drawing.Color.White
        Me.DgvOffers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvOffers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemCountDataGridViewTextBoxColumn, Me.MaterialPriceDataGridViewTextBoxColumn, Me.SurfacePriceDataGridViewTextBoxColumn, Me.PricePerItemDataGridViewTextBoxColumn, Me.TotalPriceDataGridViewTextBoxColumn, Me.WorkingTimePerItemInMinutesDataGridViewTextBoxColumn, Me.TotalWorkingTimeInHoursDataGridViewTextBoxColumn})
        Me.DgvOffers.DataSource = Me.BsOffers
        Me.DgvOffers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DgvOffers.Location = New System.Drawing.Point(0, 0)
        Me.DgvOffers.MultiSelect = False
        Me.DgvOffers.Name = "DgvOffers"
        Me.DgvOffers.ReadOnly = True
        Me.DgvOffers.RowHeadersVisible = False
        Me.DgvOffers.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DgvOffers.Size = New System.Drawing.Size(737, 183)
        Me.DgvOffers.TabIndex = 1
        '
        'ItemCountDataGridViewTextBoxColumn
        '
        Me.ItemCountDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ItemCountDataGridViewTextBoxColumn.DataPropertyName = "ItemCount"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemCountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.ItemCountDataGridViewTextBoxColumn.HeaderText = "Stückzahl"
        Me.ItemCountDataGridViewTextBoxColumn.Name = "ItemCountDataGridViewTextBoxColumn"
        Me.ItemCountDataGridViewTextBoxColumn.ReadOnly = True
        Me.ItemCountDataGridViewTextBoxColumn.Width = 79
        '
        'MaterialPriceDataGridViewTextBoxColumn
        '
        Me.MaterialPriceDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.MaterialPriceDataGridViewTextBoxColumn.DataPropertyName = "MaterialPrice"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Lucida Console", 9.75!)
        DataGridViewCellStyle2.Format = "C2"
        Me.MaterialPriceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.MaterialPriceDataGridViewTextBoxColumn.HeaderText = "Materialkosten"
        Me.MaterialPriceDataGridViewTextBoxColumn.Name = "MaterialPriceDataGridViewTextBoxColumn"
        Me.MaterialPriceDataGridViewTextBoxColumn.ReadOnly = True
        Me.MaterialPriceDataGridViewTextBoxColumn.Width = 101
        '
        'SurfacePriceDataGridViewTextBoxColumn
        '
        Me.SurfacePriceDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.SurfacePriceDataGridViewTextBoxColumn.DataPropertyName = "SurfacePrice"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Lucida Console", 9.75!)
        DataGridViewCellStyle3.Format = "C2"
        Me.SurfacePriceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.SurfacePriceDataGridViewTextBoxColumn.HeaderText = "Oberflächenkosten"
        Me.SurfacePriceDataGridViewTextBoxColumn.Name = "SurfacePriceDataGridViewTextBoxColumn"
        Me.SurfacePriceDataGridViewTextBoxColumn.ReadOnly = True
        Me.SurfacePriceDataGridViewTextBoxColumn.Width = 122
        '
        'PricePerItemDataGridViewTextBoxColumn
        '
        Me.PricePerItemDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PricePerItemDataGridViewTextBoxColumn.DataPropertyName = "PricePerItem"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Lucida Console", 9.75!)
        DataGridViewCellStyle4.Format = "C2"
        Me.PricePerItemDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.PricePerItemDataGridViewTextBoxColumn.HeaderText = "Preis pro Stück"
        Me.PricePerItemDataGridViewTextBoxColumn.Name = "PricePerItemDataGridViewTextBoxColumn"
        Me.PricePerItemDataGridViewTextBoxColumn.ReadOnly = True
        Me.PricePerItemDataGridViewTextBoxColumn.Width = 96
        '
        'TotalPriceDataGridViewTextBoxColumn
        '
        Me.TotalPriceDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.TotalPriceDataGridViewTextBoxColumn.DataPropertyName = "TotalPrice"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Lucida Console", 9.75!)
        DataGridViewCellStyle5.Format = "C2"
        Me.TotalPriceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.TotalPriceDataGridViewTextBoxColumn.HeaderText = "Gesamtkosten"
        Me.TotalPriceDataGridViewTextBoxColumn.Name = "TotalPriceDataGridViewTextBoxColumn"
        Me.TotalPriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WorkingTimePerItemInMinutesDataGridViewTextBoxColumn
        '
        Me.WorkingTimePerItemInMinutesDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.WorkingTimePerItemInMinutesDataGridViewTextBoxColumn.DataPropertyName = "WorkingTimePerItemInMinutes"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Lucida Console", 9.75!)
        DataGridViewCellStyle6.Format = "N2"
        Me.WorkingTimePerItemInMinutesDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.WorkingTimePerItemInMinutesDataGridViewTextBoxColumn.HeaderText = "Sollzeit pro Stück [min]"
        Me.WorkingTimePerItemInMinutesDataGridViewTextBoxColumn.Name = "WorkingTimePerItemInMinutesDataGridViewTextBoxColumn"
        Me.WorkingTimePerItemInMinutesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotalWorkingTimeInHoursDataGridViewTextBoxColumn
        '
        Me.TotalWorkingTimeInHoursDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.TotalWorkingTimeInHoursDataGridViewTextBoxColumn.DataPropertyName = "TotalWorkingTimeInHours"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Lucida Console", 9.75!)
        DataGridViewCellStyle7.Format = "N2"
        Me.TotalWorkingTimeInHoursDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.TotalWorkingTimeInHoursDataGridViewTextBoxColumn.HeaderText = "Soll-Gesamtzeit [h]"
        Me.TotalWorkingTimeInHoursDataGridViewTextBoxColumn.Name = "TotalWorkingTimeInHoursDataGridViewTextBoxColumn"
        Me.TotalWorkingTimeInHoursDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalWorkingTimeInHoursDataGridViewTextBoxColumn.Width = 109
        '
        'BsOffers
        '
        Me.BsOffers.DataMember = "OffersList"
        Me.BsOffers.DataSource = Me.BsContainer
        '
        'BtnCreateOutputFile
        '
        Me.BtnCreateOutputFile.Location = New System.Drawing.Point(11, 54)
        Me.BtnCreateOutputFile.Name = "BtnCreateOutputFile"
        Me.BtnCreateOutputFile.Size = New System.Drawing.Size(148, 46)
        Me.BtnCreateOutputFile.TabIndex = 1
        Me.BtnCreateOutputFile.Text = "Gesamtangebotsdatei erstellen"
        Me.BtnCreateOutputFile.UseVisualStyleBackColor = True
        '
        'BtnDeleteCurrentOffer
        '
        Me.BtnDeleteCurrentOffer.Location = New System.Drawing.Point(11, 2)
        Me.BtnDeleteCurrentOffer.Name = "BtnDeleteCurrentOffer"
        Me.BtnDeleteCurrentOffer.Size = New System.Drawing.Size(148, 46)
        Me.BtnDeleteCurrentOffer.TabIndex = 0
        Me.BtnDeleteCurrentOffer.Text = "[X] ausgewähltes Modell löschen"
        Me.BtnDeleteCurrentOffer.UseVisualStyleBackColor = True
        '
        'TpgDiagram
        '
        Me.TpgDiagram.Controls.Add(Me.DiaPrice)
        Me.TpgDiagram.ImageIndex = 9
        Me.TpgDiagram.Location = New System.Drawing.Point(4, 39)
        Me.TpgDiagram.Name = "TpgDiagram"
        Me.TpgDiagram.Padding = New System.Windows.Forms.Padding(3)
        Me.TpgDiagram.Size = New System.Drawing.Size(743, 317)
        Me.TpgDiagram.TabIndex = 3
        Me.TpgDiagram.ToolTipText = "Diagramm"
        Me.TpgDiagram.UseVisualStyleBackColor = True
        '
        'DiaPrice
        '
        ChartArea1.Area3DStyle.Enable3D = True
        ChartArea1.Name = "ChartArea1"
        Me.DiaPrice.ChartAreas.Add(ChartArea1)
        Me.DiaPrice.Dock = System.Windows.Forms.DockStyle.Fill
        Legend1.Name = "Legend1"
        Me.DiaPrice.Legends.Add(Legend1)
        Me.DiaPrice.Location = New System.Drawing.Point(3, 3)
        Me.DiaPrice.Name = "DiaPrice"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series1.Legend = "Legend1"
        Series1.LegendText = "#PERCENT"
        Series1.Name = "SerPrices"
        Series1.SmartLabelStyle.AllowOutsidePlotArea = System.Windows.Forms.DataVisualization.Charting.LabelOutsidePlotAreaStyle.Yes
        Me.DiaPrice.Series.Add(Series1)
        Me.DiaPrice.Size = New System.Drawing.Size(737, 311)
        Me.DiaPrice.TabIndex = 0
        Me.DiaPrice.Text = "Kostendiagramm"
        '
        'ImgLstTabIcons
        '
        Me.ImgLstTabIcons.ImageStream = CType(resources.GetObject("ImgLstTabIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgLstTabIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.ImgLstTabIcons.Images.SetKeyName(0, "General.png")
        Me.ImgLstTabIcons.Images.SetKeyName(1, "Configuration.png")
        Me.ImgLstTabIcons.Images.SetKeyName(2, "ConfigurationDetails.png")
        Me.ImgLstTabIcons.Images.SetKeyName(3, "Process.png")
        Me.ImgLstTabIcons.Images.SetKeyName(4, "Material.png")
        Me.ImgLstTabIcons.Images.SetKeyName(5, "Fixation.png")
        Me.ImgLstTabIcons.Images.SetKeyName(6, "ProcessingTime.png")
        Me.ImgLstTabIcons.Images.SetKeyName(7, "ToolTimes.png")
        Me.ImgLstTabIcons.Images.SetKeyName(8, "Offer.png")
        Me.ImgLstTabIcons.Images.SetKeyName(9, "Diagram.png")
        '
        'SpcBottom
        '
        Me.SpcBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpcBottom.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SpcBottom.IsSplitterFixed = True
        Me.SpcBottom.Location = New System.Drawing.Point(0, 0)
        Me.SpcBottom.Name = "SpcBottom"
        Me.SpcBottom.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SpcBottom.Panel1
        '
        Me.SpcBottom.Panel1.Controls.Add(Me.LblPricePerItem)
        Me.SpcBottom.Panel1.Controls.Add(Me.LblTotalPrice)
        Me.SpcBottom.Panel1.Controls.Add(Me.BtnAddCalculationToFinalOffer)
        Me.SpcBottom.Panel1.Controls.Add(Me.TxtPricePerItem)
        Me.SpcBottom.Panel1.Controls.Add(Me.TxtSurfacePrice)
        Me.SpcBottom.Panel1.Controls.Add(Me.TxtTotalPrice)
        Me.SpcBottom.Panel1.Controls.Add(Me.TxtMaterialPrice)
        Me.SpcBottom.Panel1.Controls.Add(Me.LblMaterialPrice)
        Me.SpcBottom.Panel1.Controls.Add(Me.LblSurfacePrice)
        '
        'SpcBottom.Panel2
        '
        Me.SpcBottom.Panel2.Controls.Add(Me.PnlAdvertisement)
        Me.SpcBottom.Size = New System.Drawing.Size(765, 254)
        Me.SpcBottom.SplitterDistance = 119
        Me.SpcBottom.TabIndex = 77
        '
        'LblPricePerItem
        '
        Me.LblPricePerItem.AutoSize = True
        Me.LblPricePerItem.Location = New System.Drawing.Point(15, 16)
        Me.LblPricePerItem.Name = "LblPricePerItem"
        Me.LblPricePerItem.Size = New System.Drawing.Size(78, 13)
        Me.LblPricePerItem.TabIndex = 54
        Me.LblPricePerItem.Text = "Kosten pro Teil"
        '
        'LblTotalPrice
        '
        Me.LblTotalPrice.AutoSize = True
        Me.LblTotalPrice.Location = New System.Drawing.Point(15, 42)
        Me.LblTotalPrice.Name = "LblTotalPrice"
        Me.LblTotalPrice.Size = New System.Drawing.Size(75, 13)
        Me.LblTotalPrice.TabIndex = 55
        Me.LblTotalPrice.Text = "Gesamtkosten"
        '
        'BtnAddCalculationToFinalOffer
        '
        Me.BtnAddCalculationToFinalOffer.Location = New System.Drawing.Point(257, 14)
        Me.BtnAddCalculationToFinalOffer.Name = "BtnAddCalculationToFinalOffer"
        Me.BtnAddCalculationToFinalOffer.Size = New System.Drawing.Size(148, 46)
        Me.BtnAddCalculationToFinalOffer.TabIndex = 62
        Me.BtnAddCalculationToFinalOffer.Text = "[+] aktuelle Kalkulation dem Angebot hinzufügen"
        Me.BtnAddCalculationToFinalOffer.UseVisualStyleBackColor = True
        '
        'TxtPricePerItem
        '
        Me.TxtPricePerItem.Enabled = False
        Me.TxtPricePerItem.Location = New System.Drawing.Point(137, 14)
        Me.TxtPricePerItem.Name = "TxtPricePerItem"
        Me.TxtPricePerItem.Size = New System.Drawing.Size(104, 20)
        Me.TxtPricePerItem.TabIndex = 56
        Me.TxtPricePerItem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtSurfacePrice
        '
        Me.TxtSurfacePrice.Enabled = False
        Me.TxtSurfacePrice.Location = New System.Drawing.Point(137, 92)
        Me.TxtSurfacePrice.Name = "TxtSurfacePrice"
        Me.TxtSurfacePrice.Size = New System.Drawing.Size(104, 20)
        Me.TxtSurfacePrice.TabIndex = 61
        Me.TxtSurfacePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtTotalPrice
        '
        Me.TxtTotalPrice.Enabled = False
        Me.TxtTotalPrice.Location = New System.Drawing.Point(137, 40)
        Me.TxtTotalPrice.Name = "TxtTotalPrice"
        Me.TxtTotalPrice.Size = New System.Drawing.Size(104, 20)
        Me.TxtTotalPrice.TabIndex = 57
        Me.TxtTotalPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtMaterialPrice
        '
        Me.TxtMaterialPrice.Enabled = False
        Me.TxtMaterialPrice.Location = New System.Drawing.Point(137, 66)
        Me.TxtMaterialPrice.Name = "TxtMaterialPrice"
        Me.TxtMaterialPrice.Size = New System.Drawing.Size(104, 20)
        Me.TxtMaterialPrice.TabIndex = 60
        Me.TxtMaterialPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblMaterialPrice
        '
        Me.LblMaterialPrice.AutoSize = True
        Me.LblMaterialPrice.Location = New System.Drawing.Point(39, 69)
        Me.LblMaterialPrice.Name = "LblMaterialPrice"
        Me.LblMaterialPrice.Size = New System.Drawing.Size(77, 13)
        Me.LblMaterialPrice.TabIndex = 58
        Me.LblMaterialPrice.Text = "davon Material"
        '
        'LblSurfacePrice
        '
        Me.LblSurfacePrice.AutoSize = True
        Me.LblSurfacePrice.Location = New System.Drawing.Point(39, 95)
        Me.LblSurfacePrice.Name = "LblSurfacePrice"
        Me.LblSurfacePrice.Size = New System.Drawing.Size(92, 13)
        Me.LblSurfacePrice.TabIndex = 59
        Me.LblSurfacePrice.Text = "davon Oberfläche"
        '
        'PnlAdvertisement
        '
        Me.PnlAdvertisement.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlAdvertisement.Controls.Add(Me.PicLogo)
        Me.PnlAdvertisement.Controls.Add(Me.LblInfoAboutNORSALIX)
        Me.PnlAdvertisement.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlAdvertisement.Location = New System.Drawing.Point(0, 0)
        Me.PnlAdvertisement.Name = "PnlAdvertisement"
        Me.PnlAdvertisement.Size = New System.Drawing.Size(765, 131)
        Me.PnlAdvertisement.TabIndex = 76
        '
        'PicLogo
        '
        Me.PicLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicLogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PicLogo.Image = My.Resources.Resources.Logo
        Me.PicLogo.Location = New System.Drawing.Point(0, 0)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(763, 106)
        Me.PicLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicLogo.TabIndex = 63
        Me.PicLogo.TabStop = False
        Me.TipInfo.SetToolTip(Me.PicLogo, "zur Firmenseite")
        '
        'LblInfoAboutNORSALIX
        '
        Me.LblInfoAboutNORSALIX.Cursor = System.Windows.Forms.Cursors.Help
        Me.LblInfoAboutNORSALIX.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LblInfoAboutNORSALIX.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfoAboutNORSALIX.ForeColor = System.Drawing.Color.Blue
        Me.LblInfoAboutNORSALIX.Location = New System.Drawing.Point(0, 106)
        Me.LblInfoAboutNORSALIX.Name = "LblInfoAboutNORSALIX"
        Me.LblInfoAboutNORSALIX.Size = New System.Drawing.Size(763, 23)
        Me.LblInfoAboutNORSALIX.TabIndex = 64
        Me.LblInfoAboutNORSALIX.Text = "in Zusammenarbeit mit ObteVel"
        Me.LblInfoAboutNORSALIX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MsActions
        '
        Me.MsActions.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MsiActions, Me.MsiRootData})
        Me.MsActions.Location = New System.Drawing.Point(0, 0)
        Me.MsActions.Name = "MsActions"
        Me.MsActions.Size = New System.Drawing.Size(767, 24)
        Me.MsActions.TabIndex = 1
        Me.MsActions.Text = "Aktionen"
        '
        'MsiActions
        '
        Me.MsiActions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MsiShowOfferFileAfterFileCreation, Me.MsiLoadContainerData, Me.MsiSaveContainerDataAs, Me.MsiSaveContainerData, Me.MsiEnd})
        Me.MsiActions.Name = "MsiActions"
        Me.MsiActions.Size = New System.Drawing.Size(67, 20)
        Me.MsiActions.Text = "Aktionen"
        '
        'MsiShowOfferFileAfterFileCreation
        '
        Me.MsiShowOfferFileAfterFileCreation.Checked = True
        Me.MsiShowOfferFileAfterFileCreation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MsiShowOfferFileAfterFileCreation.Name = "MsiShowOfferFileAfterFileCreation"
        Me.MsiShowOfferFileAfterFileCreation.Size = New System.Drawing.Size(300, 22)
        Me.MsiShowOfferFileAfterFileCreation.Text = "Angebot nach dem Dateierstellen anzeigen"
        '
        'MsiLoadContainerData
        '
        Me.MsiLoadContainerData.Name = "MsiLoadContainerData"
        Me.MsiLoadContainerData.Size = New System.Drawing.Size(300, 22)
        Me.MsiLoadContainerData.Text = "Produktionsdaten laden"
        '
        'MsiSaveContainerDataAs
        '
        Me.MsiSaveContainerDataAs.Name = "MsiSaveContainerDataAs"
        Me.MsiSaveContainerDataAs.Size = New System.Drawing.Size(300, 22)
        Me.MsiSaveContainerDataAs.Text = "Produktionsdaten speichern unter …"
        '
        'MsiSaveContainerData
        '
        Me.MsiSaveContainerData.Name = "MsiSaveContainerData"
        Me.MsiSaveContainerData.Size = New System.Drawing.Size(300, 22)
        Me.MsiSaveContainerData.Text = "Produktionsdaten speichern"
        '
        'MsiEnd
        '
        Me.MsiEnd.Name = "MsiEnd"
        Me.MsiEnd.Size = New System.Drawing.Size(300, 22)
        Me.MsiEnd.Text = "Ende"
        '
        'MsiRootData
        '
        Me.MsiRootData.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MsiEditMaterials, Me.MsiEditFixationTools})
        Me.MsiRootData.Name = "MsiRootData"
        Me.MsiRootData.Size = New System.Drawing.Size(87, 20)
        Me.MsiRootData.Text = "Stammdaten"
        '
        'MsiEditMaterials
        '
        Me.MsiEditMaterials.Name = "MsiEditMaterials"
        Me.MsiEditMaterials.Size = New System.Drawing.Size(150, 22)
        Me.MsiEditMaterials.Text = "Materialien …"
        '
        'MsiEditFixationTools
        '
        Me.MsiEditFixationTools.Name = "MsiEditFixationTools"
        Me.MsiEditFixationTools.Size = New System.Drawing.Size(150, 22)
        Me.MsiEditFixationTools.Text = "Spannmittel …"
        '
        'OfdContainerFile
        '
        Me.OfdContainerFile.DefaultExt = "set"
        Me.OfdContainerFile.FileName = "OpenFileDialog1"
        Me.OfdContainerFile.Filter = "Produktionsdatendatei|*.set"
        Me.OfdContainerFile.Title = "Produktionsdatendatei wählen"
        '
        'SfdContainerFile
        '
        Me.SfdContainerFile.DefaultExt = "set"
        Me.SfdContainerFile.Filter = "Produktionsdatendatei|*.set"
        Me.SfdContainerFile.Title = "Produktionsdatendatei wählen"
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(767, 701)
        Me.Controls.Add(Me.SpcLayout)
        Me.Controls.Add(Me.MsActions)
        Me.Name = "FrmMain"
        Me.Text = "Staffelpreis Kalkulator - Betaversion"
        Me.SpcLayout.Panel1.ResumeLayout(False)
        Me.SpcLayout.Panel2.ResumeLayout(False)
        CType(Me.SpcLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpcLayout.ResumeLayout(False)
        Me.TabLayout.ResumeLayout(False)
        Me.TpgContainerDetails.ResumeLayout(False)
        Me.TpgContainerDetails.PerformLayout()
        CType(Me.BsProxyMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpgConfigurationList.ResumeLayout(False)
        Me.SpcConfiguration.Panel1.ResumeLayout(False)
        Me.SpcConfiguration.Panel2.ResumeLayout(False)
        CType(Me.SpcConfiguration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpcConfiguration.ResumeLayout(False)
        CType(Me.DgvConfigurations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsConfigurations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpgConfiguration.ResumeLayout(False)
        Me.TabConfiguration.ResumeLayout(False)
        Me.TpgConfigurationGeneral.ResumeLayout(False)
        Me.TpgConfigurationGeneral.PerformLayout()
        CType(Me.NudPricePerHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudDeliveryPricePerKm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudDistanceInKm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudFixPriceForDelivery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudItemCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpgTools.ResumeLayout(False)
        Me.TpgTools.PerformLayout()
        CType(Me.NudAdditionalToolsPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudProcessingTimePerItemInMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudFinalProcessingTimeInMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudProgrammingTimeInMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudSpecialToolCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudStandardToolCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpgMaterialAndSurface.ResumeLayout(False)
        Me.TpgMaterialAndSurface.PerformLayout()
        CType(Me.NudMinimumSurfacePrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudMinimumMaterialPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSurface.ResumeLayout(False)
        Me.PnlSurface.PerformLayout()
        CType(Me.NudSurfacePricePerKg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudTotalWeightPerItemInKg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlMaterial.ResumeLayout(False)
        Me.PnlMaterial.PerformLayout()
        CType(Me.NudMaterialPriceFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudPricePerKg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpgSettingsAndFixations.ResumeLayout(False)
        Me.SpcFixationsAndSettings.Panel1.ResumeLayout(False)
        Me.SpcFixationsAndSettings.Panel2.ResumeLayout(False)
        Me.SpcFixationsAndSettings.Panel2.PerformLayout()
        CType(Me.SpcFixationsAndSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpcFixationsAndSettings.ResumeLayout(False)
        CType(Me.DgvSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsFixationToolsInCurrentConfiguration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudTimeInMinutesForFirstPreparations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpgToolTimes.ResumeLayout(False)
        Me.TpgToolTimes.PerformLayout()
        CType(Me.NudSettingTimePerStandardTool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudSettingTimePerSpecialTool, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpgProcessingTimeFactors.ResumeLayout(False)
        Me.SpcProcessingTimeFactorContainer.Panel1.ResumeLayout(False)
        Me.SpcProcessingTimeFactorContainer.Panel2.ResumeLayout(False)
        CType(Me.SpcProcessingTimeFactorContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpcProcessingTimeFactorContainer.ResumeLayout(False)
        Me.SpcProcessingTimeFactors.Panel1.ResumeLayout(False)
        Me.SpcProcessingTimeFactors.Panel2.ResumeLayout(False)
        CType(Me.SpcProcessingTimeFactors, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpcProcessingTimeFactors.ResumeLayout(False)
        CType(Me.DgvProcessingTimeFactors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsProcessingTimeFactors, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpgOffers.ResumeLayout(False)
        Me.SpcOffers.Panel1.ResumeLayout(False)
        Me.SpcOffers.Panel2.ResumeLayout(False)
        CType(Me.SpcOffers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpcOffers.ResumeLayout(False)
        CType(Me.DgvOffers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsOffers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TpgDiagram.ResumeLayout(False)
        CType(Me.DiaPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpcBottom.Panel1.ResumeLayout(False)
        Me.SpcBottom.Panel1.PerformLayout()
        Me.SpcBottom.Panel2.ResumeLayout(False)
        CType(Me.SpcBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpcBottom.ResumeLayout(False)
        Me.PnlAdvertisement.ResumeLayout(False)
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MsActions.ResumeLayout(False)
        Me.MsActions.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
