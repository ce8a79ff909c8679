Partial Class frmMain

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'Do NOT modify this method using the code editor, as it may be modified automatically when using the Windows Form Designer.
    Friend WithEvents picCharacter As System.Windows.Forms.PictureBox
    Friend WithEvents lblKeyNum As System.Windows.Forms.Label
    Friend WithEvents picFloor1 As System.Windows.Forms.PictureBox
    Friend WithEvents gravity As System.Windows.Forms.Timer
    Friend WithEvents lblCharX As System.Windows.Forms.Label
    Friend WithEvents lblCharY As System.Windows.Forms.Label
    Friend WithEvents lblCond2 As System.Windows.Forms.Label
    Friend WithEvents lblCond1 As System.Windows.Forms.Label
    Friend WithEvents lblDirection As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCharHeight As System.Windows.Forms.Label
    Friend WithEvents lblCharWidth As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents picTele3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents teletopup As System.Windows.Forms.Timer
    Friend WithEvents teletopdown As System.Windows.Forms.Timer
    Friend WithEvents lblHidder1 As System.Windows.Forms.Label
    Friend WithEvents picTele2 As System.Windows.Forms.PictureBox
    Friend WithEvents picTele4 As System.Windows.Forms.PictureBox
    Friend WithEvents picTele5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents picTele1 As System.Windows.Forms.PictureBox
    Friend WithEvents picTeleTop1 As System.Windows.Forms.PictureBox
    Friend WithEvents picTeleTop2 As System.Windows.Forms.PictureBox
    Friend WithEvents picTeleTop4 As System.Windows.Forms.PictureBox
    Friend WithEvents picTeleTop5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents picTeleTop3 As System.Windows.Forms.PictureBox
    Friend WithEvents picTele6 As System.Windows.Forms.PictureBox
    Friend WithEvents picTeleTop6 As System.Windows.Forms.PictureBox
    Friend WithEvents lblHidder6 As System.Windows.Forms.Label
    Friend WithEvents lblHidder2 As System.Windows.Forms.Label
    Friend WithEvents lblHidder3 As System.Windows.Forms.Label
    Friend WithEvents lblHidder4 As System.Windows.Forms.Label
    Friend WithEvents lblHidder5 As System.Windows.Forms.Label
    Friend WithEvents picWall2 As System.Windows.Forms.PictureBox
    Friend WithEvents picWall3 As System.Windows.Forms.PictureBox
    Friend WithEvents picFloor2 As System.Windows.Forms.PictureBox
    Friend WithEvents picWall1 As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.picCharacter = New System.Windows.Forms.PictureBox
        Me.picFloor1 = New System.Windows.Forms.PictureBox
        Me.lblKeyNum = New System.Windows.Forms.Label
        Me.gravity = New System.Windows.Forms.Timer(Me.components)
        Me.lblCharX = New System.Windows.Forms.Label
        Me.lblCharY = New System.Windows.Forms.Label
        Me.lblCond2 = New System.Windows.Forms.Label
        Me.lblCond1 = New System.Windows.Forms.Label
        Me.lblDirection = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblCharWidth = New System.Windows.Forms.Label
        Me.lblCharHeight = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.picWall2 = New System.Windows.Forms.PictureBox
        Me.picWall3 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.picFloor2 = New System.Windows.Forms.PictureBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.picTele2 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.picTeleTop1 = New System.Windows.Forms.PictureBox
        Me.teletopup = New System.Windows.Forms.Timer(Me.components)
        Me.teletopdown = New System.Windows.Forms.Timer(Me.components)
        Me.lblHidder1 = New System.Windows.Forms.Label
        Me.picTele3 = New System.Windows.Forms.PictureBox
        Me.picTele4 = New System.Windows.Forms.PictureBox
        Me.picTele5 = New System.Windows.Forms.PictureBox
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.picTele1 = New System.Windows.Forms.PictureBox
        Me.picTeleTop2 = New System.Windows.Forms.PictureBox
        Me.picTeleTop3 = New System.Windows.Forms.PictureBox
        Me.picTeleTop4 = New System.Windows.Forms.PictureBox
        Me.picTeleTop5 = New System.Windows.Forms.PictureBox
        Me.lblHidder2 = New System.Windows.Forms.Label
        Me.lblHidder3 = New System.Windows.Forms.Label
        Me.lblHidder4 = New System.Windows.Forms.Label
        Me.lblHidder5 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.picTele6 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox39 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.picTeleTop6 = New System.Windows.Forms.PictureBox
        Me.lblHidder6 = New System.Windows.Forms.Label
        Me.picWall1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'picCharacter
        '
        Me.picCharacter.BackColor = System.Drawing.Color.Transparent
        Me.picCharacter.Image = CType(resources.GetObject("picCharacter.Image"), System.Drawing.Image)
        Me.picCharacter.Location = New System.Drawing.Point(24, 40)
        Me.picCharacter.Name = "picCharacter"
        Me.picCharacter.Size = New System.Drawing.Size(32, 48)
        Me.picCharacter.TabIndex = 0
        Me.picCharacter.TabStop = False
        '
        'picFloor1
        '
        Me.picFloor1.BackColor = System.Drawing.Color.Transparent
        Me.picFloor1.BackgroundImage = CType(resources.GetObject("picFloor1.BackgroundImage"), System.Drawing.Image)
        Me.picFloor1.Location = New System.Drawing.Point(8, 96)
        Me.picFloor1.Name = "picFloor1"
        Me.picFloor1.Size = New System.Drawing.Size(160, 16)
        Me.picFloor1.TabIndex = 1
        Me.picFloor1.TabStop = False
        '
        'lblKeyNum
        '
        Me.lblKeyNum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKeyNum.Location = New System.Drawing.Point(16, 16)
        Me.lblKeyNum.Name = "lblKeyNum"
        Me.lblKeyNum.Size = New System.Drawing.Size(32, 16)
        Me.lblKeyNum.TabIndex = 3
        '
        'gravity
        '
        Me.gravity.Enabled = True
        Me.gravity.Interval = 50
        '
        'lblCharX
        '
        Me.lblCharX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCharX.Location = New System.Drawing.Point(96, 16)
        Me.lblCharX.Name = "lblCharX"
        Me.lblCharX.Size = New System.Drawing.Size(32, 16)
        Me.lblCharX.TabIndex = 4
        '
        'lblCharY
        '
        Me.lblCharY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCharY.Location = New System.Drawing.Point(128, 16)
        Me.lblCharY.Name = "lblCharY"
        Me.lblCharY.Size = New System.Drawing.Size(32, 16)
        Me.lblCharY.TabIndex = 5
        '
        'lblCond2
        '
        Me.lblCond2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCond2.Location = New System.Drawing.Point(200, 16)
        Me.lblCond2.Name = "lblCond2"
        Me.lblCond2.Size = New System.Drawing.Size(40, 16)
        Me.lblCond2.TabIndex = 7
        '
        'lblCond1
        '
        Me.lblCond1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCond1.Location = New System.Drawing.Point(160, 16)
        Me.lblCond1.Name = "lblCond1"
        Me.lblCond1.Size = New System.Drawing.Size(40, 16)
        Me.lblCond1.TabIndex = 6
        '
        'lblDirection
        '
        Me.lblDirection.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDirection.Location = New System.Drawing.Point(48, 16)
        Me.lblDirection.Name = "lblDirection"
        Me.lblDirection.Size = New System.Drawing.Size(48, 16)
        Me.lblDirection.TabIndex = 8
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblCharWidth)
        Me.GroupBox1.Controls.Add(Me.lblCharHeight)
        Me.GroupBox1.Controls.Add(Me.lblKeyNum)
        Me.GroupBox1.Controls.Add(Me.lblDirection)
        Me.GroupBox1.Controls.Add(Me.lblCond1)
        Me.GroupBox1.Controls.Add(Me.lblCond2)
        Me.GroupBox1.Controls.Add(Me.lblCharY)
        Me.GroupBox1.Controls.Add(Me.lblCharX)
        Me.GroupBox1.Location = New System.Drawing.Point(152, 304)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(312, 40)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        '
        'lblCharWidth
        '
        Me.lblCharWidth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCharWidth.Location = New System.Drawing.Point(272, 16)
        Me.lblCharWidth.Name = "lblCharWidth"
        Me.lblCharWidth.Size = New System.Drawing.Size(32, 16)
        Me.lblCharWidth.TabIndex = 10
        '
        'lblCharHeight
        '
        Me.lblCharHeight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCharHeight.Location = New System.Drawing.Point(240, 16)
        Me.lblCharHeight.Name = "lblCharHeight"
        Me.lblCharHeight.Size = New System.Drawing.Size(32, 16)
        Me.lblCharHeight.TabIndex = 9
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(64, 264)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(8, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(120, 256)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(8, 24)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 32
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(176, 248)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(8, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 33
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(232, 240)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(8, 40)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 34
        Me.PictureBox4.TabStop = False
        '
        'picWall2
        '
        Me.picWall2.BackColor = System.Drawing.Color.Transparent
        Me.picWall2.BackgroundImage = CType(resources.GetObject("picWall2.BackgroundImage"), System.Drawing.Image)
        Me.picWall2.Location = New System.Drawing.Point(440, 24)
        Me.picWall2.Name = "picWall2"
        Me.picWall2.Size = New System.Drawing.Size(16, 144)
        Me.picWall2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWall2.TabIndex = 35
        Me.picWall2.TabStop = False
        '
        'picWall3
        '
        Me.picWall3.BackColor = System.Drawing.Color.Transparent
        Me.picWall3.BackgroundImage = CType(resources.GetObject("picWall3.BackgroundImage"), System.Drawing.Image)
        Me.picWall3.Location = New System.Drawing.Point(568, 24)
        Me.picWall3.Name = "picWall3"
        Me.picWall3.Size = New System.Drawing.Size(16, 144)
        Me.picWall3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWall3.TabIndex = 36
        Me.picWall3.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(440, 16)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(144, 16)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 37
        Me.PictureBox8.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(288, 232)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(8, 48)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 43
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(344, 232)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(8, 48)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 44
        Me.PictureBox15.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(152, 96)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox22.TabIndex = 51
        Me.PictureBox22.TabStop = False
        '
        'picFloor2
        '
        Me.picFloor2.BackColor = System.Drawing.Color.Transparent
        Me.picFloor2.BackgroundImage = CType(resources.GetObject("picFloor2.BackgroundImage"), System.Drawing.Image)
        Me.picFloor2.Location = New System.Drawing.Point(72, 168)
        Me.picFloor2.Name = "picFloor2"
        Me.picFloor2.Size = New System.Drawing.Size(512, 16)
        Me.picFloor2.TabIndex = 53
        Me.picFloor2.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(568, 160)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox25.TabIndex = 54
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(64, 168)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox26.TabIndex = 55
        Me.PictureBox26.TabStop = False
        '
        'picTele2
        '
        Me.picTele2.BackColor = System.Drawing.Color.Transparent
        Me.picTele2.Image = CType(resources.GetObject("picTele2.Image"), System.Drawing.Image)
        Me.picTele2.Location = New System.Drawing.Point(288, 160)
        Me.picTele2.Name = "picTele2"
        Me.picTele2.Size = New System.Drawing.Size(48, 8)
        Me.picTele2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTele2.TabIndex = 56
        Me.picTele2.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(440, 16)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 57
        Me.PictureBox10.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(568, 16)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox27.TabIndex = 58
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox28.BackgroundImage = CType(resources.GetObject("PictureBox28.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(440, 160)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox28.TabIndex = 59
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox29.BackgroundImage = CType(resources.GetObject("PictureBox29.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(440, 160)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(144, 16)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox29.TabIndex = 60
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), System.Drawing.Image)
        Me.PictureBox30.Location = New System.Drawing.Point(576, 168)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox30.TabIndex = 61
        Me.PictureBox30.TabStop = False
        '
        'picTeleTop1
        '
        Me.picTeleTop1.BackColor = System.Drawing.Color.Transparent
        Me.picTeleTop1.Image = CType(resources.GetObject("picTeleTop1.Image"), System.Drawing.Image)
        Me.picTeleTop1.Location = New System.Drawing.Point(16, 80)
        Me.picTeleTop1.Name = "picTeleTop1"
        Me.picTeleTop1.Size = New System.Drawing.Size(48, 8)
        Me.picTeleTop1.TabIndex = 62
        Me.picTeleTop1.TabStop = False
        '
        'lblHidder1
        '
        Me.lblHidder1.BackColor = System.Drawing.Color.Transparent
        Me.lblHidder1.Location = New System.Drawing.Point(24, 32)
        Me.lblHidder1.Name = "lblHidder1"
        Me.lblHidder1.Size = New System.Drawing.Size(32, 8)
        Me.lblHidder1.TabIndex = 63
        Me.lblHidder1.Visible = False
        '
        'picTele3
        '
        Me.picTele3.BackColor = System.Drawing.Color.Transparent
        Me.picTele3.BackgroundImage = CType(resources.GetObject("picTele3.BackgroundImage"), System.Drawing.Image)
        Me.picTele3.Image = CType(resources.GetObject("picTele3.Image"), System.Drawing.Image)
        Me.picTele3.Location = New System.Drawing.Point(384, 160)
        Me.picTele3.Name = "picTele3"
        Me.picTele3.Size = New System.Drawing.Size(48, 8)
        Me.picTele3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTele3.TabIndex = 64
        Me.picTele3.TabStop = False
        '
        'picTele4
        '
        Me.picTele4.BackColor = System.Drawing.Color.Transparent
        Me.picTele4.BackgroundImage = CType(resources.GetObject("picTele4.BackgroundImage"), System.Drawing.Image)
        Me.picTele4.Image = CType(resources.GetObject("picTele4.Image"), System.Drawing.Image)
        Me.picTele4.Location = New System.Drawing.Point(464, 152)
        Me.picTele4.Name = "picTele4"
        Me.picTele4.Size = New System.Drawing.Size(48, 8)
        Me.picTele4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTele4.TabIndex = 65
        Me.picTele4.TabStop = False
        '
        'picTele5
        '
        Me.picTele5.BackColor = System.Drawing.Color.Transparent
        Me.picTele5.BackgroundImage = CType(resources.GetObject("picTele5.BackgroundImage"), System.Drawing.Image)
        Me.picTele5.Image = CType(resources.GetObject("picTele5.Image"), System.Drawing.Image)
        Me.picTele5.Location = New System.Drawing.Point(520, 96)
        Me.picTele5.Name = "picTele5"
        Me.picTele5.Size = New System.Drawing.Size(48, 8)
        Me.picTele5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTele5.TabIndex = 66
        Me.picTele5.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.Image = CType(resources.GetObject("PictureBox34.Image"), System.Drawing.Image)
        Me.PictureBox34.Location = New System.Drawing.Point(536, 104)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(16, 56)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox34.TabIndex = 69
        Me.PictureBox34.TabStop = False
        '
        'picTele1
        '
        Me.picTele1.BackColor = System.Drawing.Color.Transparent
        Me.picTele1.Image = CType(resources.GetObject("picTele1.Image"), System.Drawing.Image)
        Me.picTele1.Location = New System.Drawing.Point(16, 88)
        Me.picTele1.Name = "picTele1"
        Me.picTele1.Size = New System.Drawing.Size(48, 8)
        Me.picTele1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTele1.TabIndex = 70
        Me.picTele1.TabStop = False
        '
        'picTeleTop2
        '
        Me.picTeleTop2.BackColor = System.Drawing.Color.Transparent
        Me.picTeleTop2.Image = CType(resources.GetObject("picTeleTop2.Image"), System.Drawing.Image)
        Me.picTeleTop2.Location = New System.Drawing.Point(288, 152)
        Me.picTeleTop2.Name = "picTeleTop2"
        Me.picTeleTop2.Size = New System.Drawing.Size(48, 8)
        Me.picTeleTop2.TabIndex = 71
        Me.picTeleTop2.TabStop = False
        '
        'picTeleTop3
        '
        Me.picTeleTop3.BackColor = System.Drawing.Color.Transparent
        Me.picTeleTop3.Image = CType(resources.GetObject("picTeleTop3.Image"), System.Drawing.Image)
        Me.picTeleTop3.Location = New System.Drawing.Point(384, 152)
        Me.picTeleTop3.Name = "picTeleTop3"
        Me.picTeleTop3.Size = New System.Drawing.Size(48, 8)
        Me.picTeleTop3.TabIndex = 72
        Me.picTeleTop3.TabStop = False
        '
        'picTeleTop4
        '
        Me.picTeleTop4.BackColor = System.Drawing.Color.Transparent
        Me.picTeleTop4.Image = CType(resources.GetObject("picTeleTop4.Image"), System.Drawing.Image)
        Me.picTeleTop4.Location = New System.Drawing.Point(464, 144)
        Me.picTeleTop4.Name = "picTeleTop4"
        Me.picTeleTop4.Size = New System.Drawing.Size(48, 8)
        Me.picTeleTop4.TabIndex = 73
        Me.picTeleTop4.TabStop = False
        '
        'picTeleTop5
        '
        Me.picTeleTop5.BackColor = System.Drawing.Color.Transparent
        Me.picTeleTop5.Image = CType(resources.GetObject("picTeleTop5.Image"), System.Drawing.Image)
        Me.picTeleTop5.Location = New System.Drawing.Point(520, 88)
        Me.picTeleTop5.Name = "picTeleTop5"
        Me.picTeleTop5.Size = New System.Drawing.Size(48, 8)
        Me.picTeleTop5.TabIndex = 74
        Me.picTeleTop5.TabStop = False
        '
        'lblHidder2
        '
        Me.lblHidder2.BackColor = System.Drawing.Color.Transparent
        Me.lblHidder2.Location = New System.Drawing.Point(296, 104)
        Me.lblHidder2.Name = "lblHidder2"
        Me.lblHidder2.Size = New System.Drawing.Size(32, 8)
        Me.lblHidder2.TabIndex = 75
        Me.lblHidder2.Visible = False
        '
        'lblHidder3
        '
        Me.lblHidder3.BackColor = System.Drawing.Color.Transparent
        Me.lblHidder3.Location = New System.Drawing.Point(392, 104)
        Me.lblHidder3.Name = "lblHidder3"
        Me.lblHidder3.Size = New System.Drawing.Size(32, 8)
        Me.lblHidder3.TabIndex = 76
        Me.lblHidder3.Visible = False
        '
        'lblHidder4
        '
        Me.lblHidder4.BackColor = System.Drawing.Color.Transparent
        Me.lblHidder4.Location = New System.Drawing.Point(472, 96)
        Me.lblHidder4.Name = "lblHidder4"
        Me.lblHidder4.Size = New System.Drawing.Size(32, 8)
        Me.lblHidder4.TabIndex = 77
        Me.lblHidder4.Visible = False
        '
        'lblHidder5
        '
        Me.lblHidder5.BackColor = System.Drawing.Color.Transparent
        Me.lblHidder5.Location = New System.Drawing.Point(528, 40)
        Me.lblHidder5.Name = "lblHidder5"
        Me.lblHidder5.Size = New System.Drawing.Size(32, 8)
        Me.lblHidder5.TabIndex = 78
        Me.lblHidder5.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 80
        Me.PictureBox9.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.BackgroundImage = CType(resources.GetObject("PictureBox12.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(16, 0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(152, 16)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 81
        Me.PictureBox12.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(152, 0)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox21.TabIndex = 82
        Me.PictureBox21.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.Image = CType(resources.GetObject("PictureBox35.Image"), System.Drawing.Image)
        Me.PictureBox35.Location = New System.Drawing.Point(520, 104)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(8, 56)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox35.TabIndex = 85
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.Image = CType(resources.GetObject("PictureBox36.Image"), System.Drawing.Image)
        Me.PictureBox36.Location = New System.Drawing.Point(560, 104)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(8, 56)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox36.TabIndex = 86
        Me.PictureBox36.TabStop = False
        '
        'picTele6
        '
        Me.picTele6.BackColor = System.Drawing.Color.Transparent
        Me.picTele6.Image = CType(resources.GetObject("picTele6.Image"), System.Drawing.Image)
        Me.picTele6.Location = New System.Drawing.Point(16, 344)
        Me.picTele6.Name = "picTele6"
        Me.picTele6.Size = New System.Drawing.Size(48, 8)
        Me.picTele6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTele6.TabIndex = 87
        Me.picTele6.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(0, 352)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox20.TabIndex = 89
        Me.PictureBox20.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox33.BackgroundImage = CType(resources.GetObject("PictureBox33.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox33.Location = New System.Drawing.Point(16, 352)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(568, 16)
        Me.PictureBox33.TabIndex = 90
        Me.PictureBox33.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox38.Image = CType(resources.GetObject("PictureBox38.Image"), System.Drawing.Image)
        Me.PictureBox38.Location = New System.Drawing.Point(416, 272)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox38.TabIndex = 94
        Me.PictureBox38.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox18.BackgroundImage = CType(resources.GetObject("PictureBox18.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(576, 176)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(16, 176)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 95
        Me.PictureBox18.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox39.Image = CType(resources.GetObject("PictureBox39.Image"), System.Drawing.Image)
        Me.PictureBox39.Location = New System.Drawing.Point(576, 352)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox39.TabIndex = 96
        Me.PictureBox39.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox23.BackgroundImage = CType(resources.GetObject("PictureBox23.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(16, 272)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(400, 16)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 99
        Me.PictureBox23.TabStop = False
        '
        'picTeleTop6
        '
        Me.picTeleTop6.BackColor = System.Drawing.Color.Transparent
        Me.picTeleTop6.Image = CType(resources.GetObject("picTeleTop6.Image"), System.Drawing.Image)
        Me.picTeleTop6.Location = New System.Drawing.Point(16, 336)
        Me.picTeleTop6.Name = "picTeleTop6"
        Me.picTeleTop6.Size = New System.Drawing.Size(48, 8)
        Me.picTeleTop6.TabIndex = 102
        Me.picTeleTop6.TabStop = False
        '
        'lblHidder6
        '
        Me.lblHidder6.BackColor = System.Drawing.Color.Transparent
        Me.lblHidder6.Location = New System.Drawing.Point(24, 288)
        Me.lblHidder6.Name = "lblHidder6"
        Me.lblHidder6.Size = New System.Drawing.Size(32, 8)
        Me.lblHidder6.TabIndex = 103
        Me.lblHidder6.Visible = False
        '
        'picWall1
        '
        Me.picWall1.BackColor = System.Drawing.Color.Transparent
        Me.picWall1.BackgroundImage = CType(resources.GetObject("picWall1.BackgroundImage"), System.Drawing.Image)
        Me.picWall1.Location = New System.Drawing.Point(0, 8)
        Me.picWall1.Name = "picWall1"
        Me.picWall1.Size = New System.Drawing.Size(16, 352)
        Me.picWall1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWall1.TabIndex = 79
        Me.picWall1.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.lblHidder6)
        Me.Controls.Add(Me.picTeleTop6)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.PictureBox39)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox33)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.picTele6)
        Me.Controls.Add(Me.PictureBox36)
        Me.Controls.Add(Me.PictureBox35)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.picWall1)
        Me.Controls.Add(Me.lblHidder5)
        Me.Controls.Add(Me.lblHidder4)
        Me.Controls.Add(Me.lblHidder3)
        Me.Controls.Add(Me.lblHidder2)
        Me.Controls.Add(Me.picTeleTop5)
        Me.Controls.Add(Me.picTeleTop4)
        Me.Controls.Add(Me.picTeleTop3)
        Me.Controls.Add(Me.picTeleTop2)
        Me.Controls.Add(Me.picTele1)
        Me.Controls.Add(Me.PictureBox34)
        Me.Controls.Add(Me.picTele5)
        Me.Controls.Add(Me.picTele4)
        Me.Controls.Add(Me.picTele3)
        Me.Controls.Add(Me.picTele2)
        Me.Controls.Add(Me.picTeleTop1)
        Me.Controls.Add(Me.picCharacter)
        Me.Controls.Add(Me.lblHidder1)
        Me.Controls.Add(Me.picFloor2)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.picWall3)
        Me.Controls.Add(Me.picWall2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.picFloor1)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox38)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox15)
        Me.Name = "frmMain"
        Me.Text = "Animation Test"
        Me.TransparencyKey = System.Drawing.Color.Pink
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
