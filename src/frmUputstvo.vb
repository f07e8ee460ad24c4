''' <summary>
''' Restyles three fixed phrases in RichTextBox1's text when the form loads, by finding each one,
''' selecting it and setting its font to Arial 12 in italic, underline or bold. It then clears the
''' selection and moves focus to Button1, whose click closes the form.
''' </summary>
Public Class frmUputstvo

    Private Sub frmUputstvo_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim keyword As String = ""
        Dim keywordLocation As Integer = 0
        With RichTextBox1
            ' Find returns the first match, so each phrase must appear in the resource text.
            keyword = "Википедија - слободна енциклопедија"
            keywordLocation = .Find(keyword)
            ' The selection covers exactly the matched phrase, because its length comes from the
            ' same keyword string that was passed to Find.
            .Select(keywordLocation, keyword.Length)
            .SelectionFont = New Font("Arial", 12, FontStyle.Italic)
            keyword = "маркирани су линком"
            keywordLocation = .Find(keyword)
            .Select(keywordLocation, keyword.Length)
            .SelectionFont = New Font("Arial", 12, FontStyle.Underline)
            keyword = "Желимо Ти много успеха у учењу!"
            keywordLocation = .Find(keyword)
            .Select(keywordLocation, keyword.Length)
            .SelectionFont = New Font("Arial", 12, FontStyle.Bold)
            ' Clearing the selection leaves no text highlighted.
            .SelectionStart = 0
            .SelectionLength = 0
        End With
        Me.Button1.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
