''' <summary>
''' The pop-ups: Form2's explanations opened by frmMain's labels, and the instructions dialog.
''' </summary>
Public Class PopupTests
    Implements IDisposable

    ''' <summary>
    ''' Start fills this field through its ByRef parameter while the next initializer runs.
    ''' </summary>
    Private ReadOnly instructions As Form
    Private ReadOnly main As frmMain = Start(instructions)
    ''' <summary>Which of Form2's RichTextBox1 and tables were visible while it was shown.</summary>
    Private shown As Control()

    Public Sub Dispose() Implements IDisposable.Dispose
        main.Dispose()
    End Sub

    Private Function Popup(label As Label) As Form2
        ' The click opens Form2 modally. WithDialog runs the close action from Application.Idle
        ' once the dialog is up, so OnClick can return.
        Return WithDialog(Sub() Raise(label, "OnClick", EventArgs.Empty),
                          Sub(f)
                              Dim dialog As Form2 = f
                              ' Visibility must be read before Close, because child controls of a
                              ' hidden form report Visible as False.
                              shown = New Control() {dialog.RichTextBox1, dialog.TableLayoutPanel1, dialog.TableLayoutPanel2}.Where(Function(c) c.Visible).ToArray()
                              f.Close()
                          End Sub)
    End Function

    <Fact>
    Public Sub Label1_ExplainsLepoInText_WithItsMarks()
        Dim dialog As Form2 = Popup(main.Label1)
        Dim text As RichTextBox = dialog.RichTextBox1
        ' Skip 0 and length 4 check the leading word. The next assertion checks that the second
        ' word, from offset 5, stays plain.
        Assert.True(FontOf(text, "Лепо дете", 0, 4).Underline)
        Assert.True(FontOf(text, "лепо пева", 0, 4).Underline)
        Assert.False(FontOf(text, "Лепо дете", 5).Underline)
        Assert.True(FontOf(text, "придев").Bold)
        Assert.True(FontOf(text, "прилог за начин.").Bold)
        ' Offset 4 matches the handler's +4, which skips the first word and its space.
        Assert.True(FontOf(text, "реч лепо у", 4, 4).Italic)
        Assert.True(FontOf(text, "глагол певати", 7).Italic)
        ' Only the text box may be visible, with both tables hidden.
        Assert.Equal({text}, shown)
        Assert.Equal(250, dialog.Height)
    End Sub

    <Fact>
    Public Sub Label5_MarksTheComparedAdverbs()
        Dim text As RichTextBox = Popup(main.Label5).RichTextBox1
        For Each positive As String In {"брзо", "спремно"}
            ' The leading space keeps the search from landing inside a longer word that contains
            ' the form, and skip 1 drops that space again.
            Dim font As Font = FontOf(text, " " & positive, 1)
            Assert.True(font.Italic And Not font.Bold, positive)
        Next
        For Each compared As String In {"брже", "најбрже", "спремније", "најспремније"}
            Dim font As Font = FontOf(text, " " & compared, 1)
            Assert.True(font.Italic And font.Bold, compared)
        Next
        ' The verb next to the adverbs must stay upright.
        Assert.False(FontOf(text, "трчи").Italic)
    End Sub

    <Fact>
    Public Sub Label8_ShowsTheTablesAlone()
        ' Label1 runs first and leaves the text box visible, so Label8 has to hide it.
        Popup(main.Label1)
        Dim dialog As Form2 = Popup(main.Label8)
        Assert.Equal({dialog.TableLayoutPanel1, dialog.TableLayoutPanel2}, shown)
        Assert.Equal(650, dialog.Height)
        ' The tables must be stacked without overlap and fit inside the dialog's client area.
        Assert.True(dialog.TableLayoutPanel1.Bottom < dialog.TableLayoutPanel2.Top)
        Assert.True(dialog.TableLayoutPanel2.Bottom < dialog.ClientSize.Height)
    End Sub

    <Fact>
    Public Sub Instructions_MarkTheirThreePhrases_AndCloseWithZatvori()
        Dim text As RichTextBox = DirectCast(instructions, frmUputstvo).RichTextBox1
        Dim marks As New Dictionary(Of String, FontStyle) From {
            {"Википедија - слободна енциклопедија", FontStyle.Italic},
            {"маркирани су линком", FontStyle.Underline},
            {"Желимо Ти много успеха у учењу!", FontStyle.Bold}}
        For Each mark In marks
            Dim at As Integer = text.Find(mark.Key)
            Assert.Equal(mark.Value, FontOf(text, mark.Key).Style)
            ' The characters just before and after each phrase must be regular, so the style
            ' covers exactly the phrase. The check after the phrase is skipped when the phrase
            ' ends the text.
            text.Select(at - 1, 1)
            Assert.Equal(FontStyle.Regular, text.SelectionFont.Style)
            If at + mark.Key.Length < text.TextLength Then
                text.Select(at + mark.Key.Length, 1)
                Assert.Equal(FontStyle.Regular, text.SelectionFont.Style)
            End If
        Next
        ' Start already closed the instructions dialog with its button.
        Assert.False(instructions.Visible)
    End Sub
End Class
