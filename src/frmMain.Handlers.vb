' Event handlers for the main lesson window, which pages through panels named by the Tag of each
' tree node while TreeView1's Tag holds the name of the current page. Button2 advances to the next
' page. Clicking a tree node overlays that node's panel disabled, recording its name in
' openPanels, until Button6 hides every recorded panel and restores the current page. Several
' labels fill the shared Form2 instance with formatted example text or its tables and show it
' modally; others toggle their own border or open a web page. Load sets the first page before the
' instructions dialog, and Shown formats intro text and creates the chart on picChart.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Created on pnlBottom by Button2_MouseEnter and cleared and disposed by Button2_MouseLeave,
    ''' so the two handlers must run in that order.
    ''' </summary>
    Public buttonGraphic As Graphics
    Public gChart As gChart
    ''' <summary>
    ''' Scratch reference to the panel most recently shown or hidden; Button2_Click, Button6_Click_1
    ''' and TreeView1_NodeMouseClick each reassign it.
    ''' </summary>
    Public pnlC As Panel

    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents pnlBottom As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents pnlKorak1Zadatak1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents picChart As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button

    Private Sub Button2_MouseEnter(sender As Object, e As EventArgs) Handles Button2.MouseEnter
        ' Draws directly on pnlBottom's window rather than in a Paint event, so the brackets last
        ' only until the panel repaints or the mouse leaves. Each corner gets two 2-pixel strokes
        ' 5 pixels outside the button: a short vertical one running 10 pixels toward the button's
        ' middle and a 15-pixel horizontal one. With Button2.Left = 100 and Top = 20, the top-left
        ' corner goes from (95,15) down to (95,25) and across to (110,15).
        buttonGraphic = Graphics.FromHwnd(pnlBottom.Handle)
        Dim bracketPen As New Pen(Color.White, 2)
        buttonGraphic.DrawLine(bracketPen, New Point(Button2.Left - 5, Button2.Top - 5), New Point(Button2.Left - 5, Button2.Top + 5))
        buttonGraphic.DrawLine(bracketPen, New Point(Button2.Left - 5, Button2.Top - 5), New Point(Button2.Left + 10, Button2.Top - 5))
        buttonGraphic.DrawLine(bracketPen, New Point(Button2.Left - 5, Button2.Bottom + 5), New Point(Button2.Left - 5, Button2.Bottom - 5))
        buttonGraphic.DrawLine(bracketPen, New Point(Button2.Left - 5, Button2.Bottom + 5), New Point(Button2.Left + 10, Button2.Bottom + 5))
        buttonGraphic.DrawLine(bracketPen, New Point(Button2.Right + 5, Button2.Top - 5), New Point(Button2.Right + 5, Button2.Top + 5))
        buttonGraphic.DrawLine(bracketPen, New Point(Button2.Right + 5, Button2.Top - 5), New Point(Button2.Right - 10, Button2.Top - 5))
        buttonGraphic.DrawLine(bracketPen, New Point(Button2.Right + 5, Button2.Bottom + 5), New Point(Button2.Right + 5, Button2.Bottom - 5))
        buttonGraphic.DrawLine(bracketPen, New Point(Button2.Right + 5, Button2.Bottom + 5), New Point(Button2.Right - 10, Button2.Bottom + 5))
        bracketPen.Dispose()
    End Sub
    Private Sub Button2_MouseLeave(sender As Object, e As EventArgs) Handles Button2.MouseLeave
        ' Fills the whole bottom panel with Tan, erasing the brackets together with anything else
        ' drawn through this Graphics, then releases the Graphics made on enter.
        buttonGraphic.Clear(Color.Tan)
        buttonGraphic.Dispose()
    End Sub

    ''' <summary>
    ''' The lesson starts on the first page: TreeView1's Tag holds the name of the current page's
    ''' panel. The instructions dialog opens before the main window is shown.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        TreeView1.Tag = TreeView1.Nodes(0).Nodes(0).Tag
        TreeView1.ExpandAll()
        frmUputstvo.ShowDialog()
    End Sub

    ''' <summary>
    ''' Moves the lesson on to the page node that follows TreeView1's Tag, walking roots and their
    ''' direct children in order as Button6's handler does. On the last page it does nothing.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Flattens the tree into page order: each root followed by its direct children, with
        ' grandchildren ignored.
        Dim pages As New List(Of TreeNode)
        For Each root As TreeNode In TreeView1.Nodes
            pages.Add(root)
            pages.AddRange(root.Nodes.Cast(Of TreeNode))
        Next
        ' Drops nodes with an empty Tag so that only nodes tied to a panel count as pages.
        pages.RemoveAll(Function(node) node.Tag = "")
        ' FindIndex gives -1 when no node matches the current Tag, so current + 1 is 0 and the
        ' click jumps to the first page.
        Dim current As Integer = pages.FindIndex(Function(node) node.Tag = TreeView1.Tag)
        ' Returns on the last page. With four pages and current = 3 nothing happens; with current
        ' = 1, pages(2) is shown.
        If current = pages.Count - 1 Then Return
        ' Controls.Find searches nested controls too, and only the first match is used; this hides
        ' the page being left.
        Me.Controls.Find(TreeView1.Tag, True)(0).Visible = False
        pnlC = Me.Controls.Find(pages(current + 1).Tag, True)(0)
        pnlC.Visible = True
        pnlC.Enabled = True
        pnlC.BringToFront()
        ' Storing the panel's name works only because a node's Tag and its panel's Name are the
        ' same string; the next click and Button6_Click_1 both start from this value.
        TreeView1.Tag = pnlC.Name
        TreeView1.SelectedNode = pages(current + 1)
    End Sub

    Private Sub frmMain_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        With RichTextBox4
            Dim keywordLocation As Integer
            ' Find returns the phrase's start index, and 17 is its length: a 9-letter word, a
            ' space and a 7-letter word.
            keywordLocation = .Find("заменички прилози")
            .Select(keywordLocation, 17)
            .SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
            ' Putting the caret at the end clears the selection so the bold text is not left
            ' highlighted.
            .SelectionStart = .TextLength
        End With

        TreeView1.Nodes(0).Nodes(0).ImageIndex = 5

        ' The chart draws on picChart with its origin 5 pixels from the left and 5 pixels above
        ' half of pnlBottom's height; a 100-pixel-high panel gives y = 45.
        gChart = New gChart(picChart, New Point(5, CInt((pnlBottom.Height / 2) - 5)), Nothing, Nothing, Global.Nepromenljive.gChart.aType.lineChart)
        gChart.showDots = True
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' Assigning Text replaces whatever an earlier label handler left in the shared Form2 box
        ' before new text is appended.
        Form2.RichTextBox1.Text = "У примерима"
        Form2.RichTextBox1.AppendText(Environment.NewLine)
        Form2.RichTextBox1.AppendText(Environment.NewLine)
        Form2.RichTextBox1.AppendText("                                                                 Лепо дете             лепо пева")
        Dim keywordLocation As Integer
        keywordLocation = Form2.RichTextBox1.Find("Лепо дете")
        ' Selects the first 4 characters of the match, which is just the repeated word; the second
        ' search underlines the same word in the second example.
        Form2.RichTextBox1.Select(keywordLocation, 4)
        Form2.RichTextBox1.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Underline)
        keywordLocation = Form2.RichTextBox1.Find("лепо пева")
        Form2.RichTextBox1.Select(keywordLocation, 4)
        Form2.RichTextBox1.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Underline)

        Form2.RichTextBox1.AppendText(Environment.NewLine)
        Form2.RichTextBox1.AppendText(Environment.NewLine)
        Form2.RichTextBox1.AppendText("реч лепо у првом примеру одређује именицу и по врсти речи је придев у средњем роду, док у другом примеру реч лепо одређује глагол певати у 3.л.јд. и по врсти речи је прилог за начин.")
        keywordLocation = Form2.RichTextBox1.Find("реч лепо у")
        ' The offset 4 skips the leading 3-letter word and its space, so the italic falls on the
        ' 4-letter word that follows.
        Form2.RichTextBox1.Select(keywordLocation + 4, 4)
        Form2.RichTextBox1.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Italic)
        keywordLocation = Form2.RichTextBox1.Find("придев")
        Form2.RichTextBox1.Select(keywordLocation, 6)
        Form2.RichTextBox1.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        keywordLocation = Form2.RichTextBox1.Find("прилог за начин.")
        Form2.RichTextBox1.Select(keywordLocation, 16)
        Form2.RichTextBox1.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        keywordLocation = Form2.RichTextBox1.Find("лепо одређује")
        Form2.RichTextBox1.Select(keywordLocation, 4)
        Form2.RichTextBox1.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Italic)
        keywordLocation = Form2.RichTextBox1.Find("глагол певати")
        ' The offset 7 skips a 6-letter word and a space to italicize the 6-letter verb after it.
        Form2.RichTextBox1.Select(keywordLocation + 7, 6)
        Form2.RichTextBox1.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Italic)

        ' The text-only layout shrinks the dialog and its box and hides both tables, which
        ' Label8_Click shows instead.
        Form2.Height = 250
        Form2.RichTextBox1.Height = 150
        Form2.RichTextBox1.Visible = True
        Form2.TableLayoutPanel1.Visible = False
        Form2.TableLayoutPanel2.Visible = False
        Form2.ShowDialog(Me)
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        Form2.RichTextBox1.Text = "Граматичку категорију компарацију немају само придеви, неки прилози се, такође, могу компарирати. Прилоге за начин можемо поредити као у примерима:"
        Form2.RichTextBox1.AppendText(Environment.NewLine)
        Form2.RichTextBox1.AppendText(Environment.NewLine)
        Form2.RichTextBox1.AppendText("          Дарко брзо трчи. Милан трчи брже, али Мики најбрже трчи.")
        Form2.RichTextBox1.AppendText(Environment.NewLine)
        Form2.RichTextBox1.AppendText("          Дане делује спремно за такмичење. Марко делује спремније, али Мирослав најспремније делује, победиће.")
        Form2.RichTextBox1.AppendText(Environment.NewLine)
        Form2.RichTextBox1.AppendText(Environment.NewLine)
        Form2.RichTextBox1.AppendText("Поставља се питање КАКО? У реченицама су употребљени компаративи прилога, а не придева!")
        Dim keywordLocation As Integer
        keywordLocation = Form2.RichTextBox1.Find("Дарко брзо трчи")
        ' Each offset skips the words before the adverb, and each length covers the adverb alone:
        ' "Дарко " is 6 characters, so (start + 6, 4) selects the 4-letter positive form. The
        ' positive forms are italic, while comparatives and superlatives such as (start + 11, 4)
        ' and (start + 5, 7) are italic and bold.
        Form2.RichTextBox1.Select(keywordLocation + 6, 4)
        Form2.RichTextBox1.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Italic)
        keywordLocation = Form2.RichTextBox1.Find("Милан трчи брже")
        Form2.RichTextBox1.Select(keywordLocation + 11, 4)
        Form2.RichTextBox1.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Italic Or FontStyle.Bold)
        keywordLocation = Form2.RichTextBox1.Find("Мики најбрже трчи.")
        Form2.RichTextBox1.Select(keywordLocation + 5, 7)
        Form2.RichTextBox1.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Italic Or FontStyle.Bold)
        keywordLocation = Form2.RichTextBox1.Find("Дане делује спремно")
        Form2.RichTextBox1.Select(keywordLocation + 12, 7)
        Form2.RichTextBox1.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Italic)
        keywordLocation = Form2.RichTextBox1.Find("Марко делује спремније")
        Form2.RichTextBox1.Select(keywordLocation + 13, 9)
        Form2.RichTextBox1.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Italic Or FontStyle.Bold)
        keywordLocation = Form2.RichTextBox1.Find("Мирослав најспремније делује")
        Form2.RichTextBox1.Select(keywordLocation + 9, 12)
        Form2.RichTextBox1.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Italic Or FontStyle.Bold)

        ' The box here is 40 pixels taller than in Label1_Click to fit the longer text, and the
        ' form is raised by the same amount.
        Form2.Height = 290
        Form2.RichTextBox1.Height = 190
        Form2.RichTextBox1.Visible = True
        Form2.TableLayoutPanel1.Visible = False
        Form2.TableLayoutPanel2.Visible = False
        Form2.ShowDialog(Me)
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        ' Table view: the text box is hidden and the form enlarged, while the text box's own
        ' height is left as the last text handler set it.
        Form2.RichTextBox1.Visible = False
        Form2.TableLayoutPanel1.Visible = True
        Form2.TableLayoutPanel2.Visible = True
        Form2.Height = 650
        Form2.ShowDialog(Me)
    End Sub

    Private Sub pnlBottom_Paint(sender As Object, e As PaintEventArgs) Handles pnlBottom.Paint

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub pnlKorak1Zadatak1_Paint(sender As Object, e As PaintEventArgs) Handles pnlKorak1Zadatak1.Paint
        Dim g As Graphics = Graphics.FromHwnd(pnlKorak1Zadatak1.Handle)
        g.DrawLine(Pens.Black, New Point(TextBox1.Left, TextBox1.Top + TextBox1.Height + 5), New Point(TextBox1.Left + TextBox1.Width, TextBox1.Top + TextBox1.Height + 5))
        g.Dispose()
    End Sub

    Private Sub pnlChart_Paint(sender As Object, e As PaintEventArgs)


    End Sub


    Private Sub frmMain_ResizeBegin(sender As Object, e As EventArgs) Handles Me.ResizeBegin
    End Sub

    Private Sub frmMain_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)

    End Sub
    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click
        ' Process.Start with a web address hands it to the system's default handler.
        System.Diagnostics.Process.Start("https://sr.wikipedia.org/wiki/%D0%91%D0%B0%D1%88%D1%82%D0%B0_%D1%81%D1%99%D0%B5%D0%B7%D0%BE%D0%B2%D0%B5_%D0%B1%D0%BE%D1%98%D0%B5")
    End Sub

    Private Sub Label14_MouseEnter(sender As Object, e As EventArgs) Handles Label14.MouseEnter
        ' The label's old font is disposed only after the new one is assigned, so the label never
        ' refers to a disposed font; MouseLeave swaps it back to the same size without the
        ' underline.
        Dim oldFont As Font = Me.Label14.Font
        Me.Label14.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Underline)
        oldFont.Dispose()
    End Sub

    Private Sub Label14_MouseLeave(sender As Object, e As EventArgs) Handles Label14.MouseLeave
        Dim oldFont As Font = Me.Label14.Font
        Me.Label14.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular)
        oldFont.Dispose()
    End Sub

    ''' <summary>
    ''' One handler serves six labels, so it works on the sender rather than on a named label; each
    ''' click toggles the border between none and single.
    ''' </summary>
    Private Sub Label18_Click(sender As Object, e As EventArgs) Handles Label18.Click, Label19.Click, Label20.Click, Label21.Click, Label22.Click, Label23.Click
        Dim label As Label = CType(sender, Label)
        If label.BorderStyle = BorderStyle.FixedSingle Then
            label.BorderStyle = BorderStyle.None
        Else
            label.BorderStyle = BorderStyle.FixedSingle
        End If
    End Sub

    Private Sub Label26_Click(sender As Object, e As EventArgs) Handles Label26.Click
        System.Diagnostics.Process.Start("https://sr.wikipedia.org/wiki/%D0%92%D0%BE%D1%98%D0%B8%D1%81%D0%BB%D0%B0%D0%B2_%D0%98%D0%BB%D0%B8%D1%9B")
    End Sub

    Private Sub Label28_Click(sender As Object, e As EventArgs) Handles Label28.Click
        If Label28.BorderStyle = BorderStyle.None Then
            Label28.BorderStyle = BorderStyle.FixedSingle
        Else
            Label28.BorderStyle = BorderStyle.None
        End If
    End Sub

    Private Sub Label29_Click(sender As Object, e As EventArgs) Handles Label29.Click
        If Label29.BorderStyle = BorderStyle.None Then
            Label29.BorderStyle = BorderStyle.FixedSingle
        Else
            Label29.BorderStyle = BorderStyle.None
        End If
    End Sub

    Private Sub pnlKorak1_Paint(sender As Object, e As PaintEventArgs) Handles pnlKorak1.Paint

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Adds one per tick, so zadTimerTime counts ticks and not any fixed unit of time.
        zadTimerTime += 1
    End Sub

    ''' <summary>
    ''' Hides every panel whose name was recorded in openPanels, forgets them, and shows the current
    ''' page, TreeView1's Tag, enabled again. It then reselects the node whose Tag equals TreeView1's
    ''' Tag, searching roots and their direct children only. Then it swaps the buttons back.
    ''' </summary>
    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click
        ' These are the names that TreeView1_NodeMouseClick recorded for panels opened from the
        ' tree.
        For Each panel As String In openPanels
            pnlC = Me.Controls.Find(panel, True)(0)
            pnlC.Visible = False
        Next
        openPanels.Clear()
        ' The current page named by TreeView1.Tag has stayed unchanged while panels were opened
        ' from the tree, so it is simply shown again and re-enabled.
        pnlC = Me.Controls.Find(TreeView1.Tag, True)(0)
        pnlC.Visible = True
        pnlC.Enabled = True
        ' The loop does not stop at the first match, so if several nodes share the Tag, the last
        ' one found stays selected.
        For Each root As TreeNode In TreeView1.Nodes
            If root.Tag = TreeView1.Tag Then
                TreeView1.SelectedNode = root
            Else
                For Each node As TreeNode In root.Nodes
                    If node.Tag = TreeView1.Tag Then
                        TreeView1.SelectedNode = node
                    End If
                Next
            End If
        Next
        Button6.Visible = False
        Button2.Visible = True
        ' Button2 returns as the visible control and takes focus, so the keyboard again moves to
        ' the next page.
        Button2.Focus()
    End Sub

    Private Sub TreeView1_NodeMouseClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        ' Nodes whose image marks them as home, naslov or podnaslov1 open nothing when clicked.
        If e.Node.ImageIndex <> ImageIndex.home And e.Node.ImageIndex <> ImageIndex.naslov And e.Node.ImageIndex <> ImageIndex.podnaslov1 Then
            If e.Node.Tag <> "" Then
                Dim pnls As Control() = Me.Controls.Find(CStr(e.Node.Tag), True)
                ' Only an exact single match is opened; a missing or ambiguous name is ignored.
                If pnls.Length = 1 Then
                    pnlC = pnls(0)
                    ' Recording the name lets Button6_Click_1 hide every overlay at once;
                    ' TreeView1.Tag is left alone, so the current page does not change.
                    openPanels.Add(pnlC.Name)
                    pnlC.Visible = True
                    pnlC.BringToFront()
                    ' The overlay sits on top but is disabled, so its controls can be seen and not
                    ' used.
                    pnlC.Enabled = False
                    ' Next is swapped for Button6 so the user must return to the current page
                    ' before going on.
                    Button2.Visible = False
                    Button6.Visible = True
                End If
            End If
        End If
    End Sub
End Class
