' Lets the user pick one of the files listed in Main and shows that picture in all of Print's
' picture boxes. On load the form copies Main's file list and folder label, and Button4 reads the
' selected file from that folder. One bitmap is shared by every box in Print. Button2 and the
' close controls leave Print's pictures as they were. The form is dragged by its title panel and
' label through mouse_cursor, which MouseDown sets and MouseMove reads.
Imports Microsoft.VisualBasic.ApplicationServices
Public Class Printchangeimage

    ''' <summary>
    ''' Negated point of the last press inside the title panel or label; MouseMove adds it to the
    ''' screen cursor position to place the form.
    ''' </summary>
    Dim mouse_cursor As Point

    Public Sub New()
        InitializeComponent()
        AddHandler pnltitlebar.MouseDown, AddressOf pnltitlebar_MouseDown
        AddHandler lblappname.MouseDown, AddressOf pnltitlebar_MouseDown
    End Sub

#Region "IDE"

    Private Sub pnltitlebar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Negating makes MouseMove a plain addition: a press at (10, 5) stores (-10, -5), so the
        ' cursor at screen (300, 200) puts the form at (290, 195).
        Me.mouse_cursor = New Point(-e.X, -e.Y)
    End Sub

    Private Sub pnltitlebar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnltitlebar.MouseMove, lblappname.MouseMove

        ' Only a drag with the left button held moves the form; moves with no button or another
        ' button do nothing.
        If e.Button <> Windows.Forms.MouseButtons.Left Then
            Return
        Else
            Dim New_Location As Point = Windows.Forms.Control.MousePosition
            New_Location.Offset(Me.mouse_cursor.X, Me.mouse_cursor.Y)
            Me.Location = New_Location
        End If

    End Sub

    Private Sub MinimizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimizeToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox(My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString())
    End Sub

    ''' <summary>
    ''' The menu item and the close picture share this handler, so both step the opacity down and
    ''' then close.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click, picclose.Click
        Me.Opacity = 0.9
        Me.Opacity = 0.8
        Me.Opacity = 0.7
        Me.Opacity = 0.6
        Me.Opacity = 0.5
        Me.Opacity = 0.4
        Me.Opacity = 0.3
        Me.Opacity = 0.2
        Me.Opacity = 0.1
        Me.Close()
    End Sub

    Private Sub piciconback1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles piciconback1.Click, piciconback2.Click

        conicon.Show()

    End Sub

#End Region

    Private Sub Printchangeimage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clearing first drops any earlier entries, and the copy is taken once, so later changes
        ' to Main's list are not seen here.
        FileList.Items.Clear()
        FileList.Items.AddRange(Main.FileList.Items)
        lbllocation.Text = Main.lblLocation.Text
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Opacity = 0.9
        Me.Opacity = 0.8
        Me.Opacity = 0.7
        Me.Opacity = 0.6
        Me.Opacity = 0.5
        Me.Opacity = 0.4
        Me.Opacity = 0.3
        Me.Opacity = 0.2
        Me.Opacity = 0.1
        ' Needs a selected item; the path joins the folder in lbllocation with the chosen file
        ' name. A 32-bit copy, as libgdiplus crashes turning a drawn 24-bit picture (JPEG, BMP);
        ' the file is let go once copied.
        Dim oldImage As Image = Print.PictureBox1.Image
        Using picture As Image = Drawing.Image.FromFile(IO.Path.Combine(lbllocation.Text, FileList.SelectedItem))
            Print.PictureBox1.Image = New Bitmap(picture)
        End Using
        Print.PictureBox1.Refresh()
        ' All seven boxes get the same Image object rather than copies, so the next change
        ' disposes it once for all of them.
        Print.picfpp1.Image = Print.PictureBox1.Image
        Print.pic57p1.Image = Print.PictureBox1.Image
        Print.pic57p2.Image = Print.PictureBox1.Image
        Print.pic35p1.Image = Print.PictureBox1.Image
        Print.pic35p2.Image = Print.PictureBox1.Image
        Print.pic35p3.Image = Print.PictureBox1.Image
        Print.pic35p4.Image = Print.PictureBox1.Image
        ' The picture an earlier change loaded is shown nowhere now; Main's own stays with Main.
        If oldImage IsNot Nothing AndAlso oldImage IsNot Main.pic1.Image Then oldImage.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without changing any of Print's pictures.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Opacity = 0.9
        Me.Opacity = 0.8
        Me.Opacity = 0.7
        Me.Opacity = 0.6
        Me.Opacity = 0.5
        Me.Opacity = 0.4
        Me.Opacity = 0.3
        Me.Opacity = 0.2
        Me.Opacity = 0.1
        Me.Close()
    End Sub
End Class
