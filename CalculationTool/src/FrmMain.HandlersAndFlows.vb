' Connects the main form's events to short flow methods that load, edit, calculate and save offer
' data, and keeps the displayed figures in step with the selected configuration. Most handlers
' pass straight to one flow method, and most flows that change data end in CalculateAndShowData,
' which recalculates, fills the text boxes and redraws the price chart in that order. The current
' items of the configuration and fixation-tool binding sources decide what is shown. The current
' configuration is copied into the current container when another configuration becomes current
' and before saving. SetupForm runs when the form is first shown and builds the starting state in
' a fixed order before the first calculation.
Imports System.IO
Imports CalculationLibrary

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    Private Sub FrmMain_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        SetupForm()
    End Sub

    Private Sub FrmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Data files are written on every close, including the one started by the end menu item,
        ' and the close is never cancelled here.
        SaveDataInFiles()
    End Sub

    Private Sub BtnDeleteCurrentOffer_Click(sender As Object, e As EventArgs) Handles BtnDeleteCurrentOffer.Click
        DeleteCurrentOffer()
    End Sub

    Private Sub BtnAddCalculationToFinalOffer_Click(sender As Object, e As EventArgs) Handles BtnAddCalculationToFinalOffer.Click
        PossiblyAddCalculationToFinalOffer()
    End Sub

    Private Sub BtnCreateOutputFile_Click(sender As Object, e As EventArgs) Handles BtnCreateOutputFile.Click
        PrintAndPossiblyShowDocument()
    End Sub

    Private Sub BtnAddTool_Click(sender As Object, e As EventArgs) Handles BtnAddTool.Click
        PossiblyAddFixationToolToCurrentConfiguration()
    End Sub

    Private Sub BtnDeleteCurrentTool_Click(sender As Object, e As EventArgs) Handles BtnDeleteCurrentTool.Click
        PossiblyDeleteSelectedFixationTool()
    End Sub

    ''' <summary>
    ''' CurrentItemChanged also fires when a property of the current configuration changes, so edits
    ''' as well as switches lead to a recalculation.
    ''' </summary>
    Private Sub BsConfigurations_CurrentItemChanged(sender As Object, e As EventArgs) Handles BsConfigurations.CurrentItemChanged
        PossiblyUpdateGuiAfterChangingConfiguration()
    End Sub

    Private Sub BsFixationToolsInCurrentConfiguration_CurrentItemChanged(sender As Object, e As EventArgs) Handles BsFixationToolsInCurrentConfiguration.CurrentItemChanged
        PossiblyUpdateGuiAfterChangingFixationTool()
    End Sub

    Private Sub PicLogo_Click(sender As Object, e As EventArgs) Handles PicLogo.Click
        ShowWebsiteOfMitaza()
    End Sub

    Private Sub LblInfoAboutNORSALIX_Click(sender As Object, e As EventArgs) Handles LblInfoAboutNORSALIX.Click
        ShowNorsalixInfoBox()
    End Sub

    Private Sub DgvSettings_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DgvSettings.DataError
        ' The grid's error is handled here, so the grid does not show its default error dialog.
        ResetDgvCellContentAfterError(e)
    End Sub

    Private Sub Rbtn_CheckedChanged(sender As Object, e As EventArgs) Handles RbtnUseOwnDeliveryService.CheckedChanged, RbtnUseForeignDeliveryService.CheckedChanged
        ' Only the button that becomes checked copies the pair: a refresh for another configuration
        ' changes one button before the other.
        If Not DirectCast(sender, RadioButton).Checked Then Return
        ToggleDeliveryService()
    End Sub

    Private Sub CbxMaterial_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CbxMaterial.SelectedIndexChanged
        PossiblySetMaterialForCurrentConfiguration()
    End Sub

    Private Sub BtnAddConfiguration_Click(sender As Object, e As EventArgs) Handles BtnAddConfiguration.Click
        AddNewConfiguration()
    End Sub

    Private Sub BtnDeleteConfiguration_Click(sender As Object, e As EventArgs) Handles BtnDeleteConfiguration.Click
        PossiblyDeleteCurrentConfiguration()
    End Sub

    Private Sub BtnResetConfiguration_Click(sender As Object, e As EventArgs) Handles BtnResetConfiguration.Click
        PossiblyResetSettings()
    End Sub

    Private Sub BtnAddProcessingTimeFactor_Click(sender As Object, e As EventArgs) Handles BtnAddProcessingTimeFactor.Click
        AddProcessingTimeFactor()
    End Sub

    Private Sub BtnDeleteProcessingTimeFactor_Click(sender As Object, e As EventArgs) Handles BtnDeleteProcessingTimeFactor.Click
        RemoveSelectedProcessingTimeFactor()
    End Sub

    ''' <summary>
    ''' CurrentChanged fires only when a different configuration becomes current, so saving into the
    ''' container and syncing the material picker happen on switches, not on every edit.
    ''' </summary>
    Private Sub BsConfigurations_CurrentChanged(sender As Object, e As EventArgs) Handles BsConfigurations.CurrentChanged
        SaveAndSetMaterial()
    End Sub

    Private Sub TabConfiguration_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabConfiguration.SelectedIndexChanged
        PossiblySetCurrentConfigurationMaterialAsCurrentProxyMaterial()
    End Sub

    Private Sub MsiShowOfferFileAfterFileCreation_Click(sender As Object, e As EventArgs) Handles MsiShowOfferFileAfterFileCreation.Click
        ToggleShowFileOption()
    End Sub

    Private Sub MsiLoadContainerData_Click(sender As Object, e As EventArgs) Handles MsiLoadContainerData.Click
        LoadContainerData()
    End Sub

    Private Sub MsiSaveContainerDataAs_Click(sender As Object, e As EventArgs) Handles MsiSaveContainerDataAs.Click
        SaveContainerDataAs()
    End Sub

    Private Sub MsiSaveContainerData_Click(sender As Object, e As EventArgs) Handles MsiSaveContainerData.Click
        SaveContainerData()
    End Sub

    Private Sub MsiEnd_Click(sender As Object, e As EventArgs) Handles MsiEnd.Click
        ' Closing raises FormClosing, which saves the data files.
        Me.Close()
    End Sub

    Private Sub MsiEditMaterials_Click(sender As Object, e As EventArgs) Handles MsiEditMaterials.Click
        EditAndShowMaterials()
    End Sub

    Private Sub MsiEditFixationTools_Click(sender As Object, e As EventArgs) Handles MsiEditFixationTools.Click
        EditAndShowFixationTools()
    End Sub

    ''' <summary>
    ''' This relies on the rejected cell being the current cell; for example, text typed into a
    ''' numeric cell is replaced by 0 instead of staying as typed.
    ''' </summary>
    Private Sub ResetDgvCellContentAfterError(e As DataGridViewDataErrorEventArgs)
        DgvSettings.CurrentCell.Value = 0
        e.Cancel = True
    End Sub

    Private Sub ShowDataInCEs()
        ' This needs a current configuration, and the configuration-change path checks
        ' HasNoCurrent before calling. C2 formats a currency with two decimals and N2 a grouped
        ' number with two decimals, both in the current culture; for example, 1234.5 becomes
        ' "1,234.50" under en-US.
        Dim CurrentConfiguration As IConfiguration = Current(Of IConfiguration)(BsConfigurations)
        TxtOwnDeliveryPrice.Text = CurrentConfiguration.GetOwnDeliveryPrice().ToString("C2")
        TxtBasicSettingTimeInMinutes.Text = CurrentConfiguration.GetBasicSettingTimeInMinutes().ToString("N2")
        TxtFixationTimePerItemInMinutes.Text = CurrentConfiguration.GetFixationTimeInMinutesPerItem().ToString("N2")
        TxtSettingTimeInMinutes.Text = CurrentConfiguration.TotalSettingTimeInMinutes.ToString("N2")
        TxtSettingPrice.Text = CurrentConfiguration.TotalSettingPrice.ToString("C2")
        TxtFixationPricePerItem.Text = CurrentConfiguration.FixationPricePerItem.ToString("C2")
        TxtProcessingPrice.Text = CurrentConfiguration.AverageProcessingPricePerItem.ToString("C2")
        TxtSurfacePricePerItem.Text = CurrentConfiguration.GetSurfacePricePerItem().ToString("C2")
        TxtWeightInKg.Text = CurrentConfiguration.GetItemWeightInKG().ToString("N2")
        TxtPricePerItem.Text = CurrentConfiguration.TheoreticalPricePerItem.ToString("C2")
        TxtTotalPrice.Text = CurrentConfiguration.PriceForAllItems.ToString("C2")
        TxtMaterialPricePerItem.Text = CurrentConfiguration.GetMaterialPricePerItem().ToString("C2")
        TxtMaterialPrice.Text = CurrentConfiguration.GetActualMaterialPrice().ToString("C2")
        TxtSurfacePrice.Text = CurrentConfiguration.GetActualSurfacePrice().ToString("C2")
        TxtEstimatedProcessTimePerItemInMinutes.Text = CurrentConfiguration.EstimatedTimeInMinutesPerItem.ToString("N2")
        TxtEstimatedTotalProcessTimeInHours.Text = CurrentConfiguration.EstimatedTotalProcessTimeInHours.ToString("N2")
    End Sub

    Private Sub CreateDiagram()
        ' Only the last series is changed, and it is cleared first so points from earlier
        ' calculations do not pile up. Each share is scaled to a whole percent rounded down, e.g.
        ' 0.4567 becomes 45. The five values can therefore add up to less than 100.
        Dim Shares = Current(Of IConfiguration)(BsConfigurations).GetShares()
        DiaPrice.Series.Last().Points.Clear()
        DiaPrice.Series.Last().Points.AddXY("Bearbeitungskosten", Math.Truncate(Shares.Item1 * 100))
        DiaPrice.Series.Last().Points.AddXY("Lieferkosten", Math.Truncate(Shares.Item2 * 100))
        DiaPrice.Series.Last().Points.AddXY("Rüstkosten", Math.Truncate(Shares.Item3 * 100))
        DiaPrice.Series.Last().Points.AddXY("Materialkosten", Math.Truncate(Shares.Item4 * 100))
        DiaPrice.Series.Last().Points.AddXY("Oberflächenkosten", Math.Truncate(Shares.Item5 * 100))
    End Sub

    Private Sub ShowNorsalixInfoBox()
        ' ShowDialog(Me) makes this form the owner and blocks until the box closes, after which
        ' Using disposes it.
        Using frmAbout As New FrmAboutNORSALIX
            frmAbout.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ToggleShowFileOption()
        MsiShowOfferFileAfterFileCreation.Checked =
            Not MsiShowOfferFileAfterFileCreation.Checked
    End Sub

    Private Sub SetupForm()
        ' The default container is added before the configurations so
        ' SaveCurrentConfigurationInCurrentContainer has a container. Materials are loaded before
        ' AddMaterialsToProxyList fills the picker list, and the data is only calculated and shown
        ' once all lists exist.
        SetDefaultPrinterSettings()
        AddDefaultContainer()
        AddMaterials()
        AddMaterialsToProxyList()
        AddFixationTools()
        AddConfigurations()
        SaveCurrentConfigurationInCurrentContainer()
        SetCurrentConfigurationMaterialAsCurrentProxyMaterial()
        CalculateAndShowData()
    End Sub

    Private Sub AddMaterials()
        ' Defaults are added only if loading left the list empty, so saved materials are never
        ' mixed with the built-in ones.
        LoadMaterialsFromFile()
        PossiblyAddDefaultMaterials()
    End Sub

    Private Sub AddFixationTools()
        LoadFixationToolsFromFile()
        PossiblyAddDefaultFixationTools()
    End Sub

    Private Sub AddConfigurations()
        LoadConfigurationsFromFile()
        PossiblyAddDefaultConfiguration()
    End Sub

    Private Sub PossiblyDeleteSelectedFixationTool()
        ' The recalculation runs even when nothing was deleted.
        DeleteCurrentFixationTool()
        CalculateAndShowData()
    End Sub

    Private Sub PossiblyUpdateGuiAfterChangingConfiguration()
        ' The binding source raises change events with no current item, for example after the last
        ' configuration is removed. Returning here avoids calculating without a configuration.
        If HasNoCurrent(BsConfigurations) Then
            Exit Sub
        End If
        CalculateAndShowData()
    End Sub

    Private Sub PossiblyUpdateGuiAfterChangingFixationTool()
        If HasNoCurrent(BsFixationToolsInCurrentConfiguration) Then
            Exit Sub
        End If
        CalculateAndShowData()
    End Sub

    Private Sub SaveAndSetMaterial()
        ' The configuration that is now current is stored in the container before its material is
        ' chosen in the picker.
        SaveCurrentConfigurationInCurrentContainer()
        SetCurrentConfigurationMaterialAsCurrentProxyMaterial()
    End Sub

    Private Sub CalculateAndShowData()
        ' Calculation comes first because the text boxes and the chart read the computed
        ' properties.
        CalculateCurrentData()
        ShowDataInCEs()
        CreateDiagram()
    End Sub

    Private Sub PossiblySetCurrentConfigurationMaterialAsCurrentProxyMaterial()
        ' SelectedIndex counts from zero, so 2 is the third tab page.
        Const PageOfMaterialSelectionWithFurtherInformation = 2
        If Not TabConfiguration.SelectedIndex = PageOfMaterialSelectionWithFurtherInformation Then
            Exit Sub
        End If
        SetCurrentConfigurationMaterialAsCurrentProxyMaterial()
    End Sub

    Private Sub PossiblyAddCalculationToFinalOffer()
        ' Figures are recalculated just before CreateOffer, so the offer gets current values and
        ' not ones from an earlier display.
        If OfferDataAreValid() Then
            CalculateAndShowData()
            CreateOffer()
        End If
    End Sub

    Private Sub PossiblyAddFixationToolToCurrentConfiguration()
        ' When every tool is already in use, an empty sequence comes back after the message, and
        ' selection and adding still run with it.
        Dim AvailableFixationTools As IEnumerable(Of IFixationTool) = GetAvailableFixationTools()
        Dim SelectedFixationTool As IFixationTool = GetSelectedFixationToolFrom(AvailableFixationTools)
        AddFixationToolToCurrentConfiguration(SelectedFixationTool)
    End Sub

    Private Sub LoadContainerData()
        PossiblyLoadContainerData()
        ' This recalculates whether or not data was actually loaded.
        CalculateAndShowData()
    End Sub

    Private Sub SaveContainerDataAs()
        ' Edits to the current configuration are stored in the container first, so the file
        ' includes changes made since the last switch.
        SaveCurrentConfigurationInCurrentContainer()
        PossiblySaveContainerData()
        CalculateAndShowData()
    End Sub

    Private Sub SaveContainerData()
        SaveCurrentConfigurationInCurrentContainer()
        PossiblySaveContainerDataSilently()
        CalculateAndShowData()
    End Sub

    Private Sub EditAndShowMaterials()
        ShowMaterialList()
        ' The picker list is rebuilt after editing so it shows added or renamed materials.
        AddMaterialsToProxyList()
        CalculateAndShowData()
    End Sub

    Private Sub EditAndShowFixationTools()
        EditFixationTools()
        CalculateAndShowData()
    End Sub

    Private Sub PossiblySaveContainerDataSilently()
        ' This may ask for a path first. FilePath is read again below, so a newly chosen path is
        ' used; a cancelled dialog leaves no file to save to, and nothing is saved.
        PossiblySaveNewContainerData(CurrentContainer.FilePath)
        If CurrentContainer.FilePath Is Nothing OrElse Not CurrentContainer.FilePath.Exists Then Return
        SaveContainerDataToFile(CurrentContainer.FilePath)
    End Sub

    Private Sub PossiblySaveNewContainerData(CurrentFilePath As FileInfo)
        ' A path that is set but whose file has been deleted counts as new data, so the save-as
        ' path runs for it too.
        Dim FileExist As Boolean =
            CurrentFilePath IsNot Nothing AndAlso
            CurrentFilePath.Exists()
        If FileExist Then
            Exit Sub
        End If
        PossiblySaveContainerData()
    End Sub

    Private Sub SetDefaultPrinterSettings()
        OfferPrinter.SetDefaultPrinterSettings()
    End Sub

    Private Sub ShowWebsiteOfMitaza()
        Process.Start(WebsiteLink)
    End Sub

    Private Function GetAvailableFixationTools() As IEnumerable(Of IFixationTool)
        ' The query is deferred, so it runs again each time it is enumerated, by None here and by
        ' the caller. Tools match by Name, not by identity. For example, with FixationTools {A, B,
        ' C} and B already in the configuration, it yields A and C.
        Dim AvailableFixationTools =
            From Tool As IFixationTool In FixationTools
            Where Not BsFixationToolsInCurrentConfiguration.Cast(Of IFixationTool)().Select(Function(x) x.Name).Contains(Tool.Name)
        If None(Of IFixationTool)(AvailableFixationTools) Then
            MessageBox.Show("Es gibt keine weiteren Spannmittel.")
        End If
        Return AvailableFixationTools
    End Function

    Private Sub PossiblyAddDefaultMaterials()
        ' The three built-in materials are added only when none exist, whether none were loaded or
        ' the list is empty for another reason.
        If Materials.Any() Then
            Exit Sub
        End If
        Materials.Add(New Material("Aluminium", 2.8))
        Materials.Add(New Material("Kupfer", 9))
        Materials.Add(New Material("Stahl", 7.9))
    End Sub

    Private Sub AddDefaultContainer()
        ' One new container is added at startup so there is always a current container to receive
        ' configurations.
        BsContainer.Add(New Container())
    End Sub

End Class
