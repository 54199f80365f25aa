<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblLocation = New System.Windows.Forms.Label
        Me.FileList = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox
        Me.pic1 = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblLocation
        '
        Me.lblLocation.AutoEllipsis = True
        Me.lblLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.EvdeNix.My.MySettings.Default, "lblLocation_Text", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblLocation.Location = New System.Drawing.Point(12, 9)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(560, 20)
        Me.lblLocation.TabIndex = 0
        Me.lblLocation.Text = Global.EvdeNix.My.MySettings.Default.lblLocation_Text
        '
        'FileList
        '
        Me.FileList.FormattingEnabled = True
        Me.FileList.Location = New System.Drawing.Point(12, 32)
        Me.FileList.Name = "FileList"
        Me.FileList.Pattern = "*.jpg;*.jpeg;*.png;*.bmp;*.gif"
        Me.FileList.Size = New System.Drawing.Size(180, 368)
        Me.FileList.TabIndex = 1
        '
        'pic1
        '
        Me.pic1.BackColor = System.Drawing.Color.Gainsboro
        Me.pic1.Location = New System.Drawing.Point(198, 32)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(374, 368)
        Me.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic1.TabIndex = 2
        Me.pic1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 406)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Open Folder..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(497, 406)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Print"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 441)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.pic1)
        Me.Controls.Add(Me.FileList)
        Me.Controls.Add(Me.lblLocation)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EvdeNix"
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents FileList As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
