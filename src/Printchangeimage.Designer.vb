<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Printchangeimage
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Printchangeimage))
        Me.conicon = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MinimizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.picleftdock = New System.Windows.Forms.PictureBox
        Me.pickbottomdock = New System.Windows.Forms.PictureBox
        Me.picrightdock = New System.Windows.Forms.PictureBox
        Me.pnltitlebar = New System.Windows.Forms.Panel
        Me.picclose = New System.Windows.Forms.PictureBox
        Me.piciconback1 = New System.Windows.Forms.PictureBox
        Me.lblappname = New System.Windows.Forms.Label
        Me.piciconback2 = New System.Windows.Forms.PictureBox
        Me.FileList = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox
        Me.lbllocation = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.conicon.SuspendLayout()
        CType(Me.picleftdock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pickbottomdock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picrightdock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnltitlebar.SuspendLayout()
        CType(Me.picclose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piciconback1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piciconback2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'conicon
        '
        Me.conicon.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MinimizeToolStripMenuItem, Me.ToolStripMenuItem1, Me.AboutToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.conicon.Name = "conicon"
        Me.conicon.Size = New System.Drawing.Size(125, 76)
        '
        'MinimizeToolStripMenuItem
        '
        Me.MinimizeToolStripMenuItem.Name = "MinimizeToolStripMenuItem"
        Me.MinimizeToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.MinimizeToolStripMenuItem.Text = "Minimize"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(121, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'picleftdock
        '
        Me.picleftdock.BackColor = System.Drawing.Color.Black
        Me.picleftdock.Dock = System.Windows.Forms.DockStyle.Left
        Me.picleftdock.Location = New System.Drawing.Point(0, 23)
        Me.picleftdock.Name = "picleftdock"
        Me.picleftdock.Size = New System.Drawing.Size(2, 283)
        Me.picleftdock.TabIndex = 6
        Me.picleftdock.TabStop = False
        '
        'pickbottomdock
        '
        Me.pickbottomdock.BackColor = System.Drawing.Color.Black
        Me.pickbottomdock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pickbottomdock.Location = New System.Drawing.Point(0, 306)
        Me.pickbottomdock.Name = "pickbottomdock"
        Me.pickbottomdock.Size = New System.Drawing.Size(273, 2)
        Me.pickbottomdock.TabIndex = 5
        Me.pickbottomdock.TabStop = False
        '
        'picrightdock
        '
        Me.picrightdock.BackColor = System.Drawing.Color.Black
        Me.picrightdock.Dock = System.Windows.Forms.DockStyle.Right
        Me.picrightdock.Location = New System.Drawing.Point(273, 23)
        Me.picrightdock.Name = "picrightdock"
        Me.picrightdock.Size = New System.Drawing.Size(2, 285)
        Me.picrightdock.TabIndex = 4
        Me.picrightdock.TabStop = False
        '
        'pnltitlebar
        '
        Me.pnltitlebar.BackgroundImage = CType(resources.GetObject("pnltitlebar.BackgroundImage"), System.Drawing.Image)
        Me.pnltitlebar.Controls.Add(Me.picclose)
        Me.pnltitlebar.Controls.Add(Me.piciconback1)
        Me.pnltitlebar.Controls.Add(Me.lblappname)
        Me.pnltitlebar.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnltitlebar.Location = New System.Drawing.Point(0, 0)
        Me.pnltitlebar.Name = "pnltitlebar"
        Me.pnltitlebar.Size = New System.Drawing.Size(275, 23)
        Me.pnltitlebar.TabIndex = 2
        '
        'picclose
        '
        Me.picclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picclose.BackColor = System.Drawing.Color.Transparent
        Me.picclose.Image = CType(resources.GetObject("picclose.Image"), System.Drawing.Image)
        Me.picclose.Location = New System.Drawing.Point(254, 3)
        Me.picclose.Name = "picclose"
        Me.picclose.Size = New System.Drawing.Size(17, 17)
        Me.picclose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picclose.TabIndex = 4
        Me.picclose.TabStop = False
        '
        'piciconback1
        '
        Me.piciconback1.BackColor = System.Drawing.Color.Transparent
        Me.piciconback1.Image = CType(resources.GetObject("piciconback1.Image"), System.Drawing.Image)
        Me.piciconback1.Location = New System.Drawing.Point(0, 1)
        Me.piciconback1.Name = "piciconback1"
        Me.piciconback1.Size = New System.Drawing.Size(51, 44)
        Me.piciconback1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.piciconback1.TabIndex = 1
        Me.piciconback1.TabStop = False
        '
        'lblappname
        '
        Me.lblappname.BackColor = System.Drawing.Color.Transparent
        Me.lblappname.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblappname.ForeColor = System.Drawing.Color.White
        Me.lblappname.Location = New System.Drawing.Point(3, 0)
        Me.lblappname.Name = "lblappname"
        Me.lblappname.Size = New System.Drawing.Size(849, 23)
        Me.lblappname.TabIndex = 5
        Me.lblappname.Text = "            Change Image"
        Me.lblappname.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'piciconback2
        '
        Me.piciconback2.BackColor = System.Drawing.Color.Transparent
        Me.piciconback2.Image = CType(resources.GetObject("piciconback2.Image"), System.Drawing.Image)
        Me.piciconback2.Location = New System.Drawing.Point(-2, 1)
        Me.piciconback2.Name = "piciconback2"
        Me.piciconback2.Size = New System.Drawing.Size(51, 44)
        Me.piciconback2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.piciconback2.TabIndex = 0
        Me.piciconback2.TabStop = False
        '
        'FileList
        '
        Me.FileList.FormattingEnabled = True
        Me.FileList.Location = New System.Drawing.Point(55, 29)
        Me.FileList.Name = "FileList"
        Me.FileList.Pattern = "*.*"
        Me.FileList.Size = New System.Drawing.Size(207, 238)
        Me.FileList.TabIndex = 7
        '
        'lbllocation
        '
        Me.lbllocation.AutoSize = True
        Me.lbllocation.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.lbllocation.Location = New System.Drawing.Point(8, 315)
        Me.lbllocation.Name = "lbllocation"
        Me.lbllocation.Size = New System.Drawing.Size(0, 13)
        Me.lbllocation.TabIndex = 8
        '
        'Button4
        '
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(129, 274)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(64, 22)
        Me.Button4.TabIndex = 27
        Me.Button4.Text = "OK"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(199, 274)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(64, 22)
        Me.Button2.TabIndex = 26
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Printchangeimage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(275, 308)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.lbllocation)
        Me.Controls.Add(Me.FileList)
        Me.Controls.Add(Me.picleftdock)
        Me.Controls.Add(Me.pickbottomdock)
        Me.Controls.Add(Me.picrightdock)
        Me.Controls.Add(Me.pnltitlebar)
        Me.Controls.Add(Me.piciconback2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Printchangeimage"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Talrotia World Clock"
        Me.TopMost = True
        Me.conicon.ResumeLayout(False)
        CType(Me.picleftdock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pickbottomdock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picrightdock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnltitlebar.ResumeLayout(False)
        CType(Me.picclose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.piciconback1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.piciconback2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents piciconback2 As System.Windows.Forms.PictureBox
    Friend WithEvents pnltitlebar As System.Windows.Forms.Panel
    Friend WithEvents piciconback1 As System.Windows.Forms.PictureBox
    Friend WithEvents picclose As System.Windows.Forms.PictureBox
    Friend WithEvents picrightdock As System.Windows.Forms.PictureBox
    Friend WithEvents pickbottomdock As System.Windows.Forms.PictureBox
    Friend WithEvents picleftdock As System.Windows.Forms.PictureBox
    Friend WithEvents lblappname As System.Windows.Forms.Label
    Friend WithEvents conicon As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MinimizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileList As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Friend WithEvents lbllocation As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
