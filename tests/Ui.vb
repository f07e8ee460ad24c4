Imports System.Reflection

' The forms share one X display and My.Forms' default instances: run the tests one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms as a user would, through their own events.
''' </summary>
Public Module Ui
    ''' <summary>
    ''' Runs open, which shows a modal dialog, closes the dialog with close once it is on the screen,
    ''' and returns it. What close throws is thrown after open returns, not into the dialog's loop.
    ''' </summary>
    Public Function WithDialog(open As Action, close As Action(Of Form)) As Form
        Dim dialog As Form = Nothing
        Dim failure As Exception = Nothing
        Dim idle As EventHandler = Sub(sender, e)
                                       If dialog IsNot Nothing Then Return
                                       dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                                       Try
                                           If dialog IsNot Nothing Then close(dialog)
                                       Catch ex As Exception
                                           failure = ex
                                           dialog.Close()
                                       End Try
                                   End Sub
        AddHandler Application.Idle, idle
        Try
            open()
        Finally
            RemoveHandler Application.Idle, idle
        End Try
        If failure IsNot Nothing Then Throw failure
        Return dialog
    End Function

    ''' <summary>
    ''' Starts the main window as the program does; the instructions dialog that it opens is closed
    ''' with its Затвори button and handed back in instructions.
    ''' </summary>
    Public Function Start(Optional ByRef instructions As Form = Nothing) As frmMain
        Dim main As New frmMain()
        instructions = WithDialog(AddressOf main.Show, Sub(f) TryCast(f, frmUputstvo)?.Button1.PerformClick())
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Raises a control's protected event method, such as OnClick.</summary>
    Public Sub Raise(target As Control, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Public Sub ClickNode(main As frmMain, node As TreeNode)
        Raise(main.TreeView1, "OnNodeMouseClick", New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 1, 0, 0))
    End Sub

    ''' <summary>The font of the first match of phrase in box, less skip letters, over length letters.</summary>
    Public Function FontOf(box As RichTextBox, phrase As String, Optional skip As Integer = 0, Optional length As Integer = -1) As Font
        box.Select(box.Find(phrase) + skip, If(length < 0, phrase.Length - skip, length))
        Return box.SelectionFont
    End Function
End Module
