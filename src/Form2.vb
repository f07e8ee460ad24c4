Public Class Form2
    ''' <summary>
    ''' Under Mono a RichTextBox drops the fonts it was given while it had no window handle, and
    ''' closing the dialog destroys its handles. Each caller starts by setting Text, so the handle is
    ''' made there, before the caller selects and formats.
    ''' </summary>
    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged
        Dim handle As IntPtr = RichTextBox1.Handle
    End Sub
End Class
