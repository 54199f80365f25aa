''' <summary>
''' Checks Main's picture list, its display of the chosen picture and the hand-off to Print. It also
''' checks that the folder is saved in My.Settings and listed again by a new Main.
''' </summary>
Public Class MainTests
    Inherits FormTest

    <Fact>
    Public Sub ListsPicturesShowsTheChosenOneAndOpensPrintWithIt()
        Dim folder As String = MakeFolder(New Size(40, 20), New Size(30, 60))
        Dim print As Global.EvdeNix.Print = OpenPrint(folder)
        Assert.Equal({"a.jpg", "b.jpg"}, Forms.Main.FileList.Items.Cast(Of String)())

        Forms.Main.FileList.SelectedIndex = 1
        Assert.Equal(New Size(30, 60), Forms.Main.pic1.Image.Size)
        ' Print is closed and opened again after the selection changes, and the new Print must
        ' hold pic1's very image object rather than a copy.
        print.Close()
        Forms.Main.Button2.PerformClick()
        print = Forms.Print
        Assert.True(print.Visible)
        Assert.Same(Forms.Main.pic1.Image, print.PictureBox1.Image)
        For Each box As PictureBox In PreviewBoxes(print)
            Assert.Same(Forms.Main.pic1.Image, box.Image)
        Next
    End Sub

    <Fact>
    Public Sub TheFolderIsKeptInMySettingsAndListedAgainAtTheNextStart()
        Dim folder As String = MakeFolder(New Size(10, 10))
        OpenPrint(folder)
        Assert.Equal(folder, Global.EvdeNix.My.MySettings.Default.lblLocation_Text)

        ' Setting it to Nothing discards the default Main, so Show builds a new one as at program
        ' start.
        Forms.Main = Nothing
        Forms.Main.Show()
        Assert.Equal(folder, Forms.Main.lblLocation.Text)
        Assert.Equal({"a.jpg"}, Forms.Main.FileList.Items.Cast(Of String)())
    End Sub
End Class
