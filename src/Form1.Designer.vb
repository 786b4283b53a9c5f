<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.pic1 = New System.Windows.Forms.PictureBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.lstimagetitle = New System.Windows.Forms.CheckedListBox
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.flstpng = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox
        Me.lstimagelocation = New System.Windows.Forms.ListBox
        Me.openimage = New System.Windows.Forms.OpenFileDialog
        Me.openfolder = New System.Windows.Forms.FolderBrowserDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lbltab = New System.Windows.Forms.Label
        Me.SavePic = New System.Windows.Forms.SaveFileDialog
        Me.pnlhome = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.OpenSingleImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFolderOfImagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblimage = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblextension = New System.Windows.Forms.ToolStripSplitButton
        Me.ConvertToICOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConvertToWMFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConvertToEMFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConvertToGIFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConvertToBMPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConvertToJPEGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConvertToJPGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConvertToPNGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblhome = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.pnledit = New System.Windows.Forms.Panel
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripDropDownButton
        Me.DegreeClockwiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DegreeAnticlockwiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HorizontalFlipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerticleFlipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.pnlconvert = New System.Windows.Forms.Panel
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.pnlhome.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnledit.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.pnlconvert.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Location = New System.Drawing.Point(5, 97)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(721, 372)
        Me.Panel5.TabIndex = 5
        '
        'Panel7
        '
        Me.Panel7.AutoScroll = True
        Me.Panel7.Controls.Add(Me.pic1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(239, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(482, 372)
        Me.Panel7.TabIndex = 1
        '
        'pic1
        '
        Me.pic1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pic1.BackColor = System.Drawing.Color.Transparent
        Me.pic1.Location = New System.Drawing.Point(16, 17)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(452, 342)
        Me.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic1.TabIndex = 0
        Me.pic1.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Gray
        Me.Panel6.Controls.Add(Me.lstimagetitle)
        Me.Panel6.Controls.Add(Me.ToolStrip4)
        Me.Panel6.Controls.Add(Me.flstpng)
        Me.Panel6.Controls.Add(Me.lstimagelocation)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(239, 372)
        Me.Panel6.TabIndex = 2
        '
        'lstimagetitle
        '
        Me.lstimagetitle.BackColor = System.Drawing.Color.Gray
        Me.lstimagetitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstimagetitle.CheckOnClick = True
        Me.lstimagetitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstimagetitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstimagetitle.ForeColor = System.Drawing.Color.White
        Me.lstimagetitle.FormattingEnabled = True
        Me.lstimagetitle.Location = New System.Drawing.Point(0, 25)
        Me.lstimagetitle.Name = "lstimagetitle"
        Me.lstimagetitle.Size = New System.Drawing.Size(239, 336)
        Me.lstimagetitle.TabIndex = 2
        '
        'ToolStrip4
        '
        Me.ToolStrip4.BackColor = System.Drawing.Color.DimGray
        Me.ToolStrip4.BackgroundImage = My.Resources.Resources.ribbonarea
        Me.ToolStrip4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolStrip4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripButton4, Me.ToolStripButton5})
        Me.ToolStrip4.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip4.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(239, 25)
        Me.ToolStrip4.TabIndex = 3
        Me.ToolStrip4.Text = "ToolStrip4"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.dialog_cancel1
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(70, 22)
        Me.ToolStripButton2.Text = "Check All"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = My.Resources.Resources.dialog_close
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(81, 22)
        Me.ToolStripButton4.Text = "Uncheck All"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.list_remove
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripButton5.Text = "Remove All"
        '
        'flstpng
        '
        Me.flstpng.FormattingEnabled = True
        Me.flstpng.Location = New System.Drawing.Point(12, 185)
        Me.flstpng.Name = "flstpng"
        Me.flstpng.Pattern = "*.png;*.jpg;*.jpeg;*.gif;*.bmp;*.emf;*.wmf;*.ico"
        Me.flstpng.Size = New System.Drawing.Size(120, 95)
        Me.flstpng.TabIndex = 1
        '
        'lstimagelocation
        '
        Me.lstimagelocation.BackColor = System.Drawing.Color.Gray
        Me.lstimagelocation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstimagelocation.FormattingEnabled = True
        Me.lstimagelocation.Location = New System.Drawing.Point(5, 204)
        Me.lstimagelocation.Name = "lstimagelocation"
        Me.lstimagelocation.Size = New System.Drawing.Size(129, 156)
        Me.lstimagelocation.TabIndex = 0
        '
        'openimage
        '
        Me.openimage.Filter = "PNG|*.png|JPEG|*.jpeg|JPG|*.jpg|GIF|*.gif|BMP|*.bmp|EMF|*.emf|WMF|*.wmf"
        Me.openimage.Title = "Open Single Image"
        '
        'openfolder
        '
        Me.openfolder.ShowNewFolderButton = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'lbltab
        '
        Me.lbltab.AutoSize = True
        Me.lbltab.BackColor = System.Drawing.Color.Transparent
        Me.lbltab.ForeColor = System.Drawing.Color.DimGray
        Me.lbltab.Location = New System.Drawing.Point(303, 15)
        Me.lbltab.Name = "lbltab"
        Me.lbltab.Size = New System.Drawing.Size(13, 13)
        Me.lbltab.TabIndex = 7
        Me.lbltab.Text = "1"
        '
        'SavePic
        '
        Me.SavePic.Filter = "PNG|*.png|JPEG|*.jpeg|JPG|*.jpg|GIF|*.gif|BMP|*.bmp|EMF|*.emf|WMF|*.wmf"
        '
        'pnlhome
        '
        Me.pnlhome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlhome.BackgroundImage = My.Resources.Resources.ribbonarea
        Me.pnlhome.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlhome.Controls.Add(Me.ToolStrip1)
        Me.pnlhome.Location = New System.Drawing.Point(5, 30)
        Me.pnlhome.Name = "pnlhome"
        Me.pnlhome.Size = New System.Drawing.Size(721, 63)
        Me.pnlhome.TabIndex = 2
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton3, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton7, Me.ToolStripButton6})
        Me.ToolStrip1.Location = New System.Drawing.Point(8, 3)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(746, 60)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenSingleImageToolStripMenuItem, Me.OpenFolderOfImagesToolStripMenuItem})
        Me.ToolStripButton1.Image = My.Resources.Resources.document_open
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(52, 57)
        Me.ToolStripButton1.Text = "  Open"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'OpenSingleImageToolStripMenuItem
        '
        Me.OpenSingleImageToolStripMenuItem.Name = "OpenSingleImageToolStripMenuItem"
        Me.OpenSingleImageToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.OpenSingleImageToolStripMenuItem.Text = "Open Single Image"
        '
        'OpenFolderOfImagesToolStripMenuItem
        '
        Me.OpenFolderOfImagesToolStripMenuItem.Name = "OpenFolderOfImagesToolStripMenuItem"
        Me.OpenFolderOfImagesToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.OpenFolderOfImagesToolStripMenuItem.Text = "Open Folder of Images"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources.edit_paste
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(50, 57)
        Me.ToolStripButton3.Text = "  Paste  "
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = My.Resources.Resources.document_properties
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(47, 57)
        Me.ToolStripButton8.Text = "   Edit   "
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources.document_save
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(50, 57)
        Me.ToolStripButton9.Text = "Convert"
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = My.Resources.Resources._null
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(34, 57)
        Me.ToolStripButton7.Text = "ToolStripButton7"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton6.Image = My.Resources.Resources.dialog_question
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(50, 57)
        Me.ToolStripButton6.Text = "   Help   "
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackgroundImage = My.Resources.Resources.status
        Me.StatusStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblimage, Me.ToolStripStatusLabel1, Me.lblextension})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 474)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(731, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblimage
        '
        Me.lblimage.BackColor = System.Drawing.Color.Transparent
        Me.lblimage.ForeColor = System.Drawing.Color.White
        Me.lblimage.Name = "lblimage"
        Me.lblimage.Size = New System.Drawing.Size(96, 17)
        Me.lblimage.Text = "No Images Loaded"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(579, 17)
        Me.ToolStripStatusLabel1.Spring = True
        '
        'lblextension
        '
        Me.lblextension.BackColor = System.Drawing.Color.Transparent
        Me.lblextension.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lblextension.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConvertToICOToolStripMenuItem, Me.ConvertToWMFToolStripMenuItem, Me.ConvertToEMFToolStripMenuItem, Me.ConvertToGIFToolStripMenuItem, Me.ConvertToBMPToolStripMenuItem, Me.ConvertToJPEGToolStripMenuItem, Me.ConvertToJPGToolStripMenuItem, Me.ConvertToPNGToolStripMenuItem})
        Me.lblextension.ForeColor = System.Drawing.Color.White
        Me.lblextension.Image = CType(resources.GetObject("lblextension.Image"), System.Drawing.Image)
        Me.lblextension.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.lblextension.Name = "lblextension"
        Me.lblextension.Size = New System.Drawing.Size(41, 20)
        Me.lblextension.Text = "N/A"
        '
        'ConvertToICOToolStripMenuItem
        '
        Me.ConvertToICOToolStripMenuItem.Image = CType(resources.GetObject("ConvertToICOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ConvertToICOToolStripMenuItem.Name = "ConvertToICOToolStripMenuItem"
        Me.ConvertToICOToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ConvertToICOToolStripMenuItem.Text = "Convert to ICO"
        '
        'ConvertToWMFToolStripMenuItem
        '
        Me.ConvertToWMFToolStripMenuItem.Image = CType(resources.GetObject("ConvertToWMFToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ConvertToWMFToolStripMenuItem.Name = "ConvertToWMFToolStripMenuItem"
        Me.ConvertToWMFToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ConvertToWMFToolStripMenuItem.Text = "Convert to WMF"
        '
        'ConvertToEMFToolStripMenuItem
        '
        Me.ConvertToEMFToolStripMenuItem.Image = CType(resources.GetObject("ConvertToEMFToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ConvertToEMFToolStripMenuItem.Name = "ConvertToEMFToolStripMenuItem"
        Me.ConvertToEMFToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ConvertToEMFToolStripMenuItem.Text = "Convert to EMF"
        '
        'ConvertToGIFToolStripMenuItem
        '
        Me.ConvertToGIFToolStripMenuItem.Image = CType(resources.GetObject("ConvertToGIFToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ConvertToGIFToolStripMenuItem.Name = "ConvertToGIFToolStripMenuItem"
        Me.ConvertToGIFToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ConvertToGIFToolStripMenuItem.Text = "Convert to GIF"
        '
        'ConvertToBMPToolStripMenuItem
        '
        Me.ConvertToBMPToolStripMenuItem.Image = CType(resources.GetObject("ConvertToBMPToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ConvertToBMPToolStripMenuItem.Name = "ConvertToBMPToolStripMenuItem"
        Me.ConvertToBMPToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ConvertToBMPToolStripMenuItem.Text = "Convert to BMP"
        '
        'ConvertToJPEGToolStripMenuItem
        '
        Me.ConvertToJPEGToolStripMenuItem.Image = CType(resources.GetObject("ConvertToJPEGToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ConvertToJPEGToolStripMenuItem.Name = "ConvertToJPEGToolStripMenuItem"
        Me.ConvertToJPEGToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ConvertToJPEGToolStripMenuItem.Text = "Convert to JPEG"
        '
        'ConvertToJPGToolStripMenuItem
        '
        Me.ConvertToJPGToolStripMenuItem.Image = CType(resources.GetObject("ConvertToJPGToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ConvertToJPGToolStripMenuItem.Name = "ConvertToJPGToolStripMenuItem"
        Me.ConvertToJPGToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ConvertToJPGToolStripMenuItem.Text = "Convert to JPG"
        '
        'ConvertToPNGToolStripMenuItem
        '
        Me.ConvertToPNGToolStripMenuItem.Image = CType(resources.GetObject("ConvertToPNGToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ConvertToPNGToolStripMenuItem.Name = "ConvertToPNGToolStripMenuItem"
        Me.ConvertToPNGToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ConvertToPNGToolStripMenuItem.Text = "Convert to PNG"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.tab
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.lblhome)
        Me.Panel2.Location = New System.Drawing.Point(7, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(66, 35)
        Me.Panel2.TabIndex = 3
        '
        'lblhome
        '
        Me.lblhome.BackColor = System.Drawing.Color.Transparent
        Me.lblhome.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhome.Location = New System.Drawing.Point(5, 6)
        Me.lblhome.Name = "lblhome"
        Me.lblhome.Size = New System.Drawing.Size(59, 23)
        Me.lblhome.TabIndex = 0
        Me.lblhome.Text = "Home"
        Me.lblhome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Location = New System.Drawing.Point(147, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(78, 35)
        Me.Panel4.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(4, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 23)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Convert"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Location = New System.Drawing.Point(77, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(66, 35)
        Me.Panel3.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Edit"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnledit
        '
        Me.pnledit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnledit.BackgroundImage = My.Resources.Resources.ribbonarea
        Me.pnledit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnledit.Controls.Add(Me.ToolStrip2)
        Me.pnledit.Location = New System.Drawing.Point(5, 30)
        Me.pnledit.Name = "pnledit"
        Me.pnledit.Size = New System.Drawing.Size(721, 63)
        Me.pnledit.TabIndex = 3
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton10, Me.ToolStripButton16, Me.ToolStripSeparator2, Me.ToolStripButton15})
        Me.ToolStrip2.Location = New System.Drawing.Point(8, 3)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip2.Size = New System.Drawing.Size(746, 60)
        Me.ToolStrip2.TabIndex = 0
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.Image = My.Resources.Resources.crop
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(49, 57)
        Me.ToolStripButton10.Text = "  Crop   "
        Me.ToolStripButton10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Image = My.Resources.Resources._null
        Me.ToolStripButton16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Size = New System.Drawing.Size(34, 57)
        Me.ToolStripButton16.Text = "ToolStripButton7"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DegreeClockwiseToolStripMenuItem, Me.DegreeAnticlockwiseToolStripMenuItem, Me.HorizontalFlipToolStripMenuItem, Me.VerticleFlipToolStripMenuItem})
        Me.ToolStripButton15.Image = My.Resources.Resources.dialog_ok
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(53, 57)
        Me.ToolStripButton15.Text = "Rotate"
        Me.ToolStripButton15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'DegreeClockwiseToolStripMenuItem
        '
        Me.DegreeClockwiseToolStripMenuItem.Name = "DegreeClockwiseToolStripMenuItem"
        Me.DegreeClockwiseToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.DegreeClockwiseToolStripMenuItem.Text = "90 degree clockwise"
        '
        'DegreeAnticlockwiseToolStripMenuItem
        '
        Me.DegreeAnticlockwiseToolStripMenuItem.Name = "DegreeAnticlockwiseToolStripMenuItem"
        Me.DegreeAnticlockwiseToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.DegreeAnticlockwiseToolStripMenuItem.Text = "90 degree anti-clockwise"
        '
        'HorizontalFlipToolStripMenuItem
        '
        Me.HorizontalFlipToolStripMenuItem.Name = "HorizontalFlipToolStripMenuItem"
        Me.HorizontalFlipToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.HorizontalFlipToolStripMenuItem.Text = "Horizontal Flip"
        '
        'VerticleFlipToolStripMenuItem
        '
        Me.VerticleFlipToolStripMenuItem.Name = "VerticleFlipToolStripMenuItem"
        Me.VerticleFlipToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.VerticleFlipToolStripMenuItem.Text = "Verticle Flip"
        '
        'pnlconvert
        '
        Me.pnlconvert.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlconvert.BackgroundImage = My.Resources.Resources.ribbonarea
        Me.pnlconvert.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlconvert.Controls.Add(Me.ToolStrip3)
        Me.pnlconvert.Location = New System.Drawing.Point(5, 30)
        Me.pnlconvert.Name = "pnlconvert"
        Me.pnlconvert.Size = New System.Drawing.Size(721, 63)
        Me.pnlconvert.TabIndex = 6
        '
        'ToolStrip3
        '
        Me.ToolStrip3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolStrip3.AutoSize = False
        Me.ToolStrip3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton13, Me.ToolStripButton12, Me.ToolStripSeparator3, Me.ToolStripButton21, Me.ToolStripButton20, Me.ToolStripButton19, Me.ToolStripButton18, Me.ToolStripButton17, Me.ToolStripButton14, Me.ToolStripButton11, Me.ToolStripButton22})
        Me.ToolStrip3.Location = New System.Drawing.Point(8, 3)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip3.Size = New System.Drawing.Size(746, 60)
        Me.ToolStrip3.TabIndex = 0
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.Image = My.Resources.Resources.media_floppy
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(50, 57)
        Me.ToolStripButton13.Text = "Save As"
        Me.ToolStripButton13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton13.ToolTipText = "Save the image in its current file format"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = My.Resources.Resources._null
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(34, 57)
        Me.ToolStripButton12.Text = "ToolStripButton7"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.Image = My.Resources.Resources.graphics_image_editor
        Me.ToolStripButton21.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Size = New System.Drawing.Size(44, 57)
        Me.ToolStripButton21.Text = "to PNG"
        Me.ToolStripButton21.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton21.ToolTipText = "Convert the current image into an PNG file (.png)"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.Image = My.Resources.Resources.graphics_image_editor
        Me.ToolStripButton20.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Size = New System.Drawing.Size(41, 57)
        Me.ToolStripButton20.Text = "to GIF"
        Me.ToolStripButton20.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton20.ToolTipText = "Convert the current image into an GIF file (.gif)"
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.Image = My.Resources.Resources.graphics_image_editor
        Me.ToolStripButton19.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Size = New System.Drawing.Size(42, 57)
        Me.ToolStripButton19.Text = "to JPG"
        Me.ToolStripButton19.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton19.ToolTipText = "Convert the current image into an JPG file (.jpg)"
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.Image = My.Resources.Resources.graphics_image_editor
        Me.ToolStripButton18.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Size = New System.Drawing.Size(48, 57)
        Me.ToolStripButton18.Text = "to JPEG"
        Me.ToolStripButton18.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton18.ToolTipText = "Convert the current image into an JPEG file (.jpeg)"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.Image = My.Resources.Resources.graphics_image_editor
        Me.ToolStripButton17.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Size = New System.Drawing.Size(44, 57)
        Me.ToolStripButton17.Text = "to BMP"
        Me.ToolStripButton17.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton17.ToolTipText = "Convert the current image into an bitmap file (.bmp)"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.Image = My.Resources.Resources.graphics_image_editor
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(44, 57)
        Me.ToolStripButton14.Text = "to EMF"
        Me.ToolStripButton14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton14.ToolTipText = "Convert the current image into an WMF file (.emf)"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.Image = My.Resources.Resources.graphics_image_editor
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(48, 57)
        Me.ToolStripButton11.Text = "to WMF"
        Me.ToolStripButton11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton11.ToolTipText = "Convert the current image into an WMF file (.wmf)"
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.Image = My.Resources.Resources.graphics_image_editor
        Me.ToolStripButton22.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Size = New System.Drawing.Size(43, 57)
        Me.ToolStripButton22.Text = "to ICO"
        Me.ToolStripButton22.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton22.ToolTipText = "Convert the current image into an ICON file (.ico)"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(731, 496)
        Me.Controls.Add(Me.pnlhome)
        Me.Controls.Add(Me.lbltab)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.pnledit)
        Me.Controls.Add(Me.pnlconvert)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Talrotia Image Converter 2007"
        Me.Panel5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.pnlhome.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.pnledit.ResumeLayout(False)
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.pnlconvert.ResumeLayout(False)
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents OpenSingleImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFolderOfImagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlhome As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblhome As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lstimagelocation As System.Windows.Forms.ListBox
    Friend WithEvents openimage As System.Windows.Forms.OpenFileDialog
    Friend WithEvents openfolder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents flstpng As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnledit As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents DegreeClockwiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DegreeAnticlockwiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlconvert As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton21 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton20 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton19 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton17 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton22 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblimage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lbltab As System.Windows.Forms.Label
    Friend WithEvents HorizontalFlipToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerticleFlipToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SavePic As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lstimagetitle As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblextension As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ConvertToICOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertToWMFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertToEMFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertToGIFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertToBMPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertToJPEGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertToJPGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertToPNGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip4 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
End Class
