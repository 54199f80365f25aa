<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Print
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print))
        Me.conicon = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MinimizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lst1 = New System.Windows.Forms.ListBox
        Me.nlst1 = New System.Windows.Forms.NumericUpDown
        Me.panelp = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PrintDocp1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreview = New System.Windows.Forms.PrintPreviewDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.PrintDialog = New System.Windows.Forms.PrintDialog
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pic35p4 = New System.Windows.Forms.PictureBox
        Me.pic35p3 = New System.Windows.Forms.PictureBox
        Me.pic35p2 = New System.Windows.Forms.PictureBox
        Me.pic57p2 = New System.Windows.Forms.PictureBox
        Me.pic35p1 = New System.Windows.Forms.PictureBox
        Me.pic57p1 = New System.Windows.Forms.PictureBox
        Me.picfpp1 = New System.Windows.Forms.PictureBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.picp = New System.Windows.Forms.PictureBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.picleftdock = New System.Windows.Forms.PictureBox
        Me.pickbottomdock = New System.Windows.Forms.PictureBox
        Me.picrightdock = New System.Windows.Forms.PictureBox
        Me.pnltitlebar = New System.Windows.Forms.Panel
        Me.picclose = New System.Windows.Forms.PictureBox
        Me.piciconback1 = New System.Windows.Forms.PictureBox
        Me.lblappname = New System.Windows.Forms.Label
        Me.piciconback2 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.conicon.SuspendLayout()
        CType(Me.nlst1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelp.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic35p4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic35p3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic35p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic57p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic35p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic57p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picfpp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picleftdock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pickbottomdock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picrightdock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnltitlebar.SuspendLayout()
        CType(Me.picclose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piciconback1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piciconback2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'conicon
        '
        Me.conicon.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MinimizeToolStripMenuItem, Me.ToolStripMenuItem1, Me.CloseToolStripMenuItem})
        Me.conicon.Name = "conicon"
        Me.conicon.Size = New System.Drawing.Size(125, 54)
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
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'lst1
        '
        Me.lst1.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst1.FormattingEnabled = True
        Me.lst1.ItemHeight = 15
        Me.lst1.Items.AddRange(New Object() {"Full page Print", "5"" x 7"" Prints", "3.5"" x 5"" Prints"})
        Me.lst1.Location = New System.Drawing.Point(11, 48)
        Me.lst1.Name = "lst1"
        Me.lst1.Size = New System.Drawing.Size(120, 49)
        Me.lst1.TabIndex = 7
        '
        'nlst1
        '
        Me.nlst1.Location = New System.Drawing.Point(11, 120)
        Me.nlst1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nlst1.Name = "nlst1"
        Me.nlst1.Size = New System.Drawing.Size(120, 20)
        Me.nlst1.TabIndex = 9
        Me.nlst1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'panelp
        '
        Me.panelp.BackColor = System.Drawing.Color.White
        Me.panelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelp.Controls.Add(Me.pic35p4)
        Me.panelp.Controls.Add(Me.pic35p3)
        Me.panelp.Controls.Add(Me.pic35p2)
        Me.panelp.Controls.Add(Me.pic57p2)
        Me.panelp.Controls.Add(Me.pic35p1)
        Me.panelp.Controls.Add(Me.pic57p1)
        Me.panelp.Controls.Add(Me.picfpp1)
        Me.panelp.Location = New System.Drawing.Point(145, 46)
        Me.panelp.Name = "panelp"
        Me.panelp.Size = New System.Drawing.Size(170, 230)
        Me.panelp.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Number of Pages:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Rotate:"
        '
        'PrintPreview
        '
        Me.PrintPreview.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreview.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreview.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreview.Document = Me.PrintDocp1
        Me.PrintPreview.Enabled = True
        Me.PrintPreview.Icon = CType(resources.GetObject("PrintPreview.Icon"), System.Drawing.Icon)
        Me.PrintPreview.Name = "PrintPreview"
        Me.PrintPreview.Visible = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(393, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(856, 592)
        Me.Panel1.TabIndex = 23
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 163)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 20)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "90 degrees"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 180)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 20)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "180 degrees"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 197)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 20)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "270 degrees"
        '
        'PrintDialog
        '
        Me.PrintDialog.Document = Me.PrintDocp1
        Me.PrintDialog.UseEXDialog = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 225)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(76, 13)
        Me.LinkLabel1.TabIndex = 32
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Change Image"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(689, 389)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(51, 49)
        Me.PictureBox3.TabIndex = 24
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(51, 49)
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox1.Location = New System.Drawing.Point(51, 48)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(736, 1000)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'pic35p4
        '
        Me.pic35p4.BackColor = System.Drawing.Color.Gainsboro
        Me.pic35p4.Location = New System.Drawing.Point(90, 120)
        Me.pic35p4.Name = "pic35p4"
        Me.pic35p4.Size = New System.Drawing.Size(69, 98)
        Me.pic35p4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic35p4.TabIndex = 27
        Me.pic35p4.TabStop = False
        Me.pic35p4.Visible = False
        '
        'pic35p3
        '
        Me.pic35p3.BackColor = System.Drawing.Color.Gainsboro
        Me.pic35p3.Location = New System.Drawing.Point(9, 120)
        Me.pic35p3.Name = "pic35p3"
        Me.pic35p3.Size = New System.Drawing.Size(69, 98)
        Me.pic35p3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic35p3.TabIndex = 26
        Me.pic35p3.TabStop = False
        Me.pic35p3.Visible = False
        '
        'pic35p2
        '
        Me.pic35p2.BackColor = System.Drawing.Color.Gainsboro
        Me.pic35p2.Location = New System.Drawing.Point(90, 11)
        Me.pic35p2.Name = "pic35p2"
        Me.pic35p2.Size = New System.Drawing.Size(69, 98)
        Me.pic35p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic35p2.TabIndex = 25
        Me.pic35p2.TabStop = False
        Me.pic35p2.Visible = False
        '
        'pic57p2
        '
        Me.pic57p2.BackColor = System.Drawing.Color.Gainsboro
        Me.pic57p2.Location = New System.Drawing.Point(9, 120)
        Me.pic57p2.Name = "pic57p2"
        Me.pic57p2.Size = New System.Drawing.Size(150, 98)
        Me.pic57p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic57p2.TabIndex = 24
        Me.pic57p2.TabStop = False
        Me.pic57p2.Visible = False
        '
        'pic35p1
        '
        Me.pic35p1.BackColor = System.Drawing.Color.Gainsboro
        Me.pic35p1.Location = New System.Drawing.Point(9, 11)
        Me.pic35p1.Name = "pic35p1"
        Me.pic35p1.Size = New System.Drawing.Size(69, 98)
        Me.pic35p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic35p1.TabIndex = 16
        Me.pic35p1.TabStop = False
        Me.pic35p1.Visible = False
        '
        'pic57p1
        '
        Me.pic57p1.BackColor = System.Drawing.Color.Gainsboro
        Me.pic57p1.Location = New System.Drawing.Point(9, 11)
        Me.pic57p1.Name = "pic57p1"
        Me.pic57p1.Size = New System.Drawing.Size(150, 98)
        Me.pic57p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic57p1.TabIndex = 23
        Me.pic57p1.TabStop = False
        Me.pic57p1.Visible = False
        '
        'picfpp1
        '
        Me.picfpp1.BackColor = System.Drawing.Color.Gainsboro
        Me.picfpp1.Location = New System.Drawing.Point(9, 11)
        Me.picfpp1.Name = "picfpp1"
        Me.picfpp1.Size = New System.Drawing.Size(150, 207)
        Me.picfpp1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picfpp1.TabIndex = 14
        Me.picfpp1.TabStop = False
        Me.picfpp1.Visible = False
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Location = New System.Drawing.Point(248, 294)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(70, 22)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "Cancel"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'picp
        '
        Me.picp.BackColor = System.Drawing.Color.Silver
        Me.picp.Location = New System.Drawing.Point(148, 49)
        Me.picp.Name = "picp"
        Me.picp.Size = New System.Drawing.Size(170, 230)
        Me.picp.TabIndex = 8
        Me.picp.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(12, 294)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 22)
        Me.Button2.TabIndex = 20
        Me.Button2.Text = "Print Preview"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(178, 294)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 22)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "Print"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'picleftdock
        '
        Me.picleftdock.BackColor = System.Drawing.Color.Black
        Me.picleftdock.Dock = System.Windows.Forms.DockStyle.Left
        Me.picleftdock.Location = New System.Drawing.Point(0, 23)
        Me.picleftdock.Name = "picleftdock"
        Me.picleftdock.Size = New System.Drawing.Size(2, 300)
        Me.picleftdock.TabIndex = 6
        Me.picleftdock.TabStop = False
        '
        'pickbottomdock
        '
        Me.pickbottomdock.BackColor = System.Drawing.Color.Black
        Me.pickbottomdock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pickbottomdock.Location = New System.Drawing.Point(0, 323)
        Me.pickbottomdock.Name = "pickbottomdock"
        Me.pickbottomdock.Size = New System.Drawing.Size(331, 2)
        Me.pickbottomdock.TabIndex = 5
        Me.pickbottomdock.TabStop = False
        '
        'picrightdock
        '
        Me.picrightdock.BackColor = System.Drawing.Color.Black
        Me.picrightdock.Dock = System.Windows.Forms.DockStyle.Right
        Me.picrightdock.Location = New System.Drawing.Point(331, 23)
        Me.picrightdock.Name = "picrightdock"
        Me.picrightdock.Size = New System.Drawing.Size(2, 302)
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
        Me.pnltitlebar.Size = New System.Drawing.Size(333, 23)
        Me.pnltitlebar.TabIndex = 2
        '
        'picclose
        '
        Me.picclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picclose.BackColor = System.Drawing.Color.Transparent
        Me.picclose.Image = CType(resources.GetObject("picclose.Image"), System.Drawing.Image)
        Me.picclose.Location = New System.Drawing.Point(312, 3)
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
        Me.lblappname.Text = "            Print Images"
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
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(11, 162)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(121, 56)
        Me.PictureBox4.TabIndex = 28
        Me.PictureBox4.TabStop = False
        '
        'Print
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(333, 325)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.panelp)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.picp)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.lst1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.picleftdock)
        Me.Controls.Add(Me.pickbottomdock)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.picrightdock)
        Me.Controls.Add(Me.nlst1)
        Me.Controls.Add(Me.pnltitlebar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.piciconback2)
        Me.Controls.Add(Me.PictureBox4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Print"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Images"
        Me.conicon.ResumeLayout(False)
        CType(Me.nlst1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelp.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic35p4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic35p3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic35p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic57p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic35p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic57p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picfpp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picleftdock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pickbottomdock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picrightdock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnltitlebar.ResumeLayout(False)
        CType(Me.picclose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.piciconback1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.piciconback2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lst1 As System.Windows.Forms.ListBox
    Friend WithEvents picp As System.Windows.Forms.PictureBox
    Friend WithEvents nlst1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents panelp As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pic35p4 As System.Windows.Forms.PictureBox
    Friend WithEvents pic35p3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic35p2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic57p2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic35p1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic57p1 As System.Windows.Forms.PictureBox
    Friend WithEvents picfpp1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PrintDocp1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreview As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
