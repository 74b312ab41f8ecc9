' These steps carry out the main window's actions. They seed default fixation tools and a default
' configuration, and they add or remove configurations, processing time factors, offers and tools
' through their binding sources. They also keep the material combo box in step with the current
' configuration, and they load and save the data files. Most steps work on the current item of
' BsConfigurations, and only some check first that one exists. After changing a bound object
' directly, they call ResetCurrentItem or ResetBindings so the bound controls show the change.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Threading
Imports CalculationLibrary

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Seeds eight default tools only when the list is empty, so tools that were loaded or edited
    ''' are never replaced.
    ''' </summary>
    Private Sub PossiblyAddDefaultFixationTools()
        If FixationTools.Any() Then Return

        FixationTools.Add(New FixationTool("Schraubstock", 5, 0.2))
        FixationTools.Add(New FixationTool("Tisch", 10, 1.5))
        FixationTools.Add(New FixationTool("Vorrichtung", 20, 2))
        FixationTools.Add(New FixationTool("Horizontal im Schraubstock", 15, 0.2))
        FixationTools.Add(New FixationTool("Horizontal auf Tisch", 12, 1.5))
        FixationTools.Add(New FixationTool("Horizontal auf Vorrichtung", 25, 2))
        FixationTools.Add(New FixationTool("Magnet", 15, 1))
        FixationTools.Add(New FixationTool("Sägen", 3, 0.2))
    End Sub

    ''' <summary>
    ''' Ensures one configuration exists. Its material is the first loaded material, or Nothing when
    ''' Materials is empty, a case OfferDataAreValid later reports.
    ''' </summary>
    Private Sub PossiblyAddDefaultConfiguration()
        If BsConfigurations.Count > 0 Then Return

        BsConfigurations.Add(New Configuration("Standardkonfiguration", Materials.FirstOrDefault()))
    End Sub

    Private Sub AddMaterialsToProxyList()
        ' Clearing first keeps repeated calls from doubling the proxy entries.
        BsProxyMaterial.Clear()
        Materials.ForEach(Sub(x) BsProxyMaterial.Add(New MaterialProxy(x)))
    End Sub

    Private Sub DeleteCurrentFixationTool()
        BsFixationToolsInCurrentConfiguration.RemoveExistingCurrent
    End Sub

    Private Sub AddNewConfiguration()
        BsConfigurations.Add(New Configuration("Default", Materials.FirstOrDefault()))
    End Sub

    Private Sub PossiblyDeleteCurrentConfiguration()
        ' The last remaining configuration is kept, so this step never empties the list that the
        ' Current(Of ...) calls elsewhere read from.
        If BsConfigurations.Count = 1 Then Return

        BsConfigurations.RemoveExistingCurrent
    End Sub

    Private Sub AddProcessingTimeFactor()
        ' The new factor takes the next free piece ID from the current configuration and starts at
        ' 1.
        BsProcessingTimeFactors.Add(new ProcessingTime(BsConfigurations.Current(Of Configuration).GetNextFreeProcessingTimePieceID(), 1))
    End Sub

    Private Sub RemoveSelectedProcessingTimeFactor()
        BsProcessingTimeFactors.RemoveExistingCurrent
    End Sub

    Private Sub CreateOffer()
        BsOffers.Add(New ActualOfferCalculation(BsConfigurations.Current(Of IConfiguration)))
    End Sub

    Private Sub CalculateCurrentData()
        BsConfigurations.Current(Of IConfiguration).Calculate()
    End Sub

    Private Sub DeleteCurrentOffer()
        BsOffers.RemoveExistingCurrent
    End Sub

    Private Sub PossiblySetMaterialForCurrentConfiguration()
        ' Leaves things unchanged when nothing is selected or no configuration is current.
        ' Otherwise ResetCurrentItem shows the new material in controls bound to the
        ' configuration.
        If CbxMaterial.SelectedItem Is Nothing OrElse BsConfigurations.HasNoCurrent Then Return

        BsConfigurations.Current(Of IConfiguration).Material = DirectCast(CbxMaterial.SelectedItem, MaterialProxy).Material
        BsConfigurations.ResetCurrentItem()
    End Sub

    Private Sub SaveCurrentConfigurationInCurrentContainer()
        If BsContainer.HasNoCurrent Then Return

        ' Stores the current configuration in the container. Both resets follow so the
        ' container-bound controls refresh.
        CurrentContainer.Configuration = BsConfigurations.Current(Of IConfiguration)
        BsContainer.ResetCurrentItem()
        BsContainer.ResetBindings(False)
    End Sub

    Private Sub SetCurrentConfigurationMaterialAsCurrentProxyMaterial()
        ' Taken before the reset, which under Mono selects the first entry and so hands its
        ' material to the configuration.
        Dim Material = BsConfigurations.Current(Of IConfiguration).Material
        BsProxyMaterial.ResetBindings(False)
        ' Proxies are matched by material Name rather than by reference. If no name matches,
        ' Position stays where the reset left it.
        For i As Integer = 0 To BsProxyMaterial.Count - 1
            If BsProxyMaterial.At(Of MaterialProxy)(i).Material.Name = Material.Name Then
                BsProxyMaterial.Position = i
                Exit For
            End If
        Next
    End Sub

    Private Sub AddFixationToolToCurrentConfiguration(SelectedFixationTool As IFixationTool)
        ' Nothing comes back when the dialog was closed or had no tool left to offer.
        If SelectedFixationTool.NotExists Then Return

        ' A newly added tool entry starts with both of its values at zero.
        BsFixationToolsInCurrentConfiguration.Add(New FixationToolInConfiguration(SelectedFixationTool, 0, 0))
    End Sub

    Private Sub PossiblyResetSettings()
        ' Only an explicit No cancels. Yes restores the configuration's defaults and refreshes its
        ' bindings.
        If MessageBox.Show("Sollen für diese Konfiguration alle Einstellungen auf die Standardwerte zurückgesetzt werden?", "Sicherheitsfrage", MessageBoxButtons.YesNo) = DialogResult.No Then
            Return
        End If

        BsConfigurations.Current(Of IConfiguration).Reset()
        BsConfigurations.ResetCurrentItem()
    End Sub

    Private Sub ToggleDeliveryService()
        Dim currentConfiguration = BsConfigurations.Current(Of IConfiguration)
        If currentConfiguration.NotExists Then Return

        ' Both flags are copied from the radio buttons, so the configuration matches whichever
        ' button is checked.
        currentConfiguration.UseForeignDeliveryService = RbtnUseForeignDeliveryService.Checked
        currentConfiguration.UseOwnDeliveryService = RbtnUseOwnDeliveryService.Checked
    End Sub

    ''' <summary>
    ''' Checks run in order, and the first failure shows its message and returns False. The limit
    ''' stops at exactly eight offers: with 7 the check passes, with 8 it fails.
    ''' </summary>
    Private Function OfferDataAreValid() As Boolean
        If BsConfigurations.Current(Of IConfiguration).Material.NotExists Then
            MessageBox.Show("Es wurde noch kein Material ausgewählt.")
            Return False
        End If

        If BsFixationToolsInCurrentConfiguration.Count = 0 Then
            MessageBox.Show("Es wurden noch keine Spannmittel für die Bearbeitung ausgewählt.")
            Return False
        End If

        If CurrentContainer.OffersList.Count = 8 Then
            MessageBox.Show("Es können maximal 8 Kalkulationen aufgelistet und gedruckt werden.")
            Return False
        End If

        Return True
    End Function

    Private Sub ShowMaterialList()
        Using frm As New FrmMaterialList()
            ' The dialog edits the shared Materials list itself, not a copy made here.
            frm.BsMaterials.DataSource = Materials
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub EditFixationTools()
        Using frm As New FrmFixationToolList()
            frm.BsFixationTools.DataSource = FixationTools
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Function GetSelectedFixationToolFrom(availableFixationTools As IEnumerable(Of IFixationTool)) As IFixationTool
        Using frm As New FrmAvailableFixationTools()
            ' A list, since Mono's BindingSource fails to copy a query's items.
            frm.BsFixationTools.DataSource = availableFixationTools.ToList()
            ' Only a tool taken with the button counts; a closed dialog adds none.
            If frm.ShowDialog(Me) <> DialogResult.OK Then Return Nothing
            ' Returns the entry that was current in the dialog's list when it closed with OK.
            Return frm.BsFixationTools.Current(Of IFixationTool)()
        End Using
    End Function

    Private Sub SaveDataInFiles()
        Materials.SaveTo(MaterialFile)
        FixationTools.SaveTo(FixationToolFile)
        BsConfigurations.SaveTo(ConfigurationFile)
    End Sub

    Private Sub PossiblySaveContainerData()
        ' A cancelled dialog or an empty name returns before FilePath is changed. FilePath is set
        ' before SaveTo so the container records the chosen file.
        If SfdContainerFile.ShowDialog() <> DialogResult.OK Then Return
        If SfdContainerFile.FileName.IsEmpty Then Return

        CurrentContainer.FilePath = New FileInfo(SfdContainerFile.FileName)
        BsContainer.SaveTo(SfdContainerFile.FileName)
    End Sub

    Private Sub SaveContainerDataToFile(CurrentFilePath As FileInfo)
        BsContainer.SaveTo(CurrentFilePath.FullName)
    End Sub

    Private Sub LoadMaterialsFromFile()
        Materials.LoadFrom(MaterialFile)
    End Sub

    Private Sub LoadFixationToolsFromFile()
        FixationTools.LoadFrom(FixationToolFile)
    End Sub

    Private Sub LoadConfigurationsFromFile()
        BsConfigurations.LoadFrom(ConfigurationFile)
    End Sub

    Private Sub PossiblyLoadContainerData()
        ' Clearing FileName first means a cancelled dialog leaves it empty, so the IsEmpty check
        ' stops instead of reloading the previous file.
        OfdContainerFile.FileName = Nothing
        OfdContainerFile.ShowDialog()

        If OfdContainerFile.FileName.IsEmpty Then Return

        BsContainer.LoadFrom(OfdContainerFile.FileName)
        ' The container's configuration is matched by Name, not by reference, to pick the current
        ' entry in BsConfigurations.
        BsConfigurations.SetCurrent(CurrentContainer.Configuration, Function(x, y) x.Name = y.Name)
        BsContainer.ResetBindings(False)

        ' Refreshes the material proxies after the configuration switch.
        BsProxyMaterial.ResetBindings(False)
    End Sub

    Private Async Sub PrintAndPossiblyShowDocument()
        ' The container is captured before the await, so printing and the output file name both
        ' use the same container even if the current one changes meanwhile.
        Dim container = CurrentContainer
        Await Task.Run(Sub() OfferPrinter.Print(container))

        If Not MsiShowOfferFileAfterFileCreation.Checked Then Return

        ' Waits two seconds on the UI thread, then opens the printed file with the program
        ' associated with it.
        Thread.Sleep(2000)
        Process.Start(OfferPrinter.GetOutputFileName(container))
    End Sub
End Class
