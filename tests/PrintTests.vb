Imports System.Drawing.Printing

''' <summary>
''' Checks Print's three lst1 layouts both on screen and on the page, along with rotation, the
''' preview window, the copy count and the preview's print button.
''' </summary>
Public Class PrintTests
    Inherits FormTest

    <Fact>
    Public Sub EachLayoutShowsOnlyItsPreviewBoxes()
        Dim print As Global.EvdeNix.Print = OpenPrint(MakeFolder(New Size(40, 20)))
        Dim boxes As PictureBox() = PreviewBoxes(print)
        ' lst1 index 0 shows only box 0, index 1 shows boxes 1 and 2, and index 2 shows boxes 3 to
        ' 6; every other box must be hidden.
        Dim shown As Integer()() = {New Integer() {0}, New Integer() {1, 2}, New Integer() {3, 4, 5, 6}}
        For layout As Integer = 0 To 2
            print.lst1.SelectedIndex = layout
            For i As Integer = 0 To boxes.Length - 1
                Assert.Equal(shown(layout).Contains(i), boxes(i).Visible)
            Next
        Next
    End Sub

    <Fact>
    Public Sub RotatingByNinetyOrTwoSeventySwapsWidthAndHeightInEveryBox()
        Dim print As Global.EvdeNix.Print = OpenPrint(MakeFolder(New Size(40, 20)))
        For Each label As Label In {print.Label3, print.Label5}
            print.Refresh()
            Dim before As Size = print.PictureBox1.Image.Size
            ' Each click must turn the 40x20 picture to 20x40 or back, and every box must still
            ' share PictureBox1's image.
            Raise(label, "Click", EventArgs.Empty)
            Assert.Equal(New Size(before.Height, before.Width), print.PictureBox1.Image.Size)
            For Each box As PictureBox In PreviewBoxes(print)
                Assert.Same(print.PictureBox1.Image, box.Image)
            Next
        Next
    End Sub

    ''' <summary>Tiles in page units: (left, top, right, bottom).</summary>
    Private Shared ReadOnly Tiles As Rectangle()() = {
        New Rectangle() {Rectangle.FromLTRB(51, 49, 787, 1049)},
        New Rectangle() {Rectangle.FromLTRB(51, 49, 787, 549), Rectangle.FromLTRB(51, 574, 787, 1074)},
        New Rectangle() {Rectangle.FromLTRB(51, 49, 419, 549), Rectangle.FromLTRB(444, 49, 812, 549),
                         Rectangle.FromLTRB(444, 574, 812, 1074), Rectangle.FromLTRB(51, 574, 419, 1074)}}

    ''' <summary>The picture covers each tile, and the margin, gaps and the rest are page colour.</summary>
    Private Shared Sub AssertLayout(page As PreviewPageInfo, layout As Integer)
        ' (20, 20) lies outside every tile, since all tiles start at (51, 49), so it gives the
        ' paper colour.
        Dim paper As Color = ColourAt(page, 20, 20)
        Assert.False(IsRed(paper))
        For Each tile As Rectangle In Tiles(layout)
            ' Points twenty units in from top-left, twenty in from bottom-right, and the centre;
            ' for the full-page tile these are (71, 69), (767, 1029) and (419, 549).
            For Each p As Point In {New Point(tile.Left + 20, tile.Top + 20), New Point(tile.Right - 20, tile.Bottom - 20), New Point(tile.Left + tile.Width \ 2, tile.Top + tile.Height \ 2)}
                Assert.True(IsRed(ColourAt(page, p.X, p.Y)), $"layout {layout}: picture expected at {p}")
            Next
        Next
        ' Probes sit in the column gap (419 to 444), the row gap (549 to 574), their crossing, the
        ' left margin and below the lowest tile. A point covered by one of the layout's tiles is
        ' skipped, as (431, 300) is for layouts 0 and 1.
        For Each p As Point In {New Point(431, 300), New Point(200, 561), New Point(431, 561), New Point(30, 300), New Point(400, 1090)}
            If Not Tiles(layout).Any(Function(tile) tile.Contains(p)) Then
                Assert.Equal(paper, ColourAt(page, p.X, p.Y))
            End If
        Next
    End Sub

    <Fact>
    Public Sub ThePageHoldsThePictureAtTheTilesOfTheChosenLayout()
        Dim print As Global.EvdeNix.Print = OpenPrint(MakeFolder(New Size(400, 200)))
        For layout As Integer = 0 To 2
            print.lst1.SelectedIndex = layout
            AssertLayout(RenderPage(print.PrintDocp1), layout)
        Next
    End Sub

    <Fact>
    Public Sub PrintPreviewDrawsThePrintWindowsPage()
        Dim print As Global.EvdeNix.Print = OpenPrint(MakeFolder(New Size(400, 200)))
        print.lst1.SelectedIndex = 2
        print.Button2.PerformClick()
        Assert.True(Forms.PrintPrev.Visible)
        ' The preview shows its own PrintDocp1, so rendering that document must give Print's
        ' four-tile layout.
        Assert.Same(Forms.PrintPrev.PrintDocp1, Forms.PrintPrev.Document)
        AssertLayout(RenderPage(Forms.PrintPrev.PrintDocp1), 2)
    End Sub

    <Fact>
    Public Sub TheCopyCountReachesBothDocumentsAndAPreviewOpenedAgain()
        Dim print As Global.EvdeNix.Print = OpenPrint(MakeFolder(New Size(40, 20)))
        print.nlst1.Value = 3
        Assert.Equal(3, print.PrintDocp1.PrinterSettings.Copies)
        ' The count must reach the preview's document even though the preview has not been shown
        ' yet.
        Assert.Equal(3, Forms.PrintPrev.PrintDocp1.PrinterSettings.Copies)

        print.Button2.PerformClick()
        Forms.PrintPrev.Close()
        print.Button2.PerformClick()
        Assert.Equal(3, Forms.PrintPrev.PrintDocp1.PrinterSettings.Copies)
    End Sub

    <Fact>
    Public Sub ThePreviewsPrintButtonSendsThePagesToThePrinter()
        Dim print As Global.EvdeNix.Print = OpenPrint(MakeFolder(New Size(40, 20)))
        print.Button2.PerformClick()
        ' RenderPage leaves a PreviewPrintController on the document, which is the state the
        ' toolbar's print must replace.
        RenderPage(Forms.PrintPrev.PrintDocp1)
        Dim action As PrintAction = PrintAction.PrintToPreview
        ' Starting at PrintToPreview makes the test fail if no print run ends.
        AddHandler Forms.PrintPrev.PrintDocp1.EndPrint, Sub(sender, e) action = e.PrintAction
        Dim bar As ToolBar = Forms.PrintPrev.Controls.OfType(Of ToolBar)().Single()
        Raise(bar, "ButtonClick", New ToolBarButtonClickEventArgs(bar.Buttons(0)))
        Assert.NotEqual(PrintAction.PrintToPreview, action)
    End Sub
End Class
