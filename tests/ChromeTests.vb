''' <summary>
''' Checks the title-bar dragging and the closing controls that both Print and the picture-change
''' window carry.
''' </summary>
Public Class ChromeTests
    Inherits FormTest

    ''' <summary>
    ''' MouseDown at (10, 5) fixes the grab point. With the left button held and the cursor at (500,
    ''' 300), the window must then sit at (500 - 10, 300 - 5) = (490, 295).
    ''' </summary>
    Private Shared Sub AssertDrags(window As Form, grip As Control)
        Raise(grip, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 5, 0))
        Cursor.Position = New Point(500, 300)
        Raise(grip, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 10, 5, 0))
        Assert.Equal(New Point(490, 295), window.Location)

        ' A move with no button held must leave the window where it is.
        Cursor.Position = New Point(600, 400)
        Raise(grip, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 10, 5, 0))
        Assert.Equal(New Point(490, 295), window.Location)
    End Sub

    <Fact>
    Public Sub DraggingTheTitleBarOrItsLabelKeepsTheGrabPointUnderTheCursor()
        Dim print As Global.EvdeNix.Print = OpenPrint(MakeFolder(New Size(40, 20)))
        AssertDrags(print, print.pnltitlebar)
        AssertDrags(print, print.lblappname)
        Dim change As Global.EvdeNix.Printchangeimage = Forms.Printchangeimage
        change.Show()
        AssertDrags(change, change.pnltitlebar)
        AssertDrags(change, change.lblappname)
    End Sub

    ''' <summary>
    ''' Clicking the icon must open its context menu, and that menu's Close item must dispose the
    ''' window.
    ''' </summary>
    Private Shared Sub AssertCloses(window As Form, icon As PictureBox, menu As ContextMenuStrip, close As ToolStripMenuItem)
        Raise(icon, "Click", EventArgs.Empty)
        Assert.True(menu.Visible)
        close.PerformClick()
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheIconMenusCloseAndTheCloseButtonCloseTheWindow()
        Dim print As Global.EvdeNix.Print = OpenPrint(MakeFolder(New Size(40, 20)))
        AssertCloses(print, print.piciconback1, print.conicon, print.CloseToolStripMenuItem)
        ' On access, the disposed default instance is replaced by a new Print, which has to be
        ' shown before its close picture is tried.
        print = Forms.Print
        print.Show()
        Raise(print.picclose, "Click", EventArgs.Empty)
        Assert.True(print.IsDisposed)

        Dim change As Global.EvdeNix.Printchangeimage = Forms.Printchangeimage
        change.Show()
        AssertCloses(change, change.piciconback1, change.conicon, change.CloseToolStripMenuItem)
        change = Forms.Printchangeimage
        change.Show()
        Raise(change.picclose, "Click", EventArgs.Empty)
        Assert.True(change.IsDisposed)
    End Sub
End Class
