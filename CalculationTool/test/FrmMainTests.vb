Imports System.Reflection
Imports CalculationTool

''' <summary>
''' One test for each task of the main window, driven through its controls as a user would,
''' followed by the rules and error paths those tasks rest on.
''' </summary>
Public Class FrmMainTests

    ''' <summary>
    ''' Reads the configuration from the binding source itself, so the asserts check the object the
    ''' controls edit rather than the text they show; with no current item, DirectCast passes
    ''' Nothing through.
    ''' </summary>
    Private Shared Function CurrentConfiguration(Window As FrmMain) As Configuration
        Return DirectCast(Window.BsConfigurations.Current, Configuration)
    End Function

    ''' <summary>
    ''' Each item's Name property is read by reflection, so one helper serves proxies,
    ''' configurations and fixation tools alike; an item type without a public Name property makes
    ''' GetProperty return Nothing and the call fail.
    ''' </summary>
    Private Shared Function Names(Source As BindingSource) As String()
        Return Source.List.Cast(Of Object)().Select(Function(x) CStr(x.GetType().GetProperty("Name").GetValue(x))).ToArray()
    End Function

    ''' <summary>
    ''' Picks the named tool in the dialog of available fixation tools, noting what it offered.
    ''' </summary>
    Private Shared Function Choose(Name As String, Optional Offered As List(Of String) = Nothing) As Action(Of Form)
        ' Offered is filled only when a list was passed, since ?. skips the call on Nothing. The
        ' tool is selected by its index among the offered names, then the take button is clicked,
        ' which the tests rely on to close the dialog with OK so the main window adds that tool.
        Return Sub(Dialog)
                   Dim Tools = DirectCast(Dialog, FrmAvailableFixationTools).BsFixationTools
                   Offered?.AddRange(Names(Tools))
                   Tools.Position = Array.IndexOf(Names(Tools), Name)
                   DirectCast(Dialog, FrmAvailableFixationTools).BtnTakeFixationTool.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' The tool button is on the settings page, which is shown before the button is clicked; the
    ''' dialog that follows is answered by taking the named tool.
    ''' </summary>
    Private Shared Sub AddTool(Window As FrmMain, Name As String)
        ShowPage(Window.TpgSettingsAndFixations)
        Answering(Sub() Window.BtnAddTool.PerformClick(), Choose(Name))
    End Sub

    Private Shared Function ChooseFile(Path As String) As Action(Of Form)
        Return Sub(Dialog)
                   ' The file dialogs appear as forms here, so the path is typed into the first
                   ' editable combo box and the accept button confirms it, for opening and saving
                   ' alike.
                   Dialog.Controls.OfType(Of ComboBox)().First(Function(x) x.DropDownStyle = ComboBoxStyle.DropDown).Text = Path
                   Dialog.AcceptButton.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub StartShowsTheDefaultsWithCalculatedFigures()
        ' The list files have relative names, so a fresh working folder makes the window start
        ' without saved lists, with its built-in materials, tools and default configuration.
        IO.Directory.SetCurrentDirectory(NewFolder())
        Dim Window = Global.CalculationTool.My.MyProject.Forms.FrmMain
        Window.Show()
        Application.DoEvents()
        Try
            ' The defaults come in this order, and later tests pick Stahl by index 2 because of
            ' it.
            Assert.Equal({"Aluminium", "Kupfer", "Stahl"}, Names(Window.BsProxyMaterial))
            Assert.Equal({"Standardkonfiguration"}, Names(Window.BsConfigurations))
            ' With no fixation tool and the material not included, the total is just the own
            ' delivery price of 20, and the price per item stays at 0.
            Assert.Equal(20.ToString("C2"), Window.TxtOwnDeliveryPrice.Text)
            Assert.Equal(20.ToString("C2"), Window.TxtTotalPrice.Text)
            Assert.Equal(0.ToString("C2"), Window.TxtPricePerItem.Text)
            ' There is one point for each of the five cost shares named in the diagram test.
            Assert.Equal(5, Window.DiaPrice.Series.Last().Points.Count)
            Assert.Equal(10, Window.ImgLstTabIcons.Images.Count)
            Assert.NotNull(Window.PicLogo.Image)
        Finally
            ' Closing in Finally keeps the default instance from staying open when an assertion
            ' fails.
            Window.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ProductionDataDetailsLandInTheContainer()
        Using Window = OpenMainWindow()
            Window.TxtClientName.Text = "Muster GmbH"
            Window.TxtOfferID.Text = "Z-4711"
            Window.TxtDescription.Text = "Welle"
            ' Each Text change is expected to reach the current container at once, without the box
            ' losing focus.
            Dim Container = DirectCast(Window.BsContainer.Current, Container)
            Assert.Equal("Muster GmbH", Container.ClientName)
            Assert.Equal("Z-4711", Container.OfferID)
            Assert.Equal("Welle", Container.Description)
            ' The default configuration takes the first material in the list, here Aluminium.
            Assert.Equal("Aluminium", Window.TxtDescMaterial.Text)

            ShowPage(Window.TpgMaterialAndSurface)
            ' Index 2 is Stahl in the order Aluminium, Kupfer, Stahl; choosing it hands the
            ' proxy's wrapped material to the current configuration and refreshes the material
            ' field.
            Window.CbxMaterial.SelectedIndex = 2
            Assert.Equal("Stahl", CurrentConfiguration(Window).Material.Name)
            Assert.Equal("Stahl", Window.TxtDescMaterial.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConfigurationsAreAddedAndDeletedButNeverTheLast()
        Using Window = OpenMainWindow()
            ShowPage(Window.TpgConfigurationList)
            Window.BtnAddConfiguration.PerformClick()
            Assert.Equal({"Standardkonfiguration", "Default"}, Names(Window.BsConfigurations))

            ' Row 0 is made current explicitly, so the delete removes Standardkonfiguration
            ' wherever adding left the position.
            Window.DgvConfigurations.CurrentCell = Window.DgvConfigurations.Rows(0).Cells(0)
            Window.BtnDeleteConfiguration.PerformClick()
            Assert.Equal({"Default"}, Names(Window.BsConfigurations))
            ' The second click meets the one remaining configuration and must leave the list
            ' unchanged.
            Window.BtnDeleteConfiguration.PerformClick()
            Assert.Equal({"Default"}, Names(Window.BsConfigurations))
        End Using
    End Sub

    <Fact>
    Public Sub ResetAsksAndOnYesRestoresTheStandardValues()
        Using Window = OpenMainWindow()
            ShowPage(Window.TpgConfigurationGeneral)
            Window.NudItemCount.Value = 5
            Window.NudPricePerHour.Value = 90
            ShowPage(Window.TpgConfigurationList)
            Dim Questions As New List(Of String)

            ' Answering No keeps the edited values; the question text is collected both times, so
            ' Questions ends with two entries.
            Answering(Sub() Window.BtnResetConfiguration.PerformClick(), Press(DialogResult.No, Questions))
            Assert.Equal(5, CurrentConfiguration(Window).ItemCount)

            Answering(Sub() Window.BtnResetConfiguration.PerformClick(), Press(DialogResult.Yes, Questions))
            ' Yes restores 1 item and 72 per hour, and the numeric box follows because the current
            ' item is refreshed after the reset.
            Assert.Equal(1, CurrentConfiguration(Window).ItemCount)
            Assert.Equal(72, CurrentConfiguration(Window).PricePerHour)
            Assert.Equal(1, Window.NudItemCount.Value)
            Assert.Equal(2, Questions.Count)
        End Using
    End Sub

    <Fact>
    Public Sub EditsOfTheGeneralSettingsAreRecalculatedAtOnce()
        Using Window = OpenMainWindow()
            ShowPage(Window.TpgConfigurationGeneral)
            Window.NudDistanceInKm.Value = 60
            ' The value reaches the configuration on each change, and the figures are recalculated
            ' at once: 60 km raises the own delivery price from 20 to 30, which is also the whole
            ' total.
            Assert.Equal(60, CurrentConfiguration(Window).DeliveryDistanceInKM)
            Assert.Equal(30.ToString("C2"), Window.TxtOwnDeliveryPrice.Text)
            Assert.Equal(30.ToString("C2"), Window.TxtTotalPrice.Text)

            ' Checking the foreign service clears the own one, and the delivery fields swap their
            ' enabled states: the fixed price becomes editable and the distance does not.
            Window.RbtnUseForeignDeliveryService.Checked = True
            Assert.True(CurrentConfiguration(Window).UseForeignDeliveryService)
            Assert.False(CurrentConfiguration(Window).UseOwnDeliveryService)
            Assert.True(Window.NudFixPriceForDelivery.Enabled)
            Assert.False(Window.NudDistanceInKm.Enabled)
            Window.NudFixPriceForDelivery.Value = 12
            ' The total is now just the fixed delivery price of 12.
            Assert.Equal(12.ToString("C2"), Window.TxtTotalPrice.Text)

            Window.NudItemCount.Value = 4
            ShowPage(Window.TpgTools)
            Window.NudProgrammingTimeInMinutes.Value = 60
            ' Sixty minutes of programming at 72 per hour cost 72, and spread over 4 items that is
            ' 18 per item.
            Assert.Equal(72.ToString("C2"), Window.TxtSettingPrice.Text)
            Assert.Equal(18.ToString("C2"), Window.TxtPricePerItem.Text)

            ' Selecting a configuration keeps its delivery choice, after one with the other choice.
            ShowPage(Window.TpgConfigurationList)
            ' A new configuration starts with its own delivery service, so switching between the
            ' two checks that each keeps its own choice.
            Window.BtnAddConfiguration.PerformClick()
            Window.DgvConfigurations.CurrentCell = Window.DgvConfigurations.Rows(1).Cells(0)
            Assert.True(CurrentConfiguration(Window).UseOwnDeliveryService)
            Window.DgvConfigurations.CurrentCell = Window.DgvConfigurations.Rows(0).Cells(0)
            Assert.True(CurrentConfiguration(Window).UseForeignDeliveryService)
            Assert.False(CurrentConfiguration(Window).UseOwnDeliveryService)
            ' Back on the first configuration, the total is 72 for setting plus the fixed delivery
            ' price of 12, giving 84.
            Assert.Equal(84.ToString("C2"), Window.TxtTotalPrice.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MaterialEditsAndTheMaterialChoiceAreRecalculatedAtOnce()
        Using Window = OpenMainWindow()
            ShowPage(Window.TpgConfigurationGeneral)
            ShowPage(Window.TpgMaterialAndSurface)
            ' The combo box shows the default configuration's material once the page has been
            ' shown.
            Assert.Equal("Aluminium", Window.CbxMaterial.Text)
            Window.ChbIncludingMaterial.Checked = True
            Assert.True(Window.PnlMaterial.Enabled)
            Window.NudLength.Value = 100
            Window.NudWidth.Value = 50
            Window.NudHeight.Value = 20
            Window.NudPricePerKg.Value = 10
            ' The block of 100 × 50 × 20 weighs 0.28 kg as Aluminium, and at 10 per kg the
            ' material price is 0.28 × 10 = 2.8; N2 and C2 format with the current culture, as the
            ' window does.
            Assert.Equal(0.28.ToString("N2"), Window.TxtWeightInKg.Text)
            Assert.Equal(2.8.ToString("C2"), Window.TxtMaterialPrice.Text)

            Window.CbxMaterial.SelectedIndex = 2
            ' Switching to Stahl keeps the dimensions and recalculates: 0.79 kg at 10 per kg is
            ' 7.9, and the total adds the 20 for delivery to give 27.9.
            Assert.Equal(0.79.ToString("N2"), Window.TxtWeightInKg.Text)
            Assert.Equal(7.9.ToString("C2"), Window.TxtMaterialPrice.Text)
            Assert.Equal(27.9.ToString("C2"), Window.TxtTotalPrice.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FixationToolsAreAddedCountedAndRemoved()
        Using Window = OpenMainWindow()
            Dim Offered As New List(Of String)
            ShowPage(Window.TpgSettingsAndFixations)
            ' A dialog closed without taking a tool adds nothing.
            Answering(Sub() Window.BtnAddTool.PerformClick(), Sub(Dialog) Dialog.Close())
            Assert.Empty(Names(Window.BsFixationToolsInCurrentConfiguration))
            Answering(Sub() Window.BtnAddTool.PerformClick(), Choose("Tisch", Offered))
            ' All eight default tools are offered while none is in use.
            Assert.Equal(8, Offered.Count)
            Assert.Equal({"Tisch"}, Names(Window.BsFixationToolsInCurrentConfiguration))

            ' Tisch has a basic time of 10 and a fixation time of 1.5, so 2 in cell 1 gives 10 × 2
            ' = 20 minutes, and 3 in cell 2 gives 1.5 × 3 = 4.5 minutes per item.
            TypeInto(Window.DgvSettings.Rows(0).Cells(1), "2")
            TypeInto(Window.DgvSettings.Rows(0).Cells(2), "3")
            Assert.Equal(20.ToString("N2"), Window.TxtBasicSettingTimeInMinutes.Text)
            Assert.Equal(4.5.ToString("N2"), Window.TxtFixationTimePerItemInMinutes.Text)
            ' At 72 per hour, 20 minutes cost 24 and 4.5 minutes cost 5.4, and both are added to
            ' the 20 for delivery.
            Assert.Equal((20 + 24 + 5.4).ToString("C2"), Window.TxtTotalPrice.Text)

            ' Text that is not a number is expected to leave the count at 0 rather than at the
            ' previous 3.
            TypeInto(Window.DgvSettings.Rows(0).Cells(2), "drei")
            Assert.Equal(0, CurrentConfiguration(Window).FixationToolList(0).FixationCountPerItem)

            Window.BtnDeleteCurrentTool.PerformClick()
            Assert.Empty(CurrentConfiguration(Window).FixationToolList)
            ' With the tool gone, the basic setting time falls back to 0.
            Assert.Equal(0.ToString("N2"), Window.TxtBasicSettingTimeInMinutes.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WithEveryToolInUseAddingOnlyTellsSo()
        Using Window = OpenMainWindow()
            ShowPage(Window.TpgSettingsAndFixations)
            Dim Tools As New List(Of String)
            ' The first pick records the eight offered names, and each following pick adds one of
            ' the rest, so all eight end up in use.
            Answering(Sub() Window.BtnAddTool.PerformClick(), Choose("Tisch", Tools))
            For Each Tool In Tools.Where(Function(x) x <> "Tisch")
                Answering(Sub() Window.BtnAddTool.PerformClick(), Choose(Tool))
            Next
            Dim Seen As New List(Of String)
            ' With nothing left to offer, the click only shows a message, which is answered with
            ' OK, and the configuration keeps its eight tools.
            Answering(Sub() Window.BtnAddTool.PerformClick(),
                      Press(DialogResult.OK, Seen),
                      Sub(Dialog) Dialog.Close())
            Assert.Equal({"Es gibt keine weiteren Spannmittel."}, Seen)
            Assert.Equal(8, CurrentConfiguration(Window).FixationToolList.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DetailListsFollowTheSelectedConfiguration()
        Using Window = OpenMainWindow()
            AddTool(Window, "Magnet")
            ShowPage(Window.TpgConfigurationList)
            Window.BtnAddConfiguration.PerformClick()
            ' The added configuration has no tools, so its detail list is empty and its basic
            ' setting time is 0, while the first one still lists Magnet.
            Window.DgvConfigurations.CurrentCell = Window.DgvConfigurations.Rows(1).Cells(0)
            Assert.Empty(Names(Window.BsFixationToolsInCurrentConfiguration))
            Assert.Equal(0.ToString("N2"), Window.TxtBasicSettingTimeInMinutes.Text)

            Window.DgvConfigurations.CurrentCell = Window.DgvConfigurations.Rows(0).Cells(0)
            Assert.Equal({"Magnet"}, Names(Window.BsFixationToolsInCurrentConfiguration))
        End Using
    End Sub

    <Fact>
    Public Sub ProcessingTimeFactorsAreAddedRemovedAndCounted()
        Using Window = OpenMainWindow()
            ShowPage(Window.TpgProcessingTimeFactors)
            ' Each click takes the next free piece ID, so two clicks give IDs 1 and 2, each with a
            ' factor of 1.
            Window.BtnAddProcessingTimeFactor.PerformClick()
            Window.BtnAddProcessingTimeFactor.PerformClick()
            Dim Factors = CurrentConfiguration(Window).ProcessingTimeFactorList
            Assert.Equal({1, 2}, Factors.Select(Function(x) x.PieceID))
            Assert.Equal({1.0, 1.0}, Factors.Select(Function(x) x.TimeFactor))

            TypeInto(Window.DgvProcessingTimeFactors.Rows(0).Cells(1), "3")
            Window.DgvProcessingTimeFactors.CurrentCell = Window.DgvProcessingTimeFactors.Rows(1).Cells(0)
            ' Row 1 is made current before the delete, so piece 2 is removed and piece 1 keeps the
            ' factor 3 typed into it.
            Window.BtnDeleteProcessingTimeFactor.PerformClick()
            Assert.Equal({1}, Factors.Select(Function(x) x.PieceID))
            Assert.Equal(3, Factors(0).TimeFactor)

            ShowPage(Window.TpgConfigurationGeneral)
            Window.NudItemCount.Value = 2
            ShowPage(Window.TpgTools)
            Window.NudProcessingTimePerItemInMinutes.Value = 10
            ' Pieces take 30 and 10 minutes: 20 minutes on average at 72 per hour.
            Assert.Equal(24.ToString("C2"), Window.TxtProcessingPrice.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheDiagramShowsTheSharesOfTheCosts()
        Using Window = OpenMainWindow()
            ShowPage(Window.TpgTools)
            Window.NudProcessingTimePerItemInMinutes.Value = 10
            ShowPage(Window.TpgDiagram)
            ' The shares are whole percents of 32 with the fraction dropped: 12 of 32 is 37.5 and
            ' 20 of 32 is 62.5, shown as 37 and 62.
            Dim Points = Window.DiaPrice.Series.Last().Points
            Assert.Equal({"Bearbeitungskosten", "Lieferkosten", "Rüstkosten", "Materialkosten", "Oberflächenkosten"},
                         Points.Select(Function(x) x.AxisLabel))
            ' 12 for processing and 20 for delivery.
            Assert.Equal({37.0, 62.0, 0.0, 0.0, 0.0}, Points.Select(Function(x) x.YValues(0)))
        End Using
    End Sub

    <Fact>
    Public Sub OffersAreListedAndDeleted()
        Using Window = OpenMainWindow()
            ' A tool is added first, since an offer is refused without one.
            AddTool(Window, "Schraubstock")
            ShowPage(Window.TpgOffers)
            Window.BtnAddCalculationToFinalOffer.PerformClick()
            ShowPage(Window.TpgConfigurationGeneral)
            Window.NudItemCount.Value = 10
            ' The second offer is taken with 10 items, and the grid lists it in row 1.
            Window.BtnAddCalculationToFinalOffer.PerformClick()
            ShowPage(Window.TpgOffers)
            Assert.Equal(2, Window.DgvOffers.Rows.Count)
            Assert.Equal(10, Window.DgvOffers.Rows(1).Cells(0).Value)

            Window.DgvOffers.CurrentCell = Window.DgvOffers.Rows(0).Cells(0)
            Window.BtnDeleteCurrentOffer.PerformClick()
            ' After row 0 is deleted, the remaining offer carries the 10 items, and its total
            ' matches the price for all items of the configuration, which still has 10 items.
            Dim Offers = DirectCast(Window.BsContainer.Current, Container).OffersList
            Assert.Equal({10}, Offers.Select(Function(x) x.ItemCount))
            Assert.Equal(CurrentConfiguration(Window).PriceForAllItems, Offers(0).TotalPrice)
        End Using
    End Sub

    <Fact>
    Public Sub OffersAreRefusedWithoutMaterialOrToolAndBeyondEight()
        Using Window = OpenMainWindow()
            Dim Seen As New List(Of String)
            ' A material is set but no tool is, so the first refusal names the missing tools.
            Answering(Sub() Window.BtnAddCalculationToFinalOffer.PerformClick(), Press(DialogResult.OK, Seen))
            AddTool(Window, "Schraubstock")
            For i = 1 To 8
                Window.BtnAddCalculationToFinalOffer.PerformClick()
            Next
            ' The ninth offer is refused once eight are listed.
            Answering(Sub() Window.BtnAddCalculationToFinalOffer.PerformClick(), Press(DialogResult.OK, Seen))
            ' Removing the material makes that check fail first, ahead of the tool and count
            ' checks.
            CurrentConfiguration(Window).Material = Nothing
            Answering(Sub() Window.BtnAddCalculationToFinalOffer.PerformClick(), Press(DialogResult.OK, Seen))

            Assert.Equal({"Es wurden noch keine Spannmittel für die Bearbeitung ausgewählt.",
                          "Es können maximal 8 Kalkulationen aufgelistet und gedruckt werden.",
                          "Es wurde noch kein Material ausgewählt."}, Seen)
            Assert.Equal(8, DirectCast(Window.BsContainer.Current, Container).OffersList.Count)
        End Using
    End Sub

    <Fact>
    Public Sub TheOfferFileHoldsEveryOfferBesideTheProductionData()
        Dim Folder = NewFolder()
        Using Window = OpenMainWindow(Folder)
            AddTool(Window, "Schraubstock")
            For i = 1 To 5
                Window.BtnAddCalculationToFinalOffer.PerformClick()
            Next
            ' Clicking the menu item unchecks it, so printing ends without opening the output
            ' file.
            Window.MsiShowOfferFileAfterFileCreation.PerformClick()
            ShowPage(Window.TpgOffers)
            Assert.False(Window.MsiShowOfferFileAfterFileCreation.Checked)

            ' Without a container file, the output is expected as Temp.png in the working folder.
            Dim Written = WriteOfferFile(Window, IO.Path.Combine(Folder, "Temp.png"))
            ' The fifth offer starts the second column.
            Assert.Equal(New Size(830, 1170), Written.Size)
            ' The search covers x from 450 to 749 and y from 240 to 299; any pixel darker than
            ' half brightness there shows that column was drawn.
            Assert.True(Enumerable.Range(450, 300).Any(Function(x) Enumerable.Range(240, 60).Any(Function(y) Written.GetPixel(x, y).GetBrightness() < 0.5)))

            ' With a container file named Teil.set, the output is expected as Teil.png in the same
            ' folder.
            DirectCast(Window.BsContainer.Current, Container).FilePath = New IO.FileInfo(IO.Path.Combine(Folder, "Teil.set"))
            WriteOfferFile(Window, IO.Path.Combine(Folder, "Teil.png"))
        End Using
    End Sub

    Private Shared Function WriteOfferFile(Window As FrmMain, Expected As String) As Bitmap
        ' Printing runs on a worker task, so the file is polled for up to ten seconds while
        ' DoEvents keeps the window's messages moving.
        Window.BtnCreateOutputFile.PerformClick()
        Dim Started = DateTime.Now
        While Not IO.File.Exists(Expected) AndAlso DateTime.Now - Started < TimeSpan.FromSeconds(10)
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        ' The file may exist before writing ends, so a short pause follows; if the file never
        ' appeared, reading it throws.
        Threading.Thread.Sleep(200)
        Using Stream As New IO.MemoryStream(IO.File.ReadAllBytes(Expected))
            Return New Bitmap(Stream)
        End Using
    End Function

    <Fact>
    Public Sub ProductionDataAreSavedAndLoadedBack()
        Dim Folder = NewFolder()
        Dim Path = IO.Path.Combine(Folder, "Teil.set")
        Using Window = OpenMainWindow()
            Window.TxtClientName.Text = "Muster GmbH"
            Window.TxtOfferID.Text = "Z-4711"
            Window.TxtDescription.Text = "Welle"
            ShowPage(Window.TpgConfigurationList)
            Window.BtnAddConfiguration.PerformClick()
            Window.DgvConfigurations.CurrentCell = Window.DgvConfigurations.Rows(1).Cells(0)
            AddTool(Window, "Magnet")
            Window.BtnAddCalculationToFinalOffer.PerformClick()
            ' Save As with a chosen path writes the file and stores that path in the container.
            Answering(Sub() Window.MsiSaveContainerDataAs.PerformClick(), ChooseFile(Path))
            Assert.True(IO.File.Exists(Path))

            Window.TxtClientName.Text = "Beispiel AG"
            Dim Saved = IO.File.ReadAllBytes(Path)
            ' Cancelling Save As must leave the file as it was, although the client name has
            ' changed since.
            Answering(Sub() Window.MsiSaveContainerDataAs.PerformClick(), Sub(Dialog) Dialog.Close())
            Assert.Equal(Saved, IO.File.ReadAllBytes(Path))
            ' Plain Save is expected to show no dialog once a path is stored, and it writes
            ' Beispiel AG to the same file.
            Answering(Sub() Window.MsiSaveContainerData.PerformClick())
        End Using

        Using Window = OpenMainWindow()
            ShowPage(Window.TpgConfigurationList)
            Window.BtnAddConfiguration.PerformClick()
            ' Standardkonfiguration is made current before loading, so the assert below shows the
            ' stored configuration is found by its name, Default.
            Window.DgvConfigurations.CurrentCell = Window.DgvConfigurations.Rows(0).Cells(0)
            Answering(Sub() Window.MsiLoadContainerData.PerformClick(), ChooseFile(Path))

            Assert.Equal("Beispiel AG", Window.TxtClientName.Text)
            Assert.Equal("Z-4711", Window.TxtOfferID.Text)
            Assert.Equal("Welle", Window.TxtDescription.Text)
            Assert.Equal("Default", CurrentConfiguration(Window).Name)
            Assert.Single(DirectCast(Window.BsContainer.Current, Container).OffersList)
            ShowPage(Window.TpgOffers)
            Assert.Equal(1, Window.DgvOffers.Rows.Count)

            ' The loaded container is expected to keep its path, so Save writes the deletion back
            ' without a dialog.
            Window.BtnDeleteCurrentOffer.PerformClick()
            Answering(Sub() Window.MsiSaveContainerData.PerformClick())
        End Using

        Using Window = OpenMainWindow()
            ' A new window has no path, so Save opens a dialog; closing it writes nothing, and
            ' loading then shows the empty offer list saved by the second window.
            Answering(Sub() Window.MsiSaveContainerData.PerformClick(), Sub(Dialog) Dialog.Close())
            Answering(Sub() Window.MsiLoadContainerData.PerformClick(), ChooseFile(Path))
            Assert.Empty(DirectCast(Window.BsContainer.Current, Container).OffersList)
        End Using
    End Sub

    <Fact>
    Public Sub MaterialsAreAddedOnlyWithANewNameAndADensity()
        Using Window = OpenMainWindow()
            Dim Seen As New List(Of String)
            ' A name and then a density answer each add: Titan with 4 is taken, a second Titan is
            ' refused with the message collected in Seen, and an empty name or a density that is
            ' not a number adds nothing and shows no message.
            Answering(Sub() Window.MsiEditMaterials.PerformClick(),
                      Sub(List) DirectCast(List, FrmMaterialList).BtnAddMaterial.PerformClick(),
                      Enter("Titan"), Enter("4"),
                      Sub(List) DirectCast(List, FrmMaterialList).BtnAddMaterial.PerformClick(),
                      Enter("Titan"), Enter("5"), Press(DialogResult.OK, Seen),
                      Sub(List) DirectCast(List, FrmMaterialList).BtnAddMaterial.PerformClick(),
                      Enter(""), Enter("5"),
                      Sub(List)
                          DirectCast(List, FrmMaterialList).BtnAddMaterial.PerformClick()
                          List.Close()
                      End Sub,
                      Enter("Blei"), Enter("keine"))
            Assert.Equal({"Dieser Name ist bereits vergeben."}, Seen)
            Assert.Equal({"Aluminium", "Kupfer", "Stahl", "Titan"}, Names(Window.BsProxyMaterial))
            ' The proxy list and the combo box both show the new material after the dialog closes.
            Assert.Equal(4, Window.CbxMaterial.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DeletingTheLastMaterialAsksOnce()
        Using Window = OpenMainWindow()
            Dim Seen As New List(Of String)
            Dim Delete = Sub(List As Form) DirectCast(List, FrmMaterialList).BtnDeleteMaterial.PerformClick()
            ' Three deletions pass without a question; deleting the last material asks, No keeps
            ' it and Yes removes it, and a later add and delete in the same dialog asks nothing
            ' more.
            Answering(Sub() Window.MsiEditMaterials.PerformClick(),
                      Sub(List)
                          Delete(List)
                          Delete(List)
                          Delete(List)
                      End Sub,
                      Press(DialogResult.No, Seen),
                      Sub(List) Delete(List),
                      Press(DialogResult.Yes, Seen),
                      Sub(List)
                          DirectCast(List, FrmMaterialList).BtnAddMaterial.PerformClick()
                          Delete(List)
                          List.Close()
                      End Sub,
                      Enter("Titan"), Enter("4"))
            Assert.Equal(2, Seen.Count)
            ' No material is left, so the proxy list is empty.
            Assert.Empty(Names(Window.BsProxyMaterial))
        End Using
    End Sub

    <Fact>
    Public Sub FixationToolsAreAddedEditedAndDeletedInTheMasterData()
        Using Window = OpenMainWindow()
            Dim Seen As New List(Of String)
            Dim Tools As List(Of IFixationTool) = Nothing
            Answering(Sub() Window.MsiEditFixationTools.PerformClick(),
                      Sub(List) DirectCast(List, FrmFixationToolList).BtnAddFixationTool.PerformClick(),
                      Enter("Drehfutter"),
                      Sub(List) DirectCast(List, FrmFixationToolList).BtnAddFixationTool.PerformClick(),
                      Enter("Magnet"), Press(DialogResult.OK, Seen),
                      Sub(List)
                          ' The master list is taken from the dialog's data source, so the asserts
                          ' check the list the dialog edited.
                          Dim Dialog = DirectCast(List, FrmFixationToolList)
                          Tools = DirectCast(Dialog.BsFixationTools.DataSource, List(Of IFixationTool))
                          ' Row 8 is Drehfutter, added after the eight defaults.
                          TypeInto(Dialog.DgvFixationTools.Rows(8).Cells(1), "7")
                          ' The decimal separator follows the current culture, so 0,5 parses as
                          ' one half under any culture.
                          TypeInto(Dialog.DgvFixationTools.Rows(8).Cells(2), "0,5".Replace(",", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                          ' A number-free entry for Tisch is cancelled, and its basic time is
                          ' expected to be 0 afterwards.
                          TypeInto(Dialog.DgvFixationTools.Rows(1).Cells(1), "zehn")
                          Dialog.DgvFixationTools.CancelEdit()
                          Dialog.DgvFixationTools.CurrentCell = Dialog.DgvFixationTools.Rows(0).Cells(0)
                          Dialog.BtnDeleteFixationTool.PerformClick()
                          Dialog.Close()
                      End Sub)
            Assert.Equal({"Dieser Name ist bereits vergeben."}, Seen)
            ' Eight defaults plus Drehfutter, less the deleted Schraubstock, leave 8 tools; the
            ' duplicate Magnet was refused.
            Assert.Equal(8, Tools.Count)
            Assert.DoesNotContain(Tools, Function(x) x.Name = "Schraubstock")
            Dim Added = Tools.Single(Function(x) x.Name = "Drehfutter")
            Assert.Equal(7, Added.BasicSettingsTimeInMinutesPerTool)
            Assert.Equal(0.5, Added.FixationTimeInMinutesPerTool)
            Assert.Equal(0, Tools.Single(Function(x) x.Name = "Tisch").BasicSettingsTimeInMinutesPerTool)
        End Using
    End Sub

    <Fact>
    Public Sub DeletingTheLastFixationToolAsksOnce()
        Using Window = OpenMainWindow()
            Dim Seen As New List(Of String)
            Dim Tools As List(Of IFixationTool) = Nothing
            Dim Delete = Sub(List As Form) DirectCast(List, FrmFixationToolList).BtnDeleteFixationTool.PerformClick()
            ' All eight tools are deleted; only the last one asks, No keeps it and Yes removes it,
            ' and a new tool deleted afterwards is removed without another question.
            Answering(Sub() Window.MsiEditFixationTools.PerformClick(),
                      Sub(List)
                          Tools = DirectCast(DirectCast(List, FrmFixationToolList).BsFixationTools.DataSource, List(Of IFixationTool))
                          For i = 1 To 8
                              Delete(List)
                          Next
                      End Sub,
                      Press(DialogResult.No, Seen),
                      Sub(List) Delete(List),
                      Press(DialogResult.Yes, Seen),
                      Sub(List)
                          DirectCast(List, FrmFixationToolList).BtnAddFixationTool.PerformClick()
                          Delete(List)
                          List.Close()
                      End Sub,
                      Enter("Drehfutter"))
            Assert.Equal(2, Seen.Count)
            Assert.Empty(Tools)
        End Using
    End Sub

    <Fact>
    Public Sub ListsAreKeptBetweenRuns()
        Dim Folder = NewFolder()
        ' A shared folder lets the second window read the list files the first one wrote.
        Using Window = OpenMainWindow(Folder)
            ShowPage(Window.TpgConfigurationList)
            Window.BtnAddConfiguration.PerformClick()
            Answering(Sub() Window.MsiEditMaterials.PerformClick(),
                      Sub(List)
                          DirectCast(List, FrmMaterialList).BtnAddMaterial.PerformClick()
                          List.Close()
                      End Sub,
                      Enter("Titan"), Enter("4"))
            ShowPage(Window.TpgMaterialAndSurface)
            ' Stahl is chosen for the current configuration, and ending the program writes the
            ' three list files.
            Window.CbxMaterial.SelectedIndex = 2
            Window.MsiEnd.PerformClick()
        End Using
        Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "Material.lst")))
        Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "Spannmittel.lst")))
        Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "Konfigurationen.lst")))

        Using Window = OpenMainWindow(Folder)
            Assert.Equal({"Standardkonfiguration", "Default"}, Names(Window.BsConfigurations))
            Assert.Equal({"Aluminium", "Kupfer", "Stahl", "Titan"}, Names(Window.BsProxyMaterial))
            ' The stored material is matched to the proxy list by its name, so the combo box shows
            ' Stahl again.
            Assert.Equal("Stahl", CurrentConfiguration(Window).Material.Name)
            ShowPage(Window.TpgMaterialAndSurface)
            Assert.Equal("Stahl", Window.CbxMaterial.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ThePartnerLabelOpensTheAboutDialogAndTheFiguresStay()
        Using Window = OpenMainWindow()
            ShowPage(Window.TpgConfigurationGeneral)
            Dim Opened As String = Nothing
            Dim TotalMeanwhile As String = Nothing
            ' A label has no PerformClick, so the protected OnClick is invoked by reflection to
            ' raise Click as a user's click would.
            Answering(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Window.LblInfoAboutNORSALIX, {EventArgs.Empty}),
                      Sub(Dialog)
                          Opened = Dialog.GetType().Name
                          ' The total is read while the dialog is still open.
                          TotalMeanwhile = Window.TxtTotalPrice.Text
                          DirectCast(Dialog, FrmAboutNORSALIX).BtnClose.PerformClick()
                      End Sub)
            Assert.Equal("FrmAboutNORSALIX", Opened)
            ' Opening the dialog leaves the figures unchanged.
            Assert.Equal(20.ToString("C2"), TotalMeanwhile)
        End Using
    End Sub
End Class
