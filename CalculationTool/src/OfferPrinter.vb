' Renders a container's offer summary: the client lines, the material, then one block per offer.
' It goes to a print file through a PrintDocument, or to a PNG bitmap when the printer settings
' are invalid. Public Print resets the layout cursor, ensures a file path, and picks the route;
' both routes end in the private Print. That method writes every line through PrintString, which
' advances CurrentY. Graphics, CurrentY, LeftOffset and CurrentContainer are shared state that
' must be set before drawing. SetDefaultPrinterSettings should run before Print so that the PDF
' route can be chosen.
Imports System.Drawing.Printing
Imports CalculationLibrary

Public Class OfferPrinter
    Implements IDisposable

    Private WithEvents PDocOffer As New PrintDocument

    Private ReadOnly BigFont As New Font("Arial", 24)
    Private ReadOnly MediumBigFont As New Font("Arial", 18)
    Private ReadOnly StandardFont As New Font("Arial", 12)

    Private Graphics As Graphics = Nothing

    Private ReadOnly SpaceBetweenLines As Integer = 25
    Private LeftOffset As Integer = 100
    Private CurrentY As Integer = 50


    ''' <summary>
    ''' Set by public Print; the parameterless GetOutputFileName and the private Print both read it,
    ''' so neither works before Print has run.
    ''' </summary>
    Private CurrentContainer As Container = Nothing


    Public Sub SetDefaultPrinterSettings()
        PDocOffer.PrinterSettings.PrintToFile = True
        Try
            PDocOffer.PrinterSettings.PrinterName = "Microsoft Print to PDF"
        Catch ex As NullReferenceException
            ' Mono with CUPS throws here for a printer it does not know, after taking the name;
            ' the settings are then invalid, as on Windows without that printer.
        End Try

        ' With invalid settings the paper size is left alone, and Print later falls back to the
        ' image route. First throws if the printer offers no A4 size.
        If Not PDocOffer.PrinterSettings.IsValid Then
            Return
        End If

        PDocOffer.DefaultPageSettings.PaperSize =
            PDocOffer.PrinterSettings.PaperSizes.Cast(Of PaperSize).First(Function(x) x.Kind = PaperKind.A4)
    End Sub

    Private Function GetCorrectDocumentExtension() As String
        ' The same validity check selects the route in Print, so the extension always matches the
        ' kind of file written.
        Return If(PDocOffer.PrinterSettings.IsValid, ".pdf", ".png")
    End Function

    Public Sub Print(CurrentContainer As Container)
        ' Resetting the cursor lets one instance print several containers, each starting at the
        ' top left.
        CurrentY = 50
        LeftOffset = 100
        Me.CurrentContainer = CurrentContainer

        If Ex.NotExists(CurrentContainer.FilePath) Then
            ' Without an existing file, output lands beside Temp.odf in the working directory as
            ' Temp.pdf or Temp.png.
            CurrentContainer.FilePath = New System.IO.FileInfo("Temp.odf")
        End If

        If PDocOffer.PrinterSettings.IsValid Then
            PDocOffer.PrinterSettings.PrintFileName = GetOutputFileName()
            PDocOffer.Print()
        Else
            PrintAsImage()
        End If
    End Sub

    Public Function GetOutputFileName(CurrentContainer As Container) As String
        ' For example, a FilePath of C:\Offers\A1.odf yields C:\Offers\A1.pdf with valid settings,
        ' or C:\Offers\A1.png otherwise.
        Return $"{IO.Path.Combine(CurrentContainer.FilePath.DirectoryName, IO.Path.GetFileNameWithoutExtension(CurrentContainer.FilePath.Name))}{GetCorrectDocumentExtension()}"
    End Function

    Private Function GetOutputFileName() As String
        Return GetOutputFileName(CurrentContainer)
    End Function

    Private Sub PDocOffer_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PDocOffer.PrintPage
        ' HasMorePages is never set, so everything is drawn on one page.
        Graphics = e.Graphics
        Print()
    End Sub

    Public Sub PrintAsImage()
        ' Fixed 830 by 1170 pixel canvas, cleared to white so that the saved PNG has no
        ' transparent background.
        Using Bitmap As New Bitmap(830, 1170)
            Graphics = Graphics.FromImage(Bitmap)
            Graphics.Clear(Color.White)
            Print()
            Bitmap.Save(GetOutputFileName, Imaging.ImageFormat.Png)
            Graphics.Dispose()
        End Using
    End Sub

    Private Sub Print()
        PrintString("Staffelpreiskalkulation Auswertung", BigFont, 50)
        PrintString($"Kundenname: {CurrentContainer.ClientName}")
        PrintString($"Zeichnungsnummer: {CurrentContainer.OfferID}")
        PrintString($"Anmerkung: {CurrentContainer.Description}")
        PrintString($"Material: {CurrentContainer.Configuration.Material.Name}", 30)

        ' StartY is remembered so that the second column starts level with the first offer block.
        Dim StartY As Integer = CurrentY
        For x = 0 To CurrentContainer.OffersList.Count - 1
            Dim CurrentOffer = CurrentContainer.OffersList(x)
            ' Each offer block is 230 pixels tall: 45 for the count line, 25 for each of the five
            ' middle lines, and 60 for the last line.
            PrintString($"Stückzahl: {CurrentOffer.ItemCount}", MediumBigFont, 20)
            PrintString($"Materialkosten: {CurrentOffer.MaterialPrice.ToString("C2")}")
            PrintString($"Oberflächenkosten: {CurrentOffer.SurfacePrice.ToString("C2")}")
            PrintString($"Preis pro Stück: {CurrentOffer.PricePerItem.ToString("C2")}")
            PrintString($"Gesamtkosten: {CurrentOffer.TotalPrice.ToString("C2")}")
            PrintString($"Sollzeit pro Teil [min]: {CurrentOffer.WorkingTimePerItemInMinutes.ToString("N2")}")
            PrintString($"Gesamt-Sollzeit [h]: {CurrentOffer.TotalWorkingTimeInHours.ToString("N2")}", 35)

            ' The column switches only once, after the fourth offer, so the fifth and every later
            ' offer stack in the right column at x 450.
            If x = 3 Then
                LeftOffset = 450
                CurrentY = StartY
            End If
        Next
    End Sub

    ''' <summary>
    ''' Each overload draws at the current cursor and then moves down by 25 pixels, plus any extra
    ''' offset given.
    ''' </summary>
    Private Sub PrintString(Text As String, Font As Font, AdditionalYOffset As Integer)
        Graphics.DrawString(Text, Font, Brushes.Black, New Point(LeftOffset, CurrentY))
        CurrentY += SpaceBetweenLines + AdditionalYOffset
    End Sub

    Private Sub PrintString(Text As String)
        Graphics.DrawString(Text, StandardFont, Brushes.Black, New Point(LeftOffset, CurrentY))
        CurrentY += SpaceBetweenLines
    End Sub

    Private Sub PrintString(Text As String, AdditionalYOffset As Integer)
        Graphics.DrawString(Text, StandardFont, Brushes.Black, New Point(LeftOffset, CurrentY))
        CurrentY += SpaceBetweenLines + AdditionalYOffset
    End Sub

#Region "IDisposable Support"
    Private disposedValue As Boolean ' Dient zur Erkennung redundanter Aufrufe.

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' The fonts are released only on an explicit Dispose; the flag makes any repeated call do
        ' nothing.
        If Not Me.disposedValue Then
            If disposing Then
                Ex.DisposeAndNullify(BigFont)
                Ex.DisposeAndNullify(MediumBigFont)
                Ex.DisposeAndNullify(StandardFont)
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
    End Sub
#End Region

End Class
