Imports System.Reflection
Imports CalculationTool

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the main window in a fresh working folder and answers the modal dialogs it opens, as a
''' user would. Exceptions thrown inside the window's message loops are collected in Errors.
''' </summary>
Friend Module Ui

    Friend ReadOnly Errors As New List(Of Exception)

    Sub New()
        AddHandler Application.ThreadException, Sub(sender, e) Errors.Add(e.Exception)
    End Sub

    Friend Function NewFolder() As String
        Dim Folder = IO.Path.Combine(IO.Path.GetTempPath(), "Staffelpreis" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Folder)
        Return Folder
    End Function

    ''' <summary>
    ''' Shows a new main window with the given folder as working folder, as the start does.
    ''' </summary>
    Friend Function OpenMainWindow(Optional Folder As String = Nothing) As FrmMain
        IO.Directory.SetCurrentDirectory(If(Folder, NewFolder()))
        Errors.Clear()
        Dim Window As New FrmMain()
        Window.Show()
        Application.DoEvents()
        Return Window
    End Function

    ''' <summary>
    ''' Brings the page to the front, with every tab page it lies on, as a click on its tab does.
    ''' </summary>
    Friend Sub ShowPage(Page As TabPage)
        Dim Item As Control = Page
        While Item IsNot Nothing
            If TypeOf Item Is TabPage Then DirectCast(Item.Parent, TabControl).SelectedTab = DirectCast(Item, TabPage)
            Item = Item.Parent
        End While
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Types a value into a grid cell and leaves the cell.
    ''' </summary>
    Friend Sub TypeInto(Cell As DataGridViewCell, Text As String)
        Dim Grid = Cell.DataGridView
        Grid.CurrentCell = Cell
        Grid.BeginEdit(True)
        Grid.EditingControl.Text = Text
        Grid.NotifyCurrentCellDirty(True)
        Grid.EndEdit()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs the action and answers each modal dialog that comes on top with the next step; a
    ''' dialog left over, or one that does not come within ten seconds, fails the test.
    ''' </summary>
    Friend Sub Answering(Action As Action, ParamArray Steps() As Action(Of Form))
        Dim Pending As New Queue(Of Action(Of Form))(Steps)
        Dim Answered As Form = Nothing
        Dim Started = DateTime.Now
        Dim Unexpected As New List(Of String)
        Using Timer As New Timer With {.Interval = 50}
            AddHandler Timer.Tick,
                Sub()
                    Dim Dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                    If Dialog Is Nothing Then Return
                    If Dialog Is Answered Then
                        If DateTime.Now - Started < TimeSpan.FromSeconds(10) Then Return
                        Unexpected.Add("no answer from " & Dialog.Text)
                        Dialog.DialogResult = DialogResult.Cancel
                        Return
                    End If
                    Answered = Dialog
                    If Pending.Count = 0 Then
                        Unexpected.Add(Dialog.GetType().Name & " " & Dialog.Text)
                        Dialog.BeginInvoke(Sub() Dialog.DialogResult = DialogResult.Cancel)
                        Return
                    End If
                    Dim [Step] = Pending.Dequeue()
                    Dialog.BeginInvoke(Sub() [Step](Dialog))
                End Sub
            Timer.Start()
            Action()
        End Using
        Application.DoEvents()
        Assert.Empty(Unexpected)
        Assert.Empty(Pending)
        Assert.Empty(Errors)
    End Sub

    ''' <summary>
    ''' Closes a message box with the given button, noting its text.
    ''' </summary>
    Friend Function Press(Result As DialogResult, Optional Seen As List(Of String) = Nothing) As Action(Of Form)
        Return Sub(Dialog)
                   Seen?.Add(CStr(Dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Dialog)))
                   Dialog.DialogResult = Result
               End Sub
    End Function

    ''' <summary>
    ''' Types the text into an input box and confirms it.
    ''' </summary>
    Friend Function Enter(Text As String) As Action(Of Form)
        Return Sub(Dialog)
                   Dialog.Controls.OfType(Of TextBox)().Single().Text = Text
                   Dialog.AcceptButton.PerformClick()
               End Sub
    End Function
End Module
