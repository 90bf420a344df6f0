Partial Class frmBrick
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBrick))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblTool = New System.Windows.Forms.ToolStripStatusLabel
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.tabBasic = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.lblBrick = New System.Windows.Forms.Label
        Me.brickWarning = New System.Windows.Forms.Label
        Me.btnBrick = New System.Windows.Forms.Button
        Me.chkSmooth = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtBrickWide = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtBrickLong = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TrackBrickWide = New System.Windows.Forms.TrackBar
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TrackBrickLong = New System.Windows.Forms.TrackBar
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.lblSlope = New System.Windows.Forms.Label
        Me.slopeWarning = New System.Windows.Forms.Label
        Me.btnSlope = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtSlopeWide = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.txtSlopeLong = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TrackSlopeWide = New System.Windows.Forms.TrackBar
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TrackSlopeLong = New System.Windows.Forms.TrackBar
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.lblInvSlope = New System.Windows.Forms.Label
        Me.invSlopeWarning = New System.Windows.Forms.Label
        Me.btnInvSlope = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.txtInvSlopeWide = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.txtInvSlopeLong = New System.Windows.Forms.TextBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.TrackInvSlopeWide = New System.Windows.Forms.TrackBar
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.TrackInvSlopeLong = New System.Windows.Forms.TrackBar
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.lblPlate = New System.Windows.Forms.Label
        Me.plateWarning = New System.Windows.Forms.Label
        Me.btnPlate = New System.Windows.Forms.Button
        Me.chkPlateSmooth = New System.Windows.Forms.CheckBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.txtPlateWide = New System.Windows.Forms.TextBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.txtPlateLong = New System.Windows.Forms.TextBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.TrackPlateWide = New System.Windows.Forms.TrackBar
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.TrackPlateLong = New System.Windows.Forms.TrackBar
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.lblHPlate = New System.Windows.Forms.Label
        Me.hsPlateWarning = New System.Windows.Forms.Label
        Me.btnHSPlate = New System.Windows.Forms.Button
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.txtHSPlateWide = New System.Windows.Forms.TextBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.txtHSPlateLong = New System.Windows.Forms.TextBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.TrackHSPlateWide = New System.Windows.Forms.TrackBar
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.TrackHSplateLong = New System.Windows.Forms.TrackBar
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCircBrick = New System.Windows.Forms.Button
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnCircStud = New System.Windows.Forms.Button
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label24 = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnLightBrick = New System.Windows.Forms.Button
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.multiInfo = New System.Windows.Forms.Label
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnMultiLight = New System.Windows.Forms.Button
        Me.tabTechnic = New System.Windows.Forms.TabControl
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.lblTBrick = New System.Windows.Forms.Label
        Me.tBrickWarning = New System.Windows.Forms.Label
        Me.btnTbrick = New System.Windows.Forms.Button
        Me.chkTBrickSmooth = New System.Windows.Forms.CheckBox
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.txtTBrickWide = New System.Windows.Forms.TextBox
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.txtTBrickLong = New System.Windows.Forms.TextBox
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.TrackTBrickWide = New System.Windows.Forms.TrackBar
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.TrackTBrickLong = New System.Windows.Forms.TrackBar
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Label27 = New System.Windows.Forms.Label
        Me.btnRod = New System.Windows.Forms.Button
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.txtRodLength = New System.Windows.Forms.TextBox
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.TrackRodLength = New System.Windows.Forms.TrackBar
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.Label28 = New System.Windows.Forms.Label
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnSnapConn = New System.Windows.Forms.Button
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnSnapAxle = New System.Windows.Forms.Button
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.Label30 = New System.Windows.Forms.Label
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnHalfSnapConn = New System.Windows.Forms.Button
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.Label31 = New System.Windows.Forms.Label
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnRodConn = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.lblToolSet = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.txtColour = New System.Windows.Forms.ToolStripTextBox
        Me.brickColor = New System.Windows.Forms.ColorDialog
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.tabBasic.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TrackBrickWide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrackBrickLong, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.TrackSlopeWide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.TrackSlopeLong, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.TrackInvSlopeWide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.TrackInvSlopeLong, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.TrackPlateWide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.TrackPlateLong, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        CType(Me.TrackHSPlateWide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox20.SuspendLayout()
        CType(Me.TrackHSplateLong, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.tabTechnic.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        CType(Me.TrackTBrickWide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox32.SuspendLayout()
        CType(Me.TrackTBrickLong, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        CType(Me.TrackRodLength, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(730, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel3, Me.lblTool})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 401)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(730, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(108, 17)
        Me.ToolStripStatusLabel3.Text = "Selected Tool Set:"
        '
        'lblTool
        '
        Me.lblTool.Name = "lblTool"
        Me.lblTool.Size = New System.Drawing.Size(31, 17)
        Me.lblTool.Text = "Basic"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Red
        Me.ImageList1.Images.SetKeyName(0, "6x1.png")
        Me.ImageList1.Images.SetKeyName(1, "brick.png")
        Me.ImageList1.Images.SetKeyName(2, "circbrick.png")
        Me.ImageList1.Images.SetKeyName(3, "circstud.png")
        Me.ImageList1.Images.SetKeyName(4, "hsconn.png")
        Me.ImageList1.Images.SetKeyName(5, "inverseslope.png")
        Me.ImageList1.Images.SetKeyName(6, "light.png")
        Me.ImageList1.Images.SetKeyName(7, "lightmultiway.png")
        Me.ImageList1.Images.SetKeyName(8, "plate.png")
        Me.ImageList1.Images.SetKeyName(9, "plateflat.png")
        Me.ImageList1.Images.SetKeyName(10, "platehalfstud.png")
        Me.ImageList1.Images.SetKeyName(11, "rod.png")
        Me.ImageList1.Images.SetKeyName(12, "rodspacer.png")
        Me.ImageList1.Images.SetKeyName(13, "slope.png")
        Me.ImageList1.Images.SetKeyName(14, "smoothbrick.png")
        Me.ImageList1.Images.SetKeyName(15, "snapaxel.png")
        Me.ImageList1.Images.SetKeyName(16, "snapconn.png")
        '
        'tabBasic
        '
        Me.tabBasic.Controls.Add(Me.TabPage1)
        Me.tabBasic.Controls.Add(Me.TabPage2)
        Me.tabBasic.Controls.Add(Me.TabPage3)
        Me.tabBasic.Controls.Add(Me.TabPage4)
        Me.tabBasic.Controls.Add(Me.TabPage5)
        Me.tabBasic.Controls.Add(Me.TabPage6)
        Me.tabBasic.Controls.Add(Me.TabPage7)
        Me.tabBasic.Controls.Add(Me.TabPage8)
        Me.tabBasic.Controls.Add(Me.TabPage9)
        Me.tabBasic.ImageList = Me.ImageList1
        Me.tabBasic.Location = New System.Drawing.Point(11, 52)
        Me.tabBasic.Name = "tabBasic"
        Me.tabBasic.SelectedIndex = 0
        Me.tabBasic.ShowToolTips = True
        Me.tabBasic.Size = New System.Drawing.Size(710, 342)
        Me.tabBasic.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.lblBrick)
        Me.TabPage1.Controls.Add(Me.brickWarning)
        Me.TabPage1.Controls.Add(Me.btnBrick)
        Me.TabPage1.Controls.Add(Me.chkSmooth)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.ImageIndex = 1
        Me.TabPage1.Location = New System.Drawing.Point(4, 57)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(702, 281)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.ToolTipText = "Brick"
        '
        'lblBrick
        '
        Me.lblBrick.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBrick.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBrick.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrick.Location = New System.Drawing.Point(6, 211)
        Me.lblBrick.Name = "lblBrick"
        Me.lblBrick.Size = New System.Drawing.Size(558, 68)
        Me.lblBrick.TabIndex = 6
        Me.lblBrick.Text = "Hover the mouse cursor over an item to get a hint on how to use it."
        Me.lblBrick.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'brickWarning
        '
        Me.brickWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.brickWarning.ForeColor = System.Drawing.Color.Red
        Me.brickWarning.Location = New System.Drawing.Point(567, 155)
        Me.brickWarning.Name = "brickWarning"
        Me.brickWarning.Size = New System.Drawing.Size(129, 53)
        Me.brickWarning.TabIndex = 5
        Me.brickWarning.Text = "Warning! 50+ studs may take some time to process. Please be patient."
        Me.brickWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.brickWarning.Visible = False
        '
        'btnBrick
        '
        Me.btnBrick.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnBrick.Image = CType(resources.GetObject("btnBrick.Image"), System.Drawing.Image)
        Me.btnBrick.Location = New System.Drawing.Point(570, 211)
        Me.btnBrick.Name = "btnBrick"
        Me.btnBrick.Size = New System.Drawing.Size(126, 68)
        Me.btnBrick.TabIndex = 4
        Me.btnBrick.Text = "Create Brick"
        Me.btnBrick.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnBrick.UseVisualStyleBackColor = True
        '
        'chkSmooth
        '
        Me.chkSmooth.AutoSize = True
        Me.chkSmooth.Location = New System.Drawing.Point(570, 135)
        Me.chkSmooth.Name = "chkSmooth"
        Me.chkSmooth.Size = New System.Drawing.Size(96, 17)
        Me.chkSmooth.TabIndex = 3
        Me.chkSmooth.Text = "Create Smooth"
        Me.chkSmooth.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtBrickWide)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(570, 69)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(126, 60)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Studs Wide"
        '
        'txtBrickWide
        '
        Me.txtBrickWide.BackColor = System.Drawing.SystemColors.Control
        Me.txtBrickWide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBrickWide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBrickWide.Location = New System.Drawing.Point(3, 16)
        Me.txtBrickWide.MaxLength = 3
        Me.txtBrickWide.Name = "txtBrickWide"
        Me.txtBrickWide.Size = New System.Drawing.Size(120, 22)
        Me.txtBrickWide.TabIndex = 0
        Me.txtBrickWide.Text = "1"
        Me.txtBrickWide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtBrickLong)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(570, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(126, 60)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Studs Long"
        '
        'txtBrickLong
        '
        Me.txtBrickLong.BackColor = System.Drawing.SystemColors.Control
        Me.txtBrickLong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBrickLong.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBrickLong.Location = New System.Drawing.Point(3, 16)
        Me.txtBrickLong.MaxLength = 3
        Me.txtBrickLong.Name = "txtBrickLong"
        Me.txtBrickLong.Size = New System.Drawing.Size(120, 22)
        Me.txtBrickLong.TabIndex = 0
        Me.txtBrickLong.Text = "6"
        Me.txtBrickLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TrackBrickWide)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(558, 60)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Studs Wide"
        '
        'TrackBrickWide
        '
        Me.TrackBrickWide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBrickWide.Location = New System.Drawing.Point(3, 16)
        Me.TrackBrickWide.Maximum = 15
        Me.TrackBrickWide.Minimum = 1
        Me.TrackBrickWide.Name = "TrackBrickWide"
        Me.TrackBrickWide.Size = New System.Drawing.Size(552, 41)
        Me.TrackBrickWide.TabIndex = 0
        Me.TrackBrickWide.Value = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TrackBrickLong)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(558, 60)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Studs Long"
        '
        'TrackBrickLong
        '
        Me.TrackBrickLong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBrickLong.Location = New System.Drawing.Point(3, 16)
        Me.TrackBrickLong.Maximum = 15
        Me.TrackBrickLong.Minimum = 1
        Me.TrackBrickLong.Name = "TrackBrickLong"
        Me.TrackBrickLong.Size = New System.Drawing.Size(552, 41)
        Me.TrackBrickLong.TabIndex = 0
        Me.TrackBrickLong.Value = 6
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lblSlope)
        Me.TabPage2.Controls.Add(Me.slopeWarning)
        Me.TabPage2.Controls.Add(Me.btnSlope)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.ImageIndex = 13
        Me.TabPage2.Location = New System.Drawing.Point(4, 57)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(702, 281)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.ToolTipText = "Slope"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lblSlope
        '
        Me.lblSlope.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSlope.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSlope.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlope.Location = New System.Drawing.Point(6, 211)
        Me.lblSlope.Name = "lblSlope"
        Me.lblSlope.Size = New System.Drawing.Size(558, 68)
        Me.lblSlope.TabIndex = 12
        Me.lblSlope.Text = "Hover the mouse cursor over an item to get a hint on how to use it."
        Me.lblSlope.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'slopeWarning
        '
        Me.slopeWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.slopeWarning.ForeColor = System.Drawing.Color.Red
        Me.slopeWarning.Location = New System.Drawing.Point(567, 155)
        Me.slopeWarning.Name = "slopeWarning"
        Me.slopeWarning.Size = New System.Drawing.Size(129, 53)
        Me.slopeWarning.TabIndex = 11
        Me.slopeWarning.Text = "Warning! 50+ studs may take some time to process. Please be patient."
        Me.slopeWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.slopeWarning.Visible = False
        '
        'btnSlope
        '
        Me.btnSlope.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnSlope.Image = CType(resources.GetObject("btnSlope.Image"), System.Drawing.Image)
        Me.btnSlope.Location = New System.Drawing.Point(570, 211)
        Me.btnSlope.Name = "btnSlope"
        Me.btnSlope.Size = New System.Drawing.Size(126, 68)
        Me.btnSlope.TabIndex = 10
        Me.btnSlope.Text = "Create Slope"
        Me.btnSlope.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSlope.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtSlopeWide)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(570, 69)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(126, 60)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Studs Wide"
        '
        'txtSlopeWide
        '
        Me.txtSlopeWide.BackColor = System.Drawing.SystemColors.Control
        Me.txtSlopeWide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSlopeWide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSlopeWide.Location = New System.Drawing.Point(3, 16)
        Me.txtSlopeWide.MaxLength = 3
        Me.txtSlopeWide.Name = "txtSlopeWide"
        Me.txtSlopeWide.Size = New System.Drawing.Size(120, 22)
        Me.txtSlopeWide.TabIndex = 0
        Me.txtSlopeWide.Text = "4"
        Me.txtSlopeWide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtSlopeLong)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(570, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(126, 60)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Studs Long"
        '
        'txtSlopeLong
        '
        Me.txtSlopeLong.BackColor = System.Drawing.SystemColors.Control
        Me.txtSlopeLong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSlopeLong.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSlopeLong.Location = New System.Drawing.Point(3, 16)
        Me.txtSlopeLong.MaxLength = 3
        Me.txtSlopeLong.Name = "txtSlopeLong"
        Me.txtSlopeLong.ReadOnly = True
        Me.txtSlopeLong.Size = New System.Drawing.Size(120, 22)
        Me.txtSlopeLong.TabIndex = 0
        Me.txtSlopeLong.Text = "3"
        Me.txtSlopeLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TrackSlopeWide)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 72)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(558, 60)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Studs Wide"
        '
        'TrackSlopeWide
        '
        Me.TrackSlopeWide.BackColor = System.Drawing.Color.White
        Me.TrackSlopeWide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackSlopeWide.Location = New System.Drawing.Point(3, 16)
        Me.TrackSlopeWide.Maximum = 14
        Me.TrackSlopeWide.Minimum = 1
        Me.TrackSlopeWide.Name = "TrackSlopeWide"
        Me.TrackSlopeWide.Size = New System.Drawing.Size(552, 41)
        Me.TrackSlopeWide.TabIndex = 0
        Me.TrackSlopeWide.Value = 4
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TrackSlopeLong)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(558, 60)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Studs Long"
        '
        'TrackSlopeLong
        '
        Me.TrackSlopeLong.BackColor = System.Drawing.Color.White
        Me.TrackSlopeLong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackSlopeLong.Location = New System.Drawing.Point(3, 16)
        Me.TrackSlopeLong.Maximum = 14
        Me.TrackSlopeLong.Minimum = 1
        Me.TrackSlopeLong.Name = "TrackSlopeLong"
        Me.TrackSlopeLong.Size = New System.Drawing.Size(552, 41)
        Me.TrackSlopeLong.TabIndex = 0
        Me.TrackSlopeLong.Value = 3
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.lblInvSlope)
        Me.TabPage3.Controls.Add(Me.invSlopeWarning)
        Me.TabPage3.Controls.Add(Me.btnInvSlope)
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Controls.Add(Me.GroupBox11)
        Me.TabPage3.Controls.Add(Me.GroupBox12)
        Me.TabPage3.ImageIndex = 5
        Me.TabPage3.Location = New System.Drawing.Point(4, 57)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(702, 281)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.ToolTipText = "Inverse Slope"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'lblInvSlope
        '
        Me.lblInvSlope.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblInvSlope.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInvSlope.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvSlope.Location = New System.Drawing.Point(6, 211)
        Me.lblInvSlope.Name = "lblInvSlope"
        Me.lblInvSlope.Size = New System.Drawing.Size(558, 68)
        Me.lblInvSlope.TabIndex = 12
        Me.lblInvSlope.Text = "Hover the mouse cursor over an item to get a hint on how to use it."
        Me.lblInvSlope.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'invSlopeWarning
        '
        Me.invSlopeWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invSlopeWarning.ForeColor = System.Drawing.Color.Red
        Me.invSlopeWarning.Location = New System.Drawing.Point(567, 155)
        Me.invSlopeWarning.Name = "invSlopeWarning"
        Me.invSlopeWarning.Size = New System.Drawing.Size(129, 53)
        Me.invSlopeWarning.TabIndex = 11
        Me.invSlopeWarning.Text = "Warning! 50+ studs may take some time to process. Please be patient."
        Me.invSlopeWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.invSlopeWarning.Visible = False
        '
        'btnInvSlope
        '
        Me.btnInvSlope.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnInvSlope.Image = CType(resources.GetObject("btnInvSlope.Image"), System.Drawing.Image)
        Me.btnInvSlope.Location = New System.Drawing.Point(570, 211)
        Me.btnInvSlope.Name = "btnInvSlope"
        Me.btnInvSlope.Size = New System.Drawing.Size(126, 68)
        Me.btnInvSlope.TabIndex = 10
        Me.btnInvSlope.Text = "Create Inverse Slope"
        Me.btnInvSlope.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnInvSlope.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtInvSlopeWide)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(570, 69)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(126, 60)
        Me.GroupBox9.TabIndex = 8
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Studs Wide"
        '
        'txtInvSlopeWide
        '
        Me.txtInvSlopeWide.BackColor = System.Drawing.SystemColors.Control
        Me.txtInvSlopeWide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtInvSlopeWide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvSlopeWide.Location = New System.Drawing.Point(3, 16)
        Me.txtInvSlopeWide.MaxLength = 3
        Me.txtInvSlopeWide.Name = "txtInvSlopeWide"
        Me.txtInvSlopeWide.Size = New System.Drawing.Size(120, 22)
        Me.txtInvSlopeWide.TabIndex = 0
        Me.txtInvSlopeWide.Text = "4"
        Me.txtInvSlopeWide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.txtInvSlopeLong)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(570, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(126, 60)
        Me.GroupBox10.TabIndex = 7
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Studs Long"
        '
        'txtInvSlopeLong
        '
        Me.txtInvSlopeLong.BackColor = System.Drawing.SystemColors.Control
        Me.txtInvSlopeLong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtInvSlopeLong.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvSlopeLong.Location = New System.Drawing.Point(3, 16)
        Me.txtInvSlopeLong.MaxLength = 3
        Me.txtInvSlopeLong.Name = "txtInvSlopeLong"
        Me.txtInvSlopeLong.Size = New System.Drawing.Size(120, 22)
        Me.txtInvSlopeLong.TabIndex = 0
        Me.txtInvSlopeLong.Text = "3"
        Me.txtInvSlopeLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TrackInvSlopeWide)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 72)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(558, 60)
        Me.GroupBox11.TabIndex = 5
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Studs Wide"
        '
        'TrackInvSlopeWide
        '
        Me.TrackInvSlopeWide.BackColor = System.Drawing.Color.White
        Me.TrackInvSlopeWide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackInvSlopeWide.Location = New System.Drawing.Point(3, 16)
        Me.TrackInvSlopeWide.Maximum = 15
        Me.TrackInvSlopeWide.Minimum = 1
        Me.TrackInvSlopeWide.Name = "TrackInvSlopeWide"
        Me.TrackInvSlopeWide.Size = New System.Drawing.Size(552, 41)
        Me.TrackInvSlopeWide.TabIndex = 0
        Me.TrackInvSlopeWide.Value = 4
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TrackInvSlopeLong)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(558, 60)
        Me.GroupBox12.TabIndex = 6
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Studs Long"
        '
        'TrackInvSlopeLong
        '
        Me.TrackInvSlopeLong.BackColor = System.Drawing.Color.White
        Me.TrackInvSlopeLong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackInvSlopeLong.Location = New System.Drawing.Point(3, 16)
        Me.TrackInvSlopeLong.Maximum = 15
        Me.TrackInvSlopeLong.Minimum = 1
        Me.TrackInvSlopeLong.Name = "TrackInvSlopeLong"
        Me.TrackInvSlopeLong.Size = New System.Drawing.Size(552, 41)
        Me.TrackInvSlopeLong.TabIndex = 0
        Me.TrackInvSlopeLong.Value = 3
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.lblPlate)
        Me.TabPage4.Controls.Add(Me.plateWarning)
        Me.TabPage4.Controls.Add(Me.btnPlate)
        Me.TabPage4.Controls.Add(Me.chkPlateSmooth)
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Controls.Add(Me.GroupBox14)
        Me.TabPage4.Controls.Add(Me.GroupBox15)
        Me.TabPage4.Controls.Add(Me.GroupBox16)
        Me.TabPage4.ImageIndex = 8
        Me.TabPage4.Location = New System.Drawing.Point(4, 57)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(702, 281)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.ToolTipText = "Plate"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'lblPlate
        '
        Me.lblPlate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPlate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPlate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlate.Location = New System.Drawing.Point(6, 211)
        Me.lblPlate.Name = "lblPlate"
        Me.lblPlate.Size = New System.Drawing.Size(558, 68)
        Me.lblPlate.TabIndex = 12
        Me.lblPlate.Text = "Hover the mouse cursor over an item to get a hint on how to use it."
        Me.lblPlate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plateWarning
        '
        Me.plateWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plateWarning.ForeColor = System.Drawing.Color.Red
        Me.plateWarning.Location = New System.Drawing.Point(567, 155)
        Me.plateWarning.Name = "plateWarning"
        Me.plateWarning.Size = New System.Drawing.Size(129, 53)
        Me.plateWarning.TabIndex = 11
        Me.plateWarning.Text = "Warning! 50+ studs may take some time to process. Please be patient."
        Me.plateWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.plateWarning.Visible = False
        '
        'btnPlate
        '
        Me.btnPlate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnPlate.Image = CType(resources.GetObject("btnPlate.Image"), System.Drawing.Image)
        Me.btnPlate.Location = New System.Drawing.Point(570, 211)
        Me.btnPlate.Name = "btnPlate"
        Me.btnPlate.Size = New System.Drawing.Size(126, 68)
        Me.btnPlate.TabIndex = 10
        Me.btnPlate.Text = "Create Plate"
        Me.btnPlate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPlate.UseVisualStyleBackColor = True
        '
        'chkPlateSmooth
        '
        Me.chkPlateSmooth.AutoSize = True
        Me.chkPlateSmooth.Location = New System.Drawing.Point(570, 135)
        Me.chkPlateSmooth.Name = "chkPlateSmooth"
        Me.chkPlateSmooth.Size = New System.Drawing.Size(96, 17)
        Me.chkPlateSmooth.TabIndex = 9
        Me.chkPlateSmooth.Text = "Create Smooth"
        Me.chkPlateSmooth.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.txtPlateWide)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(570, 69)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(126, 60)
        Me.GroupBox13.TabIndex = 8
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Studs Wide"
        '
        'txtPlateWide
        '
        Me.txtPlateWide.BackColor = System.Drawing.SystemColors.Control
        Me.txtPlateWide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPlateWide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlateWide.Location = New System.Drawing.Point(3, 16)
        Me.txtPlateWide.MaxLength = 3
        Me.txtPlateWide.Name = "txtPlateWide"
        Me.txtPlateWide.Size = New System.Drawing.Size(120, 22)
        Me.txtPlateWide.TabIndex = 0
        Me.txtPlateWide.Text = "1"
        Me.txtPlateWide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.txtPlateLong)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(570, 6)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(126, 60)
        Me.GroupBox14.TabIndex = 7
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Studs Long"
        '
        'txtPlateLong
        '
        Me.txtPlateLong.BackColor = System.Drawing.SystemColors.Control
        Me.txtPlateLong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPlateLong.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlateLong.Location = New System.Drawing.Point(3, 16)
        Me.txtPlateLong.MaxLength = 3
        Me.txtPlateLong.Name = "txtPlateLong"
        Me.txtPlateLong.Size = New System.Drawing.Size(120, 22)
        Me.txtPlateLong.TabIndex = 0
        Me.txtPlateLong.Text = "6"
        Me.txtPlateLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.TrackPlateWide)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 72)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(558, 60)
        Me.GroupBox15.TabIndex = 5
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Studs Wide"
        '
        'TrackPlateWide
        '
        Me.TrackPlateWide.BackColor = System.Drawing.Color.White
        Me.TrackPlateWide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackPlateWide.Location = New System.Drawing.Point(3, 16)
        Me.TrackPlateWide.Maximum = 15
        Me.TrackPlateWide.Minimum = 1
        Me.TrackPlateWide.Name = "TrackPlateWide"
        Me.TrackPlateWide.Size = New System.Drawing.Size(552, 41)
        Me.TrackPlateWide.TabIndex = 0
        Me.TrackPlateWide.Value = 1
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TrackPlateLong)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(558, 60)
        Me.GroupBox16.TabIndex = 6
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Studs Long"
        '
        'TrackPlateLong
        '
        Me.TrackPlateLong.BackColor = System.Drawing.Color.White
        Me.TrackPlateLong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackPlateLong.Location = New System.Drawing.Point(3, 16)
        Me.TrackPlateLong.Maximum = 15
        Me.TrackPlateLong.Minimum = 1
        Me.TrackPlateLong.Name = "TrackPlateLong"
        Me.TrackPlateLong.Size = New System.Drawing.Size(552, 41)
        Me.TrackPlateLong.TabIndex = 0
        Me.TrackPlateLong.Value = 6
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.lblHPlate)
        Me.TabPage5.Controls.Add(Me.hsPlateWarning)
        Me.TabPage5.Controls.Add(Me.btnHSPlate)
        Me.TabPage5.Controls.Add(Me.GroupBox17)
        Me.TabPage5.Controls.Add(Me.GroupBox18)
        Me.TabPage5.Controls.Add(Me.GroupBox19)
        Me.TabPage5.Controls.Add(Me.GroupBox20)
        Me.TabPage5.ImageIndex = 10
        Me.TabPage5.Location = New System.Drawing.Point(4, 57)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(702, 281)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.ToolTipText = "Half Stud Plate"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'lblHPlate
        '
        Me.lblHPlate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblHPlate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHPlate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHPlate.Location = New System.Drawing.Point(6, 211)
        Me.lblHPlate.Name = "lblHPlate"
        Me.lblHPlate.Size = New System.Drawing.Size(558, 68)
        Me.lblHPlate.TabIndex = 12
        Me.lblHPlate.Text = "Hover the mouse cursor over an item to get a hint on how to use it."
        Me.lblHPlate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hsPlateWarning
        '
        Me.hsPlateWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hsPlateWarning.ForeColor = System.Drawing.Color.Red
        Me.hsPlateWarning.Location = New System.Drawing.Point(567, 155)
        Me.hsPlateWarning.Name = "hsPlateWarning"
        Me.hsPlateWarning.Size = New System.Drawing.Size(129, 53)
        Me.hsPlateWarning.TabIndex = 11
        Me.hsPlateWarning.Text = "Warning! 50+ studs may take some time to process. Please be patient."
        Me.hsPlateWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hsPlateWarning.Visible = False
        '
        'btnHSPlate
        '
        Me.btnHSPlate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnHSPlate.Image = CType(resources.GetObject("btnHSPlate.Image"), System.Drawing.Image)
        Me.btnHSPlate.Location = New System.Drawing.Point(570, 211)
        Me.btnHSPlate.Name = "btnHSPlate"
        Me.btnHSPlate.Size = New System.Drawing.Size(126, 68)
        Me.btnHSPlate.TabIndex = 10
        Me.btnHSPlate.Text = "Create Half Stud Plate"
        Me.btnHSPlate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnHSPlate.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.txtHSPlateWide)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.Location = New System.Drawing.Point(570, 69)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(126, 60)
        Me.GroupBox17.TabIndex = 8
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Studs Wide"
        '
        'txtHSPlateWide
        '
        Me.txtHSPlateWide.BackColor = System.Drawing.SystemColors.Control
        Me.txtHSPlateWide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHSPlateWide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHSPlateWide.Location = New System.Drawing.Point(3, 16)
        Me.txtHSPlateWide.MaxLength = 3
        Me.txtHSPlateWide.Name = "txtHSPlateWide"
        Me.txtHSPlateWide.Size = New System.Drawing.Size(120, 22)
        Me.txtHSPlateWide.TabIndex = 0
        Me.txtHSPlateWide.Text = "1"
        Me.txtHSPlateWide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.txtHSPlateLong)
        Me.GroupBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.Location = New System.Drawing.Point(570, 6)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(126, 60)
        Me.GroupBox18.TabIndex = 7
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Studs Long"
        '
        'txtHSPlateLong
        '
        Me.txtHSPlateLong.BackColor = System.Drawing.SystemColors.Control
        Me.txtHSPlateLong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHSPlateLong.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHSPlateLong.Location = New System.Drawing.Point(3, 16)
        Me.txtHSPlateLong.MaxLength = 3
        Me.txtHSPlateLong.Name = "txtHSPlateLong"
        Me.txtHSPlateLong.Size = New System.Drawing.Size(120, 22)
        Me.txtHSPlateLong.TabIndex = 0
        Me.txtHSPlateLong.Text = "6"
        Me.txtHSPlateLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.TrackHSPlateWide)
        Me.GroupBox19.Location = New System.Drawing.Point(6, 72)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(558, 60)
        Me.GroupBox19.TabIndex = 5
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Studs Wide"
        '
        'TrackHSPlateWide
        '
        Me.TrackHSPlateWide.BackColor = System.Drawing.Color.White
        Me.TrackHSPlateWide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackHSPlateWide.Location = New System.Drawing.Point(3, 16)
        Me.TrackHSPlateWide.Maximum = 15
        Me.TrackHSPlateWide.Minimum = 1
        Me.TrackHSPlateWide.Name = "TrackHSPlateWide"
        Me.TrackHSPlateWide.Size = New System.Drawing.Size(552, 41)
        Me.TrackHSPlateWide.TabIndex = 0
        Me.TrackHSPlateWide.Value = 1
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.TrackHSplateLong)
        Me.GroupBox20.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(558, 60)
        Me.GroupBox20.TabIndex = 6
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Studs Long"
        '
        'TrackHSplateLong
        '
        Me.TrackHSplateLong.BackColor = System.Drawing.Color.White
        Me.TrackHSplateLong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackHSplateLong.Location = New System.Drawing.Point(3, 16)
        Me.TrackHSplateLong.Maximum = 15
        Me.TrackHSplateLong.Minimum = 1
        Me.TrackHSplateLong.Name = "TrackHSplateLong"
        Me.TrackHSplateLong.Size = New System.Drawing.Size(552, 41)
        Me.TrackHSplateLong.TabIndex = 0
        Me.TrackHSplateLong.Value = 6
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label22)
        Me.TabPage6.Controls.Add(Me.GroupBox21)
        Me.TabPage6.Controls.Add(Me.btnCircBrick)
        Me.TabPage6.ImageIndex = 2
        Me.TabPage6.Location = New System.Drawing.Point(4, 57)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(702, 281)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.ToolTipText = "Circular Brick"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 211)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(558, 68)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "Press the create button on this page to create a standard sized ""Circular Brick"". " & _
            "There are no variations on this component and so there are no sizes to set."
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label1)
        Me.GroupBox21.Location = New System.Drawing.Point(4, 6)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(689, 71)
        Me.GroupBox21.TabIndex = 12
        Me.GroupBox21.TabStop = False
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(683, 52)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "This component is of a fixed size and does not have any adjustable parameters."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCircBrick
        '
        Me.btnCircBrick.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCircBrick.Image = CType(resources.GetObject("btnCircBrick.Image"), System.Drawing.Image)
        Me.btnCircBrick.Location = New System.Drawing.Point(570, 211)
        Me.btnCircBrick.Name = "btnCircBrick"
        Me.btnCircBrick.Size = New System.Drawing.Size(126, 68)
        Me.btnCircBrick.TabIndex = 11
        Me.btnCircBrick.Text = "Create Circular Brick"
        Me.btnCircBrick.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCircBrick.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label23)
        Me.TabPage7.Controls.Add(Me.GroupBox22)
        Me.TabPage7.Controls.Add(Me.btnCircStud)
        Me.TabPage7.ImageIndex = 3
        Me.TabPage7.Location = New System.Drawing.Point(4, 57)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(702, 281)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.ToolTipText = "Circular Stud"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 211)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(558, 68)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "Press the create button on this page to create a standard sized ""Circular Stud"". " & _
            "There are no variations on this component and so there are no sizes to set."
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label2)
        Me.GroupBox22.Location = New System.Drawing.Point(5, 6)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(688, 71)
        Me.GroupBox22.TabIndex = 14
        Me.GroupBox22.TabStop = False
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(682, 52)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "This component is of a fixed size and does not have any adjustable parameters."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCircStud
        '
        Me.btnCircStud.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCircStud.Image = CType(resources.GetObject("btnCircStud.Image"), System.Drawing.Image)
        Me.btnCircStud.Location = New System.Drawing.Point(570, 211)
        Me.btnCircStud.Name = "btnCircStud"
        Me.btnCircStud.Size = New System.Drawing.Size(126, 68)
        Me.btnCircStud.TabIndex = 13
        Me.btnCircStud.Text = "Create Circular Stud"
        Me.btnCircStud.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCircStud.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label24)
        Me.TabPage8.Controls.Add(Me.GroupBox23)
        Me.TabPage8.Controls.Add(Me.btnLightBrick)
        Me.TabPage8.ImageIndex = 6
        Me.TabPage8.Location = New System.Drawing.Point(4, 57)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(702, 281)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.ToolTipText = "Light Brick"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 211)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(558, 68)
        Me.Label24.TabIndex = 15
        Me.Label24.Text = "Press the create button on this page to create a standard sized ""Light Brick"". Th" & _
            "ere are no variations on this component and so there are no sizes to set."
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Label4)
        Me.GroupBox23.Location = New System.Drawing.Point(5, 6)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(688, 71)
        Me.GroupBox23.TabIndex = 14
        Me.GroupBox23.TabStop = False
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(3, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(682, 52)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "This component is of a fixed size and does not have any adjustable parameters."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLightBrick
        '
        Me.btnLightBrick.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnLightBrick.Image = CType(resources.GetObject("btnLightBrick.Image"), System.Drawing.Image)
        Me.btnLightBrick.Location = New System.Drawing.Point(570, 211)
        Me.btnLightBrick.Name = "btnLightBrick"
        Me.btnLightBrick.Size = New System.Drawing.Size(126, 68)
        Me.btnLightBrick.TabIndex = 13
        Me.btnLightBrick.Text = "Create Light Brick"
        Me.btnLightBrick.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnLightBrick.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.multiInfo)
        Me.TabPage9.Controls.Add(Me.GroupBox24)
        Me.TabPage9.Controls.Add(Me.btnMultiLight)
        Me.TabPage9.ImageIndex = 7
        Me.TabPage9.Location = New System.Drawing.Point(4, 57)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(702, 281)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.ToolTipText = "Multi Light Brick"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'multiInfo
        '
        Me.multiInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.multiInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.multiInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.multiInfo.Location = New System.Drawing.Point(6, 211)
        Me.multiInfo.Name = "multiInfo"
        Me.multiInfo.Size = New System.Drawing.Size(558, 68)
        Me.multiInfo.TabIndex = 15
        Me.multiInfo.Text = "Press the create button on this page to create a standard sized ""Multi-way Light " & _
            "Brick"". There are no variations on this component and so there are no sizes to s" & _
            "et." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.multiInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label5)
        Me.GroupBox24.Location = New System.Drawing.Point(5, 6)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(688, 71)
        Me.GroupBox24.TabIndex = 14
        Me.GroupBox24.TabStop = False
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(3, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(682, 52)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "This component is of a fixed size and does not have any adjustable parameters."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMultiLight
        '
        Me.btnMultiLight.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnMultiLight.Image = CType(resources.GetObject("btnMultiLight.Image"), System.Drawing.Image)
        Me.btnMultiLight.Location = New System.Drawing.Point(570, 211)
        Me.btnMultiLight.Name = "btnMultiLight"
        Me.btnMultiLight.Size = New System.Drawing.Size(126, 68)
        Me.btnMultiLight.TabIndex = 13
        Me.btnMultiLight.Text = "Create Multi Light Brick"
        Me.btnMultiLight.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnMultiLight.UseVisualStyleBackColor = True
        '
        'tabTechnic
        '
        Me.tabTechnic.Controls.Add(Me.TabPage10)
        Me.tabTechnic.Controls.Add(Me.TabPage11)
        Me.tabTechnic.Controls.Add(Me.TabPage12)
        Me.tabTechnic.Controls.Add(Me.TabPage13)
        Me.tabTechnic.Controls.Add(Me.TabPage14)
        Me.tabTechnic.Controls.Add(Me.TabPage15)
        Me.tabTechnic.ImageList = Me.ImageList1
        Me.tabTechnic.Location = New System.Drawing.Point(10, 52)
        Me.tabTechnic.Name = "tabTechnic"
        Me.tabTechnic.SelectedIndex = 0
        Me.tabTechnic.ShowToolTips = True
        Me.tabTechnic.Size = New System.Drawing.Size(711, 342)
        Me.tabTechnic.TabIndex = 7
        Me.tabTechnic.Visible = False
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.lblTBrick)
        Me.TabPage10.Controls.Add(Me.tBrickWarning)
        Me.TabPage10.Controls.Add(Me.btnTbrick)
        Me.TabPage10.Controls.Add(Me.chkTBrickSmooth)
        Me.TabPage10.Controls.Add(Me.GroupBox29)
        Me.TabPage10.Controls.Add(Me.GroupBox30)
        Me.TabPage10.Controls.Add(Me.GroupBox31)
        Me.TabPage10.Controls.Add(Me.GroupBox32)
        Me.TabPage10.ImageIndex = 0
        Me.TabPage10.Location = New System.Drawing.Point(4, 57)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(703, 281)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.ToolTipText = "Brick"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'lblTBrick
        '
        Me.lblTBrick.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTBrick.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTBrick.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTBrick.Location = New System.Drawing.Point(7, 210)
        Me.lblTBrick.Name = "lblTBrick"
        Me.lblTBrick.Size = New System.Drawing.Size(558, 68)
        Me.lblTBrick.TabIndex = 12
        Me.lblTBrick.Text = "Hover the mouse cursor over an item to get a hint on how to use it."
        Me.lblTBrick.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tBrickWarning
        '
        Me.tBrickWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBrickWarning.ForeColor = System.Drawing.Color.Red
        Me.tBrickWarning.Location = New System.Drawing.Point(567, 155)
        Me.tBrickWarning.Name = "tBrickWarning"
        Me.tBrickWarning.Size = New System.Drawing.Size(129, 53)
        Me.tBrickWarning.TabIndex = 11
        Me.tBrickWarning.Text = "Warning! 50+ studs may take some time to process. Please be patient."
        Me.tBrickWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tBrickWarning.Visible = False
        '
        'btnTbrick
        '
        Me.btnTbrick.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnTbrick.Image = CType(resources.GetObject("btnTbrick.Image"), System.Drawing.Image)
        Me.btnTbrick.Location = New System.Drawing.Point(571, 210)
        Me.btnTbrick.Name = "btnTbrick"
        Me.btnTbrick.Size = New System.Drawing.Size(126, 68)
        Me.btnTbrick.TabIndex = 10
        Me.btnTbrick.Text = "Create Brick"
        Me.btnTbrick.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnTbrick.UseVisualStyleBackColor = True
        '
        'chkTBrickSmooth
        '
        Me.chkTBrickSmooth.AutoSize = True
        Me.chkTBrickSmooth.Location = New System.Drawing.Point(570, 135)
        Me.chkTBrickSmooth.Name = "chkTBrickSmooth"
        Me.chkTBrickSmooth.Size = New System.Drawing.Size(96, 17)
        Me.chkTBrickSmooth.TabIndex = 9
        Me.chkTBrickSmooth.Text = "Create Smooth"
        Me.chkTBrickSmooth.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.txtTBrickWide)
        Me.GroupBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox29.Location = New System.Drawing.Point(570, 69)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(126, 60)
        Me.GroupBox29.TabIndex = 8
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Studs Wide"
        '
        'txtTBrickWide
        '
        Me.txtTBrickWide.BackColor = System.Drawing.SystemColors.Control
        Me.txtTBrickWide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTBrickWide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTBrickWide.Location = New System.Drawing.Point(3, 16)
        Me.txtTBrickWide.MaxLength = 3
        Me.txtTBrickWide.Name = "txtTBrickWide"
        Me.txtTBrickWide.Size = New System.Drawing.Size(120, 22)
        Me.txtTBrickWide.TabIndex = 0
        Me.txtTBrickWide.Text = "1"
        Me.txtTBrickWide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.txtTBrickLong)
        Me.GroupBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox30.Location = New System.Drawing.Point(570, 6)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(126, 60)
        Me.GroupBox30.TabIndex = 7
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Studs Long"
        '
        'txtTBrickLong
        '
        Me.txtTBrickLong.BackColor = System.Drawing.SystemColors.Control
        Me.txtTBrickLong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTBrickLong.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTBrickLong.Location = New System.Drawing.Point(3, 16)
        Me.txtTBrickLong.MaxLength = 3
        Me.txtTBrickLong.Name = "txtTBrickLong"
        Me.txtTBrickLong.Size = New System.Drawing.Size(120, 22)
        Me.txtTBrickLong.TabIndex = 0
        Me.txtTBrickLong.Text = "6"
        Me.txtTBrickLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.TrackTBrickWide)
        Me.GroupBox31.Location = New System.Drawing.Point(10, 72)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(554, 60)
        Me.GroupBox31.TabIndex = 5
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Studs Wide"
        '
        'TrackTBrickWide
        '
        Me.TrackTBrickWide.BackColor = System.Drawing.Color.White
        Me.TrackTBrickWide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackTBrickWide.Location = New System.Drawing.Point(3, 16)
        Me.TrackTBrickWide.Maximum = 15
        Me.TrackTBrickWide.Minimum = 1
        Me.TrackTBrickWide.Name = "TrackTBrickWide"
        Me.TrackTBrickWide.Size = New System.Drawing.Size(548, 41)
        Me.TrackTBrickWide.TabIndex = 0
        Me.TrackTBrickWide.Value = 1
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.TrackTBrickLong)
        Me.GroupBox32.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(554, 60)
        Me.GroupBox32.TabIndex = 6
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Studs Long"
        '
        'TrackTBrickLong
        '
        Me.TrackTBrickLong.BackColor = System.Drawing.Color.White
        Me.TrackTBrickLong.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackTBrickLong.Location = New System.Drawing.Point(3, 16)
        Me.TrackTBrickLong.Maximum = 15
        Me.TrackTBrickLong.Minimum = 1
        Me.TrackTBrickLong.Name = "TrackTBrickLong"
        Me.TrackTBrickLong.Size = New System.Drawing.Size(548, 41)
        Me.TrackTBrickLong.TabIndex = 0
        Me.TrackTBrickLong.Value = 6
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Label27)
        Me.TabPage11.Controls.Add(Me.btnRod)
        Me.TabPage11.Controls.Add(Me.GroupBox34)
        Me.TabPage11.Controls.Add(Me.GroupBox36)
        Me.TabPage11.ImageIndex = 11
        Me.TabPage11.Location = New System.Drawing.Point(4, 57)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(703, 281)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.ToolTipText = "Rod"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(7, 210)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(558, 68)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "Use the scroll bar above, or enter a value into the text box on the right to spec" & _
            "ify the length of the rod. Press the create button to launch Pro/Desktop and crea" & _
            "te the Rod."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRod
        '
        Me.btnRod.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnRod.Image = CType(resources.GetObject("btnRod.Image"), System.Drawing.Image)
        Me.btnRod.Location = New System.Drawing.Point(571, 210)
        Me.btnRod.Name = "btnRod"
        Me.btnRod.Size = New System.Drawing.Size(126, 68)
        Me.btnRod.TabIndex = 10
        Me.btnRod.Text = "Create Rod"
        Me.btnRod.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnRod.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.txtRodLength)
        Me.GroupBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox34.Location = New System.Drawing.Point(571, 6)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(126, 60)
        Me.GroupBox34.TabIndex = 7
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Rod Length"
        '
        'txtRodLength
        '
        Me.txtRodLength.BackColor = System.Drawing.SystemColors.Control
        Me.txtRodLength.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRodLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRodLength.Location = New System.Drawing.Point(3, 16)
        Me.txtRodLength.MaxLength = 3
        Me.txtRodLength.Name = "txtRodLength"
        Me.txtRodLength.Size = New System.Drawing.Size(120, 22)
        Me.txtRodLength.TabIndex = 0
        Me.txtRodLength.Text = "6"
        Me.txtRodLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.TrackRodLength)
        Me.GroupBox36.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(555, 60)
        Me.GroupBox36.TabIndex = 6
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Rod Length"
        '
        'TrackRodLength
        '
        Me.TrackRodLength.BackColor = System.Drawing.Color.White
        Me.TrackRodLength.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackRodLength.Location = New System.Drawing.Point(3, 16)
        Me.TrackRodLength.Maximum = 15
        Me.TrackRodLength.Minimum = 1
        Me.TrackRodLength.Name = "TrackRodLength"
        Me.TrackRodLength.Size = New System.Drawing.Size(549, 41)
        Me.TrackRodLength.TabIndex = 0
        Me.TrackRodLength.Value = 6
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Label28)
        Me.TabPage12.Controls.Add(Me.GroupBox28)
        Me.TabPage12.Controls.Add(Me.btnSnapConn)
        Me.TabPage12.ImageIndex = 16
        Me.TabPage12.Location = New System.Drawing.Point(4, 57)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(703, 281)
        Me.TabPage12.TabIndex = 2
        Me.TabPage12.ToolTipText = "Snap Connector"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(7, 210)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(558, 68)
        Me.Label28.TabIndex = 15
        Me.Label28.Text = "Press the create button on this page to create a standard sized ""Snap Connector""." & _
            " There are no variations on this component and so there are no sizes to set."
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Label9)
        Me.GroupBox28.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(691, 71)
        Me.GroupBox28.TabIndex = 14
        Me.GroupBox28.TabStop = False
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(3, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(685, 52)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "This component is of a fixed size and does not have any adjustable parameters."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSnapConn
        '
        Me.btnSnapConn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnSnapConn.Image = CType(resources.GetObject("btnSnapConn.Image"), System.Drawing.Image)
        Me.btnSnapConn.Location = New System.Drawing.Point(571, 210)
        Me.btnSnapConn.Name = "btnSnapConn"
        Me.btnSnapConn.Size = New System.Drawing.Size(126, 68)
        Me.btnSnapConn.TabIndex = 13
        Me.btnSnapConn.Text = "Create Snap Connector"
        Me.btnSnapConn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSnapConn.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.Label29)
        Me.TabPage13.Controls.Add(Me.GroupBox27)
        Me.TabPage13.Controls.Add(Me.btnSnapAxle)
        Me.TabPage13.ImageIndex = 15
        Me.TabPage13.Location = New System.Drawing.Point(4, 57)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(703, 281)
        Me.TabPage13.TabIndex = 3
        Me.TabPage13.ToolTipText = "Snap Axle"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(7, 210)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(558, 68)
        Me.Label29.TabIndex = 15
        Me.Label29.Text = "Press the create button on this page to create a standard sized ""Snap Axle"". Ther" & _
            "e are no variations on this component and so there are no sizes to set."
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Label8)
        Me.GroupBox27.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(691, 71)
        Me.GroupBox27.TabIndex = 14
        Me.GroupBox27.TabStop = False
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(3, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(685, 52)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "This component is of a fixed size and does not have any adjustable parameters."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSnapAxle
        '
        Me.btnSnapAxle.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnSnapAxle.Image = CType(resources.GetObject("btnSnapAxle.Image"), System.Drawing.Image)
        Me.btnSnapAxle.Location = New System.Drawing.Point(571, 210)
        Me.btnSnapAxle.Name = "btnSnapAxle"
        Me.btnSnapAxle.Size = New System.Drawing.Size(126, 68)
        Me.btnSnapAxle.TabIndex = 13
        Me.btnSnapAxle.Text = "Create Snap Axle"
        Me.btnSnapAxle.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSnapAxle.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Label30)
        Me.TabPage14.Controls.Add(Me.GroupBox26)
        Me.TabPage14.Controls.Add(Me.btnHalfSnapConn)
        Me.TabPage14.ImageIndex = 4
        Me.TabPage14.Location = New System.Drawing.Point(4, 57)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(703, 281)
        Me.TabPage14.TabIndex = 4
        Me.TabPage14.ToolTipText = "Half Snap Connector"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(7, 210)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(558, 68)
        Me.Label30.TabIndex = 15
        Me.Label30.Text = "Press the create button on this page to create a standard sized ""Half Snap Connec" & _
            "tor"". There are no variations on this component and so there are no sizes to set" & _
            "."
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Label7)
        Me.GroupBox26.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(691, 71)
        Me.GroupBox26.TabIndex = 14
        Me.GroupBox26.TabStop = False
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(3, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(685, 52)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "This component is of a fixed size and does not have any adjustable parameters."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnHalfSnapConn
        '
        Me.btnHalfSnapConn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnHalfSnapConn.Image = CType(resources.GetObject("btnHalfSnapConn.Image"), System.Drawing.Image)
        Me.btnHalfSnapConn.Location = New System.Drawing.Point(571, 210)
        Me.btnHalfSnapConn.Name = "btnHalfSnapConn"
        Me.btnHalfSnapConn.Size = New System.Drawing.Size(126, 68)
        Me.btnHalfSnapConn.TabIndex = 13
        Me.btnHalfSnapConn.Text = "Create Half Snap Connector"
        Me.btnHalfSnapConn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnHalfSnapConn.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.Label31)
        Me.TabPage15.Controls.Add(Me.GroupBox25)
        Me.TabPage15.Controls.Add(Me.btnRodConn)
        Me.TabPage15.ImageIndex = 12
        Me.TabPage15.Location = New System.Drawing.Point(4, 57)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(703, 281)
        Me.TabPage15.TabIndex = 5
        Me.TabPage15.ToolTipText = "Rod Spacer"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(7, 210)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(558, 68)
        Me.Label31.TabIndex = 15
        Me.Label31.Text = "Press the create button on this page to create a standard sized ""Rod Spacer"". The" & _
            "re are no variations on this component and so there are no sizes to set."
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Label6)
        Me.GroupBox25.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(691, 71)
        Me.GroupBox25.TabIndex = 14
        Me.GroupBox25.TabStop = False
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(3, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(685, 52)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "This component is of a fixed size and does not have any adjustable parameters."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRodConn
        '
        Me.btnRodConn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnRodConn.Image = CType(resources.GetObject("btnRodConn.Image"), System.Drawing.Image)
        Me.btnRodConn.Location = New System.Drawing.Point(571, 210)
        Me.btnRodConn.Name = "btnRodConn"
        Me.btnRodConn.Size = New System.Drawing.Size(126, 68)
        Me.btnRodConn.TabIndex = 13
        Me.btnRodConn.Text = "Create Rod Spacer"
        Me.btnRodConn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnRodConn.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(158, 114)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Label1"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblToolSet, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.txtColour})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(730, 25)
        Me.ToolStrip1.TabIndex = 8
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'lblToolSet
        '
        Me.lblToolSet.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lblToolSet.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToolSet.Image = CType(resources.GetObject("lblToolSet.Image"), System.Drawing.Image)
        Me.lblToolSet.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.lblToolSet.Name = "lblToolSet"
        Me.lblToolSet.Size = New System.Drawing.Size(94, 22)
        Me.lblToolSet.Text = "Select Tool Set:"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Red
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripButton2.Text = "Basic"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(75, 22)
        Me.ToolStripButton3.Tag = ""
        Me.ToolStripButton3.Text = "Advanced"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(116, 22)
        Me.ToolStripLabel1.Text = "Select Brick Colour:"
        '
        'txtColour
        '
        Me.txtColour.AutoSize = False
        Me.txtColour.BackColor = System.Drawing.Color.Red
        Me.txtColour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtColour.Name = "txtColour"
        Me.txtColour.ReadOnly = True
        Me.txtColour.Size = New System.Drawing.Size(25, 21)
        '
        'brickColor
        '
        Me.brickColor.Color = System.Drawing.Color.Red
        '
        'frmBrick
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(730, 423)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.tabBasic)
        Me.Controls.Add(Me.tabTechnic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmBrick"
        Me.Text = "Pro/WIZ Brick Creator"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.tabBasic.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TrackBrickWide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TrackBrickLong, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.TrackSlopeWide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.TrackSlopeLong, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.TrackInvSlopeWide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.TrackInvSlopeLong, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.TrackPlateWide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.TrackPlateLong, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.TrackHSPlateWide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.TrackHSplateLong, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.tabTechnic.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        CType(Me.TrackTBrickWide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        CType(Me.TrackTBrickLong, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        CType(Me.TrackRodLength, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
