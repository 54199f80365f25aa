Imports System.Drawing.Printing
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts and ends with the program's default form instances closed, and reaches them
''' through My.Forms as the program does.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Sub New()
        CloseForms()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseForms()
    End Sub

    Friend Shared ReadOnly Property Forms As Global.EvdeNix.My.MyProject.MyForms
        Get
            Return Global.EvdeNix.My.MyProject.Forms
        End Get
    End Property

    Private Shared Sub CloseForms()
        Forms.Printchangeimage = Nothing
        Forms.PrintPrev = Nothing
        Forms.Print = Nothing
        Forms.Main = Nothing
    End Sub

    ''' <summary>A new folder holding a solid red 24-bit JPEG of each size, a.jpg, b.jpg, ..., and notes.txt.</summary>
    Protected Shared Function MakeFolder(ParamArray sizes As Size()) As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        For i As Integer = 0 To sizes.Length - 1
            Using picture As New Bitmap(sizes(i).Width, sizes(i).Height, Imaging.PixelFormat.Format24bppRgb)
                Using g As Graphics = Graphics.FromImage(picture)
                    g.Clear(Color.Red)
                End Using
                picture.Save(IO.Path.Combine(folder, ChrW(AscW("a"c) + i) & ".jpg"), Imaging.ImageFormat.Jpeg)
            End Using
        Next
        IO.File.WriteAllText(IO.Path.Combine(folder, "notes.txt"), "not a picture")
        Return folder
    End Function

    ''' <summary>Main with folder open and its first picture chosen, then the Print window shown.</summary>
    Protected Shared Function OpenPrint(folder As String) As Global.EvdeNix.Print
        Forms.Main.Show()
        Forms.Main.lblLocation.Text = folder
        Forms.Main.FileList.Path = folder
        Forms.Main.FileList.SelectedIndex = 0
        Forms.Main.Button2.PerformClick()
        Return Forms.Print
    End Function

    ''' <summary>The Print window's preview boxes: full page, two 5x7, four 3.5x5.</summary>
    Protected Shared Function PreviewBoxes(print As Global.EvdeNix.Print) As PictureBox()
        Return {print.picfpp1, print.pic57p1, print.pic57p2, print.pic35p1, print.pic35p2, print.pic35p3, print.pic35p4}
    End Function

    ''' <summary>Raises a control's event through its protected On... method, as a user's action does.</summary>
    Protected Shared Sub Raise(target As Control, eventName As String, e As EventArgs)
        target.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>Draws the document's first page with a PreviewPrintController.</summary>
    Protected Shared Function RenderPage(document As PrintDocument) As PreviewPageInfo
        Dim controller As New PreviewPrintController
        document.PrintController = controller
        document.Print()
        Return controller.GetPreviewPageInfo()(0)
    End Function

    ''' <summary>The page's colour at (x, y) in page units (hundredths of an inch).</summary>
    Protected Shared Function ColourAt(page As PreviewPageInfo, x As Integer, y As Integer) As Color
        Dim scale As Double = page.Image.Width / page.PhysicalSize.Width
        Return CType(page.Image, Bitmap).GetPixel(CInt(x * scale), CInt(y * scale))
    End Function

    Protected Shared Function IsRed(c As Color) As Boolean
        Return c.R > 200 AndAlso c.G < 60 AndAlso c.B < 60
    End Function
End Class
