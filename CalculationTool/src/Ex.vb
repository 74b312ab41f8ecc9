Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Threading

''' <summary>
''' Small helpers for binding sources, lists and values used throughout the forms.
''' </summary>
Public Module Ex

    ''' <summary>
    ''' The current item as T, Nothing when the source has none.
    ''' </summary>
    <Extension>
    Public Function Current(Of T)(Source As BindingSource) As T
        If Source.Current Is Nothing Then Return Nothing
        Return DirectCast(Source.Current, T)
    End Function

    <Extension>
    Public Function HasNoCurrent(Source As BindingSource) As Boolean
        Return Source.Current Is Nothing
    End Function

    <Extension>
    Public Sub RemoveExistingCurrent(Source As BindingSource)
        If Source.HasNoCurrent() Then Return
        Source.RemoveCurrent()
    End Sub

    <Extension>
    Public Function At(Of T)(Source As BindingSource, Index As Integer) As T
        Return DirectCast(Source(Index), T)
    End Function

    ''' <summary>
    ''' Moves the position to the first entry that the comparer matches with the given item; with
    ''' no match the position stays.
    ''' </summary>
    <Extension>
    Public Sub SetCurrent(Of T)(Source As BindingSource, Item As T, Comparer As Func(Of T, T, Boolean))
        For i As Integer = 0 To Source.Count - 1
            If Comparer(Source.At(Of T)(i), Item) Then
                Source.Position = i
                Return
            End If
        Next
    End Sub

    <Extension>
    Public Sub SaveTo(Of T)(Items As List(Of T), File As String)
        Using Stream As New FileStream(File, FileMode.Create)
            Dim Formatter As New BinaryFormatter()
            Formatter.Serialize(Stream, Items)
        End Using
    End Sub

    ''' <summary>
    ''' Fills the list in place with what the file holds; a missing file leaves the list as it is.
    ''' </summary>
    <Extension>
    Public Sub LoadFrom(Of T)(Items As List(Of T), File As String)
        If Not IO.File.Exists(File) Then Return
        Using Stream As New FileStream(File, FileMode.Open)
            Dim Formatter As New BinaryFormatter()
            Items.Clear()
            Items.AddRange(DirectCast(Formatter.Deserialize(Stream), List(Of T)))
        End Using
    End Sub

    <Extension>
    Public Sub SaveTo(Source As BindingSource, File As String)
        Source.List.Cast(Of Object)().ToList().SaveTo(File)
    End Sub

    <Extension>
    Public Sub LoadFrom(Source As BindingSource, File As String)
        If Not IO.File.Exists(File) Then Return
        Dim Items As New List(Of Object)
        Items.LoadFrom(File)
        Source.Clear()
        Items.ForEach(Sub(x) Source.Add(x))
    End Sub

    <Extension>
    Public Function None(Of T)(Items As IEnumerable(Of T)) As Boolean
        Return Not Items.Any()
    End Function

    <Extension>
    Public Function IsEmpty(Text As String) As Boolean
        Return String.IsNullOrEmpty(Text)
    End Function

    <Extension>
    Public Function NotExists(Item As Object) As Boolean
        Return Item Is Nothing
    End Function

    ''' <summary>
    ''' A text that is no number gives 0.
    ''' </summary>
    Public Function ParseToDouble(Text As String) As Double
        Dim Value As Double
        Double.TryParse(Text, Value)
        Return Value
    End Function

    Public Sub DisposeAndNullify(Of T As IDisposable)(ByRef Item As T)
        Item?.Dispose()
        Item = Nothing
    End Sub

    ''' <summary>
    ''' On Windows a BindingSource raises CurrentItemChanged whenever its list or position changes
    ''' and whenever a property of the current item is written, shows the changed item in the
    ''' bound controls and keeps a list control on its position when the list is reset. Mono's does
    ''' the first two only for items in edit and loses the position of a list control, so the
    ''' detail lists, the recalculation and the controls that only show a value would not follow.
    ''' This does it there in the same cases.
    ''' </summary>
    <Extension>
    Public Sub NotifyAsOnWindows(Source As BindingSource)
        If Type.GetType("Mono.Runtime") Is Nothing Then Return
        Dim OnCurrentItemChanged = GetType(BindingManagerBase).GetMethod("OnCurrentItemChanged", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim OnPositionChanged = GetType(CurrencyManager).GetMethod("OnPositionChanged", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim Show = Sub(ShowAlsoInEditableControls As Boolean)
                       OnCurrentItemChanged.Invoke(Source.CurrencyManager, {EventArgs.Empty})
                       For Each Item As Binding In Source.CurrencyManager.Bindings
                           If ShowAlsoInEditableControls OrElse Item.DataSourceUpdateMode = DataSourceUpdateMode.Never Then Item.ReadValue()
                       Next
                   End Sub
        Dim Written As EventHandler = Sub() Show(False)
        Dim Watched As Object = Nothing
        Dim Changed As Action(Of ListChangedEventArgs) =
            Sub(e)
                ' While Mono swaps the list, the position may still point outside it.
                If Source.Count > 0 AndAlso (Source.Position < 0 OrElse Source.Position >= Source.Count) Then Return
                If Source.Current IsNot Watched Then
                    If Watched IsNot Nothing Then
                        For Each Item As PropertyDescriptor In TypeDescriptor.GetProperties(Watched)
                            Item.RemoveValueChanged(Watched, Written)
                        Next
                    End If
                    Watched = Source.Current
                    If Watched IsNot Nothing Then
                        For Each Item As PropertyDescriptor In TypeDescriptor.GetProperties(Watched)
                            Item.AddValueChanged(Watched, Written)
                        Next
                    End If
                End If
                ' A reset current item is shown again in all bound controls.
                Show(e IsNot Nothing AndAlso e.ListChangedType = ListChangedType.ItemChanged AndAlso e.NewIndex = Source.Position)
            End Sub
        AddHandler Source.PositionChanged, Sub() Changed(Nothing)
        AddHandler Source.ListChanged,
            Sub(sender, e)
                Changed(e)
                ' Announced once the caller has settled the position after its reset.
                If e.ListChangedType <> ListChangedType.Reset Then Return
                SynchronizationContext.Current.Post(Sub() OnPositionChanged.Invoke(Source.CurrencyManager, {EventArgs.Empty}), Nothing)
            End Sub
    End Sub
End Module
