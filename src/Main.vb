Public Class Main

    ''' <summary>
    ''' lblLocation keeps the last folder in My.Settings, so its files are listed again at start.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If IO.Directory.Exists(lblLocation.Text) Then
            FileList.Path = lblLocation.Text
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblLocation.Text = FolderBrowserDialog1.SelectedPath
            FileList.Path = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub FileList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileList.SelectedIndexChanged
        If FileList.SelectedIndex >= 0 Then
            ' A 32-bit copy: libgdiplus crashes turning a drawn 24-bit picture (JPEG, BMP) in Print.
            ' The file is let go once copied.
            Using picture As Image = Drawing.Image.FromFile(IO.Path.Combine(FileList.Path, FileList.SelectedItem))
                pic1.Image = New Bitmap(picture)
            End Using
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Print.Show()
    End Sub
End Class
