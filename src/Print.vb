''' <summary>
''' Previews the image taken from Main.pic1 on one page in one of three layouts (one full page, two
''' stacked halves, or a two-by-two grid) and prints it through PrintDocp1. The selected index of
''' lst1 is the shared state: its change handler shows the matching preview boxes, and the PrintPage
''' handler reads it again to choose which rectangles to draw. PictureBox1.Image is the bitmap that
''' gets printed, so the rotate labels change both the previews and the printed output. The copy
''' count is written to both this form's document and PrintPrev's, and the title panel and app-name
''' label let the borderless window be dragged.
''' </summary>
Public Class Print
    Private mouse_cursor As Point

    Public Sub New()
        InitializeComponent()
        ' MouseDown is wired here, while MouseMove uses Handles; both controls share the same pair
        ' of handlers.
        AddHandler pnltitlebar.MouseDown, AddressOf pnltitlebar_MouseDown
        AddHandler lblappname.MouseDown, AddressOf pnltitlebar_MouseDown
    End Sub

    Private Sub pnltitlebar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Stores the click point inside the control as a negative offset, so that adding it to the
        ' screen cursor later gives the window's top-left corner.
        mouse_cursor = New Point(-e.X, -e.Y)
    End Sub

    Private Sub pnltitlebar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnltitlebar.MouseMove, lblappname.MouseMove
        ' Moves the window only while the left button is held, keeping the grabbed point under the
        ' cursor.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim temp As Point = MousePosition
            temp.Offset(mouse_cursor.X, mouse_cursor.Y)
            Me.Location = temp
        End If
    End Sub

    Private Sub MinimizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimizeToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click, picclose.Click
        ' Steps opacity down in tenths before closing; the Close and picclose clicks and Button3
        ' share this same sequence.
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

    Private Sub piciconback1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles piciconback2.Click, piciconback1.Click
        conicon.Show()
    End Sub

    Private Sub lst1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst1.SelectedIndexChanged
        ' Each index shows exactly the preview boxes for its layout and hides the rest, and index
        ' 3 hides them all. PrintPage keys on the same indexes, so the two methods must be kept in
        ' step.
        If lst1.SelectedIndex = 0 Then
            picfpp1.Show()
            pic57p1.Hide()
            pic57p2.Hide()
            pic35p1.Hide()
            pic35p2.Hide()
            pic35p3.Hide()
            pic35p4.Hide()
        End If
        If lst1.SelectedIndex = 1 Then
            picfpp1.Hide()
            pic57p1.Show()
            pic57p2.Show()
            pic35p1.Hide()
            pic35p2.Hide()
            pic35p3.Hide()
            pic35p4.Hide()
        End If
        If lst1.SelectedIndex = 2 Then
            picfpp1.Hide()
            pic57p1.Hide()
            pic57p2.Hide()
            pic35p1.Show()
            pic35p2.Show()
            pic35p3.Show()
            pic35p4.Show()
        End If
        If lst1.SelectedIndex = 3 Then
            picfpp1.Hide()
            pic57p1.Hide()
            pic57p2.Hide()
            pic35p1.Hide()
            pic35p2.Hide()
            pic35p3.Hide()
            pic35p4.Hide()
        End If
    End Sub

    Private Sub Print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting the index first raises SelectedIndexChanged, so the one-page preview is visible
        ' as soon as the form opens.
        lst1.SelectedIndex = 0
        ' Every box is given the same Image object, so an in-place change to that bitmap is shared
        ' by all of them.
        PictureBox1.Image = Main.pic1.Image
        picfpp1.Image = Main.pic1.Image
        pic57p1.Image = Main.pic1.Image
        pic57p2.Image = Main.pic1.Image
        pic35p1.Image = Main.pic1.Image
        pic35p2.Image = Main.pic1.Image
        pic35p3.Image = Main.pic1.Image
        pic35p4.Image = Main.pic1.Image
    End Sub

    ''' <summary>
    ''' Lays out the page in PrintDocument page units. PictureBox2's size (51x49) is the margin, and
    ''' PictureBox1's size (736x1000) is the full-page area; the form does not scale with its font
    ''' (AutoScaleMode None), so Mono's wider font leaves these sizes as they are. PictureBox1 must
    ''' hold an image or DrawImage throws.
    ''' </summary>
    Friend Sub PrintDocp1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocp1.PrintPage
        Dim width57 As Integer
        Dim height57 As Integer
        Dim secondRow57 As Integer
        Dim width35 As Integer
        Dim height35 As Integer
        Dim secondColumn35 As Integer
        Dim secondRow35 As Integer
        ' Draw the picture in the layout chosen in the listBox
        If lst1.SelectedIndex = 0 Then
            e.Graphics.DrawImage(PictureBox1.Image, PictureBox2.Width, PictureBox2.Height, PictureBox1.Width, PictureBox1.Height)
        End If
        If lst1.SelectedIndex = 1 Then
            width57 = PictureBox1.Width
            ' VB's / gives a Double, and storing it in an Integer rounds to the nearest even
            ' value. Here 1000 / 2 = 500.
            height57 = PictureBox1.Height / 2
            e.Graphics.DrawImage(PictureBox1.Image, PictureBox2.Width, PictureBox2.Height, width57, height57)
            ' The second copy starts one and a half margins below the first: 500 + 49 + 24.5 =
            ' 573.5, which rounds to 574.
            secondRow57 = height57 + PictureBox2.Height + PictureBox2.Height / 2
            e.Graphics.DrawImage(PictureBox1.Image, PictureBox2.Width, secondRow57, width57, height57)
        End If
        If lst1.SelectedIndex = 2 Then
            width35 = PictureBox1.Width / 2
            height35 = PictureBox1.Height / 2
            e.Graphics.DrawImage(PictureBox1.Image, PictureBox2.Width, PictureBox2.Height, width35, height35)
            ' The second column is 51 + 368 + 25.5 = 444.5, which rounds to 444. The rows use the
            ' same 574 as the two-up layout.
            secondColumn35 = PictureBox2.Width + width35 + PictureBox2.Width / 2
            e.Graphics.DrawImage(PictureBox1.Image, secondColumn35, PictureBox2.Height, width35, height35)
            secondRow35 = height35 + PictureBox2.Height + PictureBox2.Height / 2
            ' The four cells are drawn top-left, top-right, bottom-right, then bottom-left.
            e.Graphics.DrawImage(PictureBox1.Image, secondColumn35, secondRow35, width35, height35)
            e.Graphics.DrawImage(PictureBox1.Image, PictureBox2.Width, secondRow35, width35, height35)
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PrintPrev.Show()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' RotateFlip changes the bitmap in place, and the printed image follows it. The target
        ' rectangles in PrintPage stay the same size, so a quarter turn stretches the picture into
        ' the same box.
        PictureBox1.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
        PictureBox1.Refresh()
        ' The previews are assigned the rotated bitmap again so that they redraw with it.
        picfpp1.Image = PictureBox1.Image
        pic57p1.Image = PictureBox1.Image
        pic57p2.Image = PictureBox1.Image
        pic35p1.Image = PictureBox1.Image
        pic35p2.Image = PictureBox1.Image
        pic35p3.Image = PictureBox1.Image
        pic35p4.Image = PictureBox1.Image
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        PictureBox1.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
        PictureBox1.Refresh()
        picfpp1.Image = PictureBox1.Image
        pic57p1.Image = PictureBox1.Image
        pic57p2.Image = PictureBox1.Image
        pic35p1.Image = PictureBox1.Image
        pic35p2.Image = PictureBox1.Image
        pic35p3.Image = PictureBox1.Image
        pic35p4.Image = PictureBox1.Image
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        PictureBox1.Image.RotateFlip(RotateFlipType.Rotate180FlipNone)
        PictureBox1.Refresh()
        picfpp1.Image = PictureBox1.Image
        pic57p1.Image = PictureBox1.Image
        pic57p2.Image = PictureBox1.Image
        pic35p1.Image = PictureBox1.Image
        pic35p2.Image = PictureBox1.Image
        pic35p3.Image = PictureBox1.Image
        pic35p4.Image = PictureBox1.Image
    End Sub

    Private Sub nlst1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nlst1.ValueChanged
        ' The count is also written to PrintPrev's document, so printing from either form uses the
        ' same number of copies.
        PrintDocp1.PrinterSettings.Copies = nlst1.Value
        PrintPrev.PrintDocp1.PrinterSettings.Copies = nlst1.Value
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Prints only when the dialog is confirmed; cancelling leaves the document untouched.
        If PrintDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PrintDocp1.Print()
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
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

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Printchangeimage.Show()
    End Sub
End Class
