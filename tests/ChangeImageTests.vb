''' <summary>
''' Opens the picture-change window through Print's link label and checks three things: Button4
''' closes it and puts the chosen picture in PictureBox1 and every preview box; Button2 closes it
''' and leaves the picture as it was; and a second change releases the picture the first change
''' loaded.
''' </summary>
Public Class ChangeImageTests
    Inherits FormTest

    <Fact>
    Public Sub OkLoadsTheChosenFileIntoEveryBoxAndCancelChangesNothing()
        Dim print As Global.EvdeNix.Print = OpenPrint(MakeFolder(New Size(40, 20), New Size(30, 60)))
        print.LinkLabel1.Links(0).Enabled = True
        Raise(print.LinkLabel1, "LinkClicked", New LinkLabelLinkClickedEventArgs(print.LinkLabel1.Links(0)))
        Dim change As Global.EvdeNix.Printchangeimage = Forms.Printchangeimage
        ' notes.txt is expected to be left out of the list.
        Assert.Equal({"a.jpg", "b.jpg"}, change.FileList.Items.Cast(Of String)())

        change.FileList.SelectedIndex = 1
        change.Button4.PerformClick()
        Assert.True(change.IsDisposed)
        Assert.Equal(New Size(30, 60), print.PictureBox1.Image.Size)
        For Each box As PictureBox In PreviewBoxes(print)
            Assert.Same(print.PictureBox1.Image, box.Image)
        Next
        print.Refresh()
        Raise(print.Label4, "Click", EventArgs.Empty)

        Dim before As Image = print.PictureBox1.Image
        change = Forms.Printchangeimage
        change.Show()
        change.FileList.SelectedIndex = 0
        change.Button2.PerformClick()
        Assert.True(change.IsDisposed)
        Assert.Same(before, print.PictureBox1.Image)

        ' A second change releases the picture that the first one loaded, and never Main's.
        change = Forms.Printchangeimage
        change.Show()
        change.FileList.SelectedIndex = 0
        change.Button4.PerformClick()
        ' Width on a disposed GDI+ image throws ArgumentException, which is how the release is
        ' detected.
        Assert.Throws(Of ArgumentException)(Function() before.Width)
        Assert.Equal(New Size(40, 20), Forms.Main.pic1.Image.Size)
    End Sub
End Class
