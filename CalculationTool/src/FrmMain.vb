Imports System.ComponentModel
Imports CalculationLibrary
Imports System.Windows.Forms.DataVisualization.Charting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "Fields"


#End Region

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DgvProcessingTimeFactors As DataGridView
    Friend WithEvents BtnDeleteProcessingTimeFactor As Button
    Friend WithEvents BtnAddProcessingTimeFactor As Button
    ''' <summary>
    ''' The constructor sets this source's DataMember to ProcessingTimeFactorList again after
    ''' InitializeComponent, so under Mono the grid binds to the factor list of the current
    ''' configuration.
    ''' </summary>
    Friend WithEvents BsProcessingTimeFactors As BindingSource
    Friend WithEvents MsiLoadContainerData As ToolStripMenuItem
    Friend WithEvents MsiSaveContainerDataAs As ToolStripMenuItem
    Friend WithEvents MsiSaveContainerData As ToolStripMenuItem
    Friend WithEvents ColPieceID As DataGridViewTextBoxColumn
    Friend WithEvents ColProcessingTimeFactor As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The startup test expects exactly ten images in this list.
    ''' </summary>
    Friend WithEvents ImgLstTabIcons As ImageList
    Friend WithEvents TpgToolTimes As TabPage
    Friend WithEvents NudSettingTimePerStandardTool As NumericUpDown
    Friend WithEvents LblSettingTimePerStandardTool As Label
    Friend WithEvents NudSettingTimePerSpecialTool As NumericUpDown
    Friend WithEvents LblSettingTimePerSpecialTool As Label
    Friend WithEvents TabLayout As TabControl
    Friend WithEvents TpgContainerDetails As TabPage
    Friend WithEvents TpgConfigurationList As TabPage
    Friend WithEvents TpgConfiguration As TabPage
    Friend WithEvents LblDescMaterial As Label
    Friend WithEvents LblDescription As Label
    Friend WithEvents TxtDescription As TextBox
    Friend WithEvents TxtOfferID As TextBox
    Friend WithEvents LblOfferID As Label
    Friend WithEvents TxtClientName As TextBox
    Friend WithEvents LblClientName As Label
    Friend WithEvents SpcConfiguration As SplitContainer
    ''' <summary>
    ''' Selecting a row here changes the current configuration, and the detail lists and calculated
    ''' figures follow it; the tests choose configurations by setting CurrentCell.
    ''' </summary>
    Friend WithEvents DgvConfigurations As DataGridView
    Friend WithEvents ColConfigurationName As DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BtnDeleteConfiguration As Button
    Friend WithEvents BtnResetConfiguration As Button
    Friend WithEvents BtnAddConfiguration As Button
    Friend WithEvents TxtDescMaterial As TextBox
    ''' <summary>
    ''' PossiblyLoadContainerData clears FileName before showing this dialog, so a cancelled dialog
    ''' leaves it empty and nothing is loaded.
    ''' </summary>
    Friend WithEvents OfdContainerFile As OpenFileDialog
    ''' <summary>
    ''' PossiblySaveContainerData writes only after OK with a non-empty file name, and it stores
    ''' that name in the container's FilePath before saving.
    ''' </summary>
    Friend WithEvents SfdContainerFile As SaveFileDialog

End Class
