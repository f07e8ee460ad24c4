''' <summary>
''' The main window's jobs: start, Даље, the tree preview, Назад, the task words, the link hover and
''' the task timer.
''' </summary>
Public Class LessonTests
    Implements IDisposable

    ''' <summary>
    ''' Start fills this field through its ByRef parameter while the next initializer runs.
    ''' </summary>
    Private ReadOnly instructions As Form
    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test starts with a fresh main window on
    ''' the first page.
    ''' </summary>
    Private ReadOnly main As frmMain = Start(instructions)

    Public Sub Dispose() Implements IDisposable.Dispose
        main.Dispose()
    End Sub

    Private Function Page(name As String) As Control
        ' Single throws unless exactly one control has the name, so each page name must be unique.
        Return main.Controls.Find(name, True).Single()
    End Function

    <Fact>
    Public Sub Start_OpensInstructionsAndFirstPage_MarksItAndDrawsChartAxes()
        Assert.IsType(Of frmUputstvo)(instructions)
        Assert.Equal("pnlKorak1", main.TreeView1.Tag)
        ' An expanded fourth root shows that ExpandAll reached past the first root.
        Assert.True(main.TreeView1.Nodes(3).IsExpanded)
        Assert.True(main.pnlKorak1.Visible)
        Assert.True(FontOf(main.RichTextBox4, "заменички прилози").Bold)
        ' A word outside the phrase stays regular, so the 17-letter selection does not spill over.
        Assert.False(FontOf(main.RichTextBox4, "зову").Bold)
        Assert.Equal(5, main.TreeView1.Nodes(0).Nodes(0).ImageIndex)

        Dim chart As Bitmap = main.picChart.Image
        Dim originY As Integer = main.pnlBottom.Height \ 2 - 5
        ' The expected 45 comes from 100 \ 2 - 5, which pins pnlBottom's height at 100 or 101.
        Assert.Equal(45, originY)
        Assert.Equal(Color.Black.ToArgb(), chart.GetPixel(150, originY).ToArgb())
        ' (5, 10) lies on the vertical axis drawn at the origin's x of 5.
        Assert.Equal(Color.Black.ToArgb(), chart.GetPixel(5, 10).ToArgb())
        ' Both series are Nothing, so the area just above the horizontal axis stays transparent.
        Assert.Equal(0, chart.GetPixel(150, originY - 2).A)
    End Sub

    <Fact>
    Public Sub Next_WalksThePagesInTreeOrder_AndStopsOnTheLast()
        ' Only nodes with a non-empty Tag appear, with each root ahead of its children, in the
        ' order Button2's handler walks them.
        Dim order As String() = {"pnlKorak1", "pnlKorak1Zadatak1", "pnlKorak3Slajd7", "pnlKorak3Zadatak5", "pnlKorak4", "pnlKorak4Zadatak7", "pnlKorak5"}
        For i As Integer = 1 To order.Length - 1
            main.Button2.PerformClick()
            Assert.Equal(order(i), main.TreeView1.Tag)
            Assert.Equal(order(i), main.TreeView1.SelectedNode.Tag)
            Assert.False(Page(order(i - 1)).Visible)
            Assert.True(Page(order(i)).Visible And Page(order(i)).Enabled)
            ' Child index 0 shows that BringToFront ran. This holds only for pages that are direct
            ' children of the form.
            Assert.Equal(0, main.Controls.GetChildIndex(Page(order(i))))
        Next
        ' One more click on the last page must change nothing.
        main.Button2.PerformClick()
        Assert.Equal("pnlKorak5", main.TreeView1.Tag)
        Assert.True(main.pnlKorak5.Visible)
    End Sub

    <Fact>
    Public Sub TreePreview_OpensAPageDisabled_AndAHeadingNothing()
        ' A heading node opens no panel and records nothing.
        ClickNode(main, main.TreeView1.Nodes(1))
        Assert.True(main.Button2.Visible)
        Assert.Empty(main.openPanels)

        ClickNode(main, main.TreeView1.Nodes(1).Nodes(0))
        Assert.True(main.pnlKorak3Slajd7.Visible)
        Assert.False(main.pnlKorak3Slajd7.Enabled)
        Assert.False(main.Button2.Visible)
        Assert.True(main.Button6.Visible)
        ' Previewing a page leaves the current page recorded in TreeView1's Tag unchanged.
        Assert.Equal("pnlKorak1", main.TreeView1.Tag)
    End Sub

    <Fact>
    Public Sub Back_LeavesTheCurrentPageShownAndEnabled()
        ' Previewing the current page itself disables it, so Back must enable it again.
        ClickNode(main, main.TreeView1.Nodes(0).Nodes(0))
        main.Button6.PerformClick()
        Assert.True(main.pnlKorak1.Visible And main.pnlKorak1.Enabled)
        Assert.True(main.Button2.Visible)
        Assert.False(main.Button6.Visible)
        Assert.Equal("pnlKorak1", main.TreeView1.SelectedNode.Tag)
        Assert.Empty(main.openPanels)

        ' Preview, Back, then Next makes pnlKorak1Zadatak1 current. Previewing another page and
        ' going Back must then hide the preview and keep that page usable.
        ClickNode(main, main.TreeView1.Nodes(0).Nodes(1))
        main.Button6.PerformClick()
        main.Button2.PerformClick()
        ClickNode(main, main.TreeView1.Nodes(1).Nodes(0))
        main.Button6.PerformClick()
        Assert.True(main.pnlKorak1Zadatak1.Visible And main.pnlKorak1Zadatak1.Enabled)
        Assert.False(main.pnlKorak3Slajd7.Visible)
    End Sub

    <Fact>
    Public Sub TaskWords_AreMarkedAndUnmarkedByClicks()
        For Each word As Label In {main.Label20, main.Label28, main.Label29}
            ' Label20 goes through the shared handler, while Label28 and Label29 have their own.
            ' All three must toggle the same way.
            Raise(word, "OnClick", EventArgs.Empty)
            Assert.Equal(BorderStyle.FixedSingle, word.BorderStyle)
            Raise(word, "OnClick", EventArgs.Empty)
            Assert.Equal(BorderStyle.None, word.BorderStyle)
        Next
    End Sub

    <Fact>
    Public Sub LinkLabel14_IsUnderlinedWhileHovered()
        Raise(main.Label14, "OnMouseEnter", EventArgs.Empty)
        Assert.True(main.Label14.Font.Underline)
        Raise(main.Label14, "OnMouseLeave", EventArgs.Empty)
        Assert.False(main.Label14.Font.Underline)
        ' The size must stay 9.75 across both font swaps.
        Assert.Equal(9.75F, main.Label14.Font.Size)
    End Sub

    <Fact>
    Public Sub Timer2_CountsTicks()
        Dim before As Integer = main.zadTimerTime
        Dim deadline As Date = Date.Now.AddSeconds(5)
        ' Pumping messages lets Timer2 tick, for up to five seconds. The loop stops at the first
        ' change, so the count must rise by exactly one.
        While main.zadTimerTime = before AndAlso Date.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.Equal(before + 1, main.zadTimerTime)
    End Sub
End Class
