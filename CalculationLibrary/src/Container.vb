Imports System.Runtime.Serialization

''' <summary>
''' The production data of one part: the client's details, the chosen configuration and the
''' offers taken from it. Saved and loaded as a whole.
''' </summary>
<Serializable>
Public Class Container
    Public Property ClientName As String
    Public Property OfferID As String
    Public Property Description As String
    Public Property FilePath As IO.FileInfo
    Public Property Configuration As IConfiguration
    Public Property OffersList As New List(Of ActualOfferCalculation)

    ''' <summary>
    ''' Mono's deserialized FileInfo tells the file is missing until it is refreshed.
    ''' </summary>
    <OnDeserialized>
    Private Sub RefreshFilePath(Context As StreamingContext)
        FilePath?.Refresh()
    End Sub
End Class
